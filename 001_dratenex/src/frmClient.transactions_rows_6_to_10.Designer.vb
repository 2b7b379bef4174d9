Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblTransactions_io8_10.TabIndex = 30
        Me.lblTransactions_io8_10.Text = "40000"
        '
        'lblTransactions_io7_10
        '
        Me.lblTransactions_io7_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_10.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_10.Name = "lblTransactions_io7_10"
        Me.lblTransactions_io7_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_10.TabIndex = 29
        Me.lblTransactions_io7_10.Text = "40000"
        '
        'lblTransactions_io6_10
        '
        Me.lblTransactions_io6_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_10.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_10.Name = "lblTransactions_io6_10"
        Me.lblTransactions_io6_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_10.TabIndex = 28
        Me.lblTransactions_io6_10.Text = "40000"
        '
        'lblTransactions_io5_10
        '
        Me.lblTransactions_io5_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_10.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_10.Name = "lblTransactions_io5_10"
        Me.lblTransactions_io5_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_10.TabIndex = 27
        Me.lblTransactions_io5_10.Text = "40000"
        '
        'lblTransactions_io4_10
        '
        Me.lblTransactions_io4_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_10.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_10.Name = "lblTransactions_io4_10"
        Me.lblTransactions_io4_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_10.TabIndex = 26
        Me.lblTransactions_io4_10.Text = "40000"
        '
        'lblTransactions_io3_10
        '
        Me.lblTransactions_io3_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_10.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_10.Name = "lblTransactions_io3_10"
        Me.lblTransactions_io3_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_10.TabIndex = 25
        Me.lblTransactions_io3_10.Text = "40000"
        '
        'lblTransactions_io2_10
        '
        Me.lblTransactions_io2_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_10.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_10.Name = "lblTransactions_io2_10"
        Me.lblTransactions_io2_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_10.TabIndex = 24
        Me.lblTransactions_io2_10.Text = "40000"
        '
        'lblTransactions_io1_10
        '
        Me.lblTransactions_io1_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_10.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_10.Name = "lblTransactions_io1_10"
        Me.lblTransactions_io1_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_10.TabIndex = 23
        Me.lblTransactions_io1_10.Text = "40000"
        '
        'lblTransactions_io0_10
        '
        Me.lblTransactions_io0_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_10.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_10.Name = "lblTransactions_io0_10"
        Me.lblTransactions_io0_10.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_10.TabIndex = 22
        Me.lblTransactions_io0_10.Text = "40000"
        '
        'lblTransactions_c1_10
        '
        Me.lblTransactions_c1_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_10.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_10.Name = "lblTransactions_c1_10"
        Me.lblTransactions_c1_10.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_10.TabIndex = 21
        Me.lblTransactions_c1_10.Text = "101"
        '
        'lblTransactions_stop10
        '
        Me.lblTransactions_stop10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop10.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop10.Name = "lblTransactions_stop10"
        Me.lblTransactions_stop10.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop10.TabIndex = 20
        Me.lblTransactions_stop10.Text = "1000"
        Me.lblTransactions_stop10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort10
        '
        Me.lblTransactions_ort10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort10.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort10.Name = "lblTransactions_ort10"
        Me.lblTransactions_ort10.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort10.TabIndex = 15
        Me.lblTransactions_ort10.Text = "1000"
        Me.lblTransactions_ort10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr10
        '
        Me.lblTransactions_sr10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr10.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr10.Name = "lblTransactions_sr10"
        Me.lblTransactions_sr10.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr10.TabIndex = 19
        Me.lblTransactions_sr10.Text = "100000"
        Me.lblTransactions_sr10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq10
        '
        Me.lblTransactions_sq10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq10.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq10.Name = "lblTransactions_sq10"
        Me.lblTransactions_sq10.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq10.TabIndex = 18
        Me.lblTransactions_sq10.Text = "1"
        '
        'picTransactions_ss10
        '
        Me.picTransactions_ss10.Image = CType(resources.GetObject("picTransactions_ss10.Image"), System.Drawing.Image)
        Me.picTransactions_ss10.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss10.Name = "picTransactions_ss10"
        Me.picTransactions_ss10.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss10.TabIndex = 17
        Me.picTransactions_ss10.TabStop = False
        '
        'picTransactions_sr10
        '
        Me.picTransactions_sr10.Image = CType(resources.GetObject("picTransactions_sr10.Image"), System.Drawing.Image)
        Me.picTransactions_sr10.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr10.Name = "picTransactions_sr10"
        Me.picTransactions_sr10.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr10.TabIndex = 16
        Me.picTransactions_sr10.TabStop = False
        '
        'lblTransactions_pt10
        '
        Me.lblTransactions_pt10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt10.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt10.Name = "lblTransactions_pt10"
        Me.lblTransactions_pt10.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt10.TabIndex = 13
        Me.lblTransactions_pt10.Text = "C"
        '
        'lblTransactions_c2_10
        '
        Me.lblTransactions_c2_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_10.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_10.Name = "lblTransactions_c2_10"
        Me.lblTransactions_c2_10.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_10.TabIndex = 12
        Me.lblTransactions_c2_10.Text = "101"
        '
        'lblTransactions_stime10
        '
        Me.lblTransactions_stime10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime10.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime10.Name = "lblTransactions_stime10"
        Me.lblTransactions_stime10.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime10.TabIndex = 11
        Me.lblTransactions_stime10.Text = "500000"
        Me.lblTransactions_stime10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions9
        '
        Me.pnlTransactions9.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions9.Controls.Add(Me.picTransactions_flag9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_time9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_rtime9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io9_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io8_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io7_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io6_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io5_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io4_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io3_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io2_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io1_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_io0_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_c1_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_stop9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_ort9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_sr9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_sq9)
        Me.pnlTransactions9.Controls.Add(Me.picTransactions_ss9)
        Me.pnlTransactions9.Controls.Add(Me.picTransactions_sr9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_pt9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_c2_9)
        Me.pnlTransactions9.Controls.Add(Me.lblTransactions_stime9)
        Me.pnlTransactions9.Location = New System.Drawing.Point(166, 303)
        Me.pnlTransactions9.Name = "pnlTransactions9"
        Me.pnlTransactions9.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions9.TabIndex = 107
        '
        'picTransactions_flag9
        '
        Me.picTransactions_flag9.Image = CType(resources.GetObject("picTransactions_flag9.Image"), System.Drawing.Image)
        Me.picTransactions_flag9.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag9.Name = "picTransactions_flag9"
        Me.picTransactions_flag9.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag9.TabIndex = 34
        Me.picTransactions_flag9.TabStop = False
        '
        'lblTransactions_time9
        '
        Me.lblTransactions_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time9.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time9.Name = "lblTransactions_time9"
        Me.lblTransactions_time9.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time9.TabIndex = 2
        Me.lblTransactions_time9.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime9
        '
        Me.lblTransactions_rtime9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime9.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime9.Name = "lblTransactions_rtime9"
        Me.lblTransactions_rtime9.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime9.TabIndex = 5
        Me.lblTransactions_rtime9.Text = "20000"
        Me.lblTransactions_rtime9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_9
        '
        Me.lblTransactions_io9_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_9.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_9.Name = "lblTransactions_io9_9"
        Me.lblTransactions_io9_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_9.TabIndex = 31
        Me.lblTransactions_io9_9.Text = "40000"
        '
        'lblTransactions_io8_9
        '
        Me.lblTransactions_io8_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_9.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_9.Name = "lblTransactions_io8_9"
        Me.lblTransactions_io8_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_9.TabIndex = 30
        Me.lblTransactions_io8_9.Text = "40000"
        '
        'lblTransactions_io7_9
        '
        Me.lblTransactions_io7_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_9.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_9.Name = "lblTransactions_io7_9"
        Me.lblTransactions_io7_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_9.TabIndex = 29
        Me.lblTransactions_io7_9.Text = "40000"
        '
        'lblTransactions_io6_9
        '
        Me.lblTransactions_io6_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_9.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_9.Name = "lblTransactions_io6_9"
        Me.lblTransactions_io6_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_9.TabIndex = 28
        Me.lblTransactions_io6_9.Text = "40000"
        '
        'lblTransactions_io5_9
        '
        Me.lblTransactions_io5_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_9.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_9.Name = "lblTransactions_io5_9"
        Me.lblTransactions_io5_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_9.TabIndex = 27
        Me.lblTransactions_io5_9.Text = "40000"
        '
        'lblTransactions_io4_9
        '
        Me.lblTransactions_io4_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_9.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_9.Name = "lblTransactions_io4_9"
        Me.lblTransactions_io4_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_9.TabIndex = 26
        Me.lblTransactions_io4_9.Text = "40000"
        '
        'lblTransactions_io3_9
        '
        Me.lblTransactions_io3_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_9.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_9.Name = "lblTransactions_io3_9"
        Me.lblTransactions_io3_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_9.TabIndex = 25
        Me.lblTransactions_io3_9.Text = "40000"
        '
        'lblTransactions_io2_9
        '
        Me.lblTransactions_io2_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_9.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_9.Name = "lblTransactions_io2_9"
        Me.lblTransactions_io2_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_9.TabIndex = 24
        Me.lblTransactions_io2_9.Text = "40000"
        '
        'lblTransactions_io1_9
        '
        Me.lblTransactions_io1_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_9.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_9.Name = "lblTransactions_io1_9"
        Me.lblTransactions_io1_9.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_9.TabIndex = 23
        Me.lblTransactions_io1_9.Text = "40000"
        '
        'lblTransactions_io0_9
        '
        Me.lblTransactions_io0_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_9.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_9.Name = "lblTransactions_io0_9"
        Me.lblTransactions_io0_9.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_9.TabIndex = 22
        Me.lblTransactions_io0_9.Text = "40000"
        '
        'lblTransactions_c1_9
        '
        Me.lblTransactions_c1_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_9.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_9.Name = "lblTransactions_c1_9"
        Me.lblTransactions_c1_9.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_9.TabIndex = 21
        Me.lblTransactions_c1_9.Text = "101"
        '
        'lblTransactions_stop9
        '
        Me.lblTransactions_stop9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop9.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop9.Name = "lblTransactions_stop9"
        Me.lblTransactions_stop9.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop9.TabIndex = 20
        Me.lblTransactions_stop9.Text = "1000"
        Me.lblTransactions_stop9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort9
        '
        Me.lblTransactions_ort9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort9.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort9.Name = "lblTransactions_ort9"
        Me.lblTransactions_ort9.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort9.TabIndex = 15
        Me.lblTransactions_ort9.Text = "1000"
        Me.lblTransactions_ort9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr9
        '
        Me.lblTransactions_sr9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr9.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr9.Name = "lblTransactions_sr9"
        Me.lblTransactions_sr9.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr9.TabIndex = 19
        Me.lblTransactions_sr9.Text = "100000"
        Me.lblTransactions_sr9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq9
        '
        Me.lblTransactions_sq9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq9.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq9.Name = "lblTransactions_sq9"
        Me.lblTransactions_sq9.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq9.TabIndex = 18
        Me.lblTransactions_sq9.Text = "1"
        '
        'picTransactions_ss9
        '
        Me.picTransactions_ss9.Image = CType(resources.GetObject("picTransactions_ss9.Image"), System.Drawing.Image)
        Me.picTransactions_ss9.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss9.Name = "picTransactions_ss9"
        Me.picTransactions_ss9.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss9.TabIndex = 17
        Me.picTransactions_ss9.TabStop = False
        '
        'picTransactions_sr9
        '
        Me.picTransactions_sr9.Image = CType(resources.GetObject("picTransactions_sr9.Image"), System.Drawing.Image)
        Me.picTransactions_sr9.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr9.Name = "picTransactions_sr9"
        Me.picTransactions_sr9.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr9.TabIndex = 16
        Me.picTransactions_sr9.TabStop = False
        '
        'lblTransactions_pt9
        '
        Me.lblTransactions_pt9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt9.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt9.Name = "lblTransactions_pt9"
        Me.lblTransactions_pt9.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt9.TabIndex = 13
        Me.lblTransactions_pt9.Text = "C"
        '
        'lblTransactions_c2_9
        '
        Me.lblTransactions_c2_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_9.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_9.Name = "lblTransactions_c2_9"
        Me.lblTransactions_c2_9.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_9.TabIndex = 12
        Me.lblTransactions_c2_9.Text = "101"
        '
        'lblTransactions_stime9
        '
        Me.lblTransactions_stime9.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime9.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime9.Name = "lblTransactions_stime9"
        Me.lblTransactions_stime9.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime9.TabIndex = 11
        Me.lblTransactions_stime9.Text = "500000"
        Me.lblTransactions_stime9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions8
        '
        Me.pnlTransactions8.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions8.Controls.Add(Me.picTransactions_flag8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_time8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_rtime8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io9_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io8_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io7_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io6_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io5_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io4_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io3_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io2_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io1_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_io0_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_c1_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_stop8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_ort8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_sr8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_sq8)
        Me.pnlTransactions8.Controls.Add(Me.picTransactions_ss8)
        Me.pnlTransactions8.Controls.Add(Me.picTransactions_sr8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_pt8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_c2_8)
        Me.pnlTransactions8.Controls.Add(Me.lblTransactions_stime8)
        Me.pnlTransactions8.Location = New System.Drawing.Point(166, 274)
        Me.pnlTransactions8.Name = "pnlTransactions8"
        Me.pnlTransactions8.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions8.TabIndex = 106
        '
        'picTransactions_flag8
        '
        Me.picTransactions_flag8.Image = CType(resources.GetObject("picTransactions_flag8.Image"), System.Drawing.Image)
        Me.picTransactions_flag8.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag8.Name = "picTransactions_flag8"
        Me.picTransactions_flag8.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag8.TabIndex = 34
        Me.picTransactions_flag8.TabStop = False
        '
        'lblTransactions_time8
        '
        Me.lblTransactions_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time8.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time8.Name = "lblTransactions_time8"
        Me.lblTransactions_time8.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time8.TabIndex = 2
        Me.lblTransactions_time8.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime8
        '
        Me.lblTransactions_rtime8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime8.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime8.Name = "lblTransactions_rtime8"
        Me.lblTransactions_rtime8.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime8.TabIndex = 5
        Me.lblTransactions_rtime8.Text = "20000"
        Me.lblTransactions_rtime8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_8
        '
        Me.lblTransactions_io9_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_8.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_8.Name = "lblTransactions_io9_8"
        Me.lblTransactions_io9_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_8.TabIndex = 31
        Me.lblTransactions_io9_8.Text = "40000"
        '
        'lblTransactions_io8_8
        '
        Me.lblTransactions_io8_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_8.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_8.Name = "lblTransactions_io8_8"
        Me.lblTransactions_io8_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_8.TabIndex = 30
        Me.lblTransactions_io8_8.Text = "40000"
        '
        'lblTransactions_io7_8
        '
        Me.lblTransactions_io7_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_8.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_8.Name = "lblTransactions_io7_8"
        Me.lblTransactions_io7_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_8.TabIndex = 29
        Me.lblTransactions_io7_8.Text = "40000"
        '
        'lblTransactions_io6_8
        '
        Me.lblTransactions_io6_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_8.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_8.Name = "lblTransactions_io6_8"
        Me.lblTransactions_io6_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_8.TabIndex = 28
        Me.lblTransactions_io6_8.Text = "40000"
        '
        'lblTransactions_io5_8
        '
        Me.lblTransactions_io5_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_8.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_8.Name = "lblTransactions_io5_8"
        Me.lblTransactions_io5_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_8.TabIndex = 27
        Me.lblTransactions_io5_8.Text = "40000"
        '
        'lblTransactions_io4_8
        '
        Me.lblTransactions_io4_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_8.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_8.Name = "lblTransactions_io4_8"
        Me.lblTransactions_io4_8.Size = New System.Drawing.Size(42, 15)
        Me.lblTransactions_io4_8.TabIndex = 26
        Me.lblTransactions_io4_8.Text = "40000"
        '
        'lblTransactions_io3_8
        '
        Me.lblTransactions_io3_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_8.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_8.Name = "lblTransactions_io3_8"
        Me.lblTransactions_io3_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_8.TabIndex = 25
        Me.lblTransactions_io3_8.Text = "40000"
        '
        'lblTransactions_io2_8
        '
        Me.lblTransactions_io2_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_8.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_8.Name = "lblTransactions_io2_8"
        Me.lblTransactions_io2_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_8.TabIndex = 24
        Me.lblTransactions_io2_8.Text = "40000"
        '
        'lblTransactions_io1_8
        '
        Me.lblTransactions_io1_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_8.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_8.Name = "lblTransactions_io1_8"
        Me.lblTransactions_io1_8.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_8.TabIndex = 23
        Me.lblTransactions_io1_8.Text = "40000"
        '
        'lblTransactions_io0_8
        '
        Me.lblTransactions_io0_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_8.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_8.Name = "lblTransactions_io0_8"
        Me.lblTransactions_io0_8.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_8.TabIndex = 22
        Me.lblTransactions_io0_8.Text = "40000"
        '
        'lblTransactions_c1_8
        '
        Me.lblTransactions_c1_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_8.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_8.Name = "lblTransactions_c1_8"
        Me.lblTransactions_c1_8.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_8.TabIndex = 21
        Me.lblTransactions_c1_8.Text = "101"
        '
        'lblTransactions_stop8
        '
        Me.lblTransactions_stop8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop8.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop8.Name = "lblTransactions_stop8"
        Me.lblTransactions_stop8.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop8.TabIndex = 20
        Me.lblTransactions_stop8.Text = "1000"
        Me.lblTransactions_stop8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort8
        '
        Me.lblTransactions_ort8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort8.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort8.Name = "lblTransactions_ort8"
        Me.lblTransactions_ort8.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort8.TabIndex = 15
        Me.lblTransactions_ort8.Text = "1000"
        Me.lblTransactions_ort8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr8
        '
        Me.lblTransactions_sr8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr8.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr8.Name = "lblTransactions_sr8"
        Me.lblTransactions_sr8.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr8.TabIndex = 19
        Me.lblTransactions_sr8.Text = "100000"
        Me.lblTransactions_sr8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq8
        '
        Me.lblTransactions_sq8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq8.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq8.Name = "lblTransactions_sq8"
        Me.lblTransactions_sq8.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq8.TabIndex = 18
        Me.lblTransactions_sq8.Text = "1"
        '
        'picTransactions_ss8
        '
        Me.picTransactions_ss8.Image = CType(resources.GetObject("picTransactions_ss8.Image"), System.Drawing.Image)
        Me.picTransactions_ss8.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss8.Name = "picTransactions_ss8"
        Me.picTransactions_ss8.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss8.TabIndex = 17
        Me.picTransactions_ss8.TabStop = False
        '
        'picTransactions_sr8
        '
        Me.picTransactions_sr8.Image = CType(resources.GetObject("picTransactions_sr8.Image"), System.Drawing.Image)
        Me.picTransactions_sr8.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr8.Name = "picTransactions_sr8"
        Me.picTransactions_sr8.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr8.TabIndex = 16
        Me.picTransactions_sr8.TabStop = False
        '
        'lblTransactions_pt8
        '
        Me.lblTransactions_pt8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt8.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt8.Name = "lblTransactions_pt8"
        Me.lblTransactions_pt8.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt8.TabIndex = 13
        Me.lblTransactions_pt8.Text = "C"
        '
        'lblTransactions_c2_8
        '
        Me.lblTransactions_c2_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_8.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_8.Name = "lblTransactions_c2_8"
        Me.lblTransactions_c2_8.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_8.TabIndex = 12
        Me.lblTransactions_c2_8.Text = "101"
        '
        'lblTransactions_stime8
        '
        Me.lblTransactions_stime8.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime8.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime8.Name = "lblTransactions_stime8"
        Me.lblTransactions_stime8.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime8.TabIndex = 11
        Me.lblTransactions_stime8.Text = "500000"
        Me.lblTransactions_stime8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions7
        '
        Me.pnlTransactions7.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions7.Controls.Add(Me.picTransactions_flag7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_time7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_rtime7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io9_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io8_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io7_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io6_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io5_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io4_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io3_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io2_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io1_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_io0_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_c1_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_stop7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_ort7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_sr7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_sq7)
        Me.pnlTransactions7.Controls.Add(Me.picTransactions_ss7)
        Me.pnlTransactions7.Controls.Add(Me.picTransactions_sr7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_pt7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_c2_7)
        Me.pnlTransactions7.Controls.Add(Me.lblTransactions_stime7)
        Me.pnlTransactions7.Location = New System.Drawing.Point(166, 245)
        Me.pnlTransactions7.Name = "pnlTransactions7"
        Me.pnlTransactions7.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions7.TabIndex = 105
        '
        'picTransactions_flag7
        '
        Me.picTransactions_flag7.Image = CType(resources.GetObject("picTransactions_flag7.Image"), System.Drawing.Image)
        Me.picTransactions_flag7.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag7.Name = "picTransactions_flag7"
        Me.picTransactions_flag7.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag7.TabIndex = 34
        Me.picTransactions_flag7.TabStop = False
        '
        'lblTransactions_time7
        '
        Me.lblTransactions_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time7.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time7.Name = "lblTransactions_time7"
        Me.lblTransactions_time7.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time7.TabIndex = 2
        Me.lblTransactions_time7.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime7
        '
        Me.lblTransactions_rtime7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime7.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime7.Name = "lblTransactions_rtime7"
        Me.lblTransactions_rtime7.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime7.TabIndex = 5
        Me.lblTransactions_rtime7.Text = "20000"
        Me.lblTransactions_rtime7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_7
        '
        Me.lblTransactions_io9_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_7.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_7.Name = "lblTransactions_io9_7"
        Me.lblTransactions_io9_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_7.TabIndex = 31
        Me.lblTransactions_io9_7.Text = "40000"
        '
        'lblTransactions_io8_7
        '
        Me.lblTransactions_io8_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_7.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_7.Name = "lblTransactions_io8_7"
        Me.lblTransactions_io8_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_7.TabIndex = 30
        Me.lblTransactions_io8_7.Text = "40000"
        '
        'lblTransactions_io7_7
        '
        Me.lblTransactions_io7_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_7.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_7.Name = "lblTransactions_io7_7"
        Me.lblTransactions_io7_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_7.TabIndex = 29
        Me.lblTransactions_io7_7.Text = "40000"
        '
        'lblTransactions_io6_7
        '
        Me.lblTransactions_io6_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_7.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_7.Name = "lblTransactions_io6_7"
        Me.lblTransactions_io6_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_7.TabIndex = 28
        Me.lblTransactions_io6_7.Text = "40000"
        '
        'lblTransactions_io5_7
        '
        Me.lblTransactions_io5_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_7.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_7.Name = "lblTransactions_io5_7"
        Me.lblTransactions_io5_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_7.TabIndex = 27
        Me.lblTransactions_io5_7.Text = "40000"
        '
        'lblTransactions_io4_7
        '
        Me.lblTransactions_io4_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_7.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_7.Name = "lblTransactions_io4_7"
        Me.lblTransactions_io4_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_7.TabIndex = 26
        Me.lblTransactions_io4_7.Text = "40000"
        '
        'lblTransactions_io3_7
        '
        Me.lblTransactions_io3_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_7.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_7.Name = "lblTransactions_io3_7"
        Me.lblTransactions_io3_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_7.TabIndex = 25
        Me.lblTransactions_io3_7.Text = "40000"
        '
        'lblTransactions_io2_7
        '
        Me.lblTransactions_io2_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_7.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_7.Name = "lblTransactions_io2_7"
        Me.lblTransactions_io2_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_7.TabIndex = 24
        Me.lblTransactions_io2_7.Text = "40000"
        '
        'lblTransactions_io1_7
        '
        Me.lblTransactions_io1_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_7.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_7.Name = "lblTransactions_io1_7"
        Me.lblTransactions_io1_7.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_7.TabIndex = 23
        Me.lblTransactions_io1_7.Text = "40000"
        '
        'lblTransactions_io0_7
        '
        Me.lblTransactions_io0_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_7.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_7.Name = "lblTransactions_io0_7"
        Me.lblTransactions_io0_7.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_7.TabIndex = 22
        Me.lblTransactions_io0_7.Text = "40000"
        '
        'lblTransactions_c1_7
        '
        Me.lblTransactions_c1_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_7.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_7.Name = "lblTransactions_c1_7"
        Me.lblTransactions_c1_7.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_7.TabIndex = 21
        Me.lblTransactions_c1_7.Text = "101"
        '
        'lblTransactions_stop7
        '
        Me.lblTransactions_stop7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop7.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop7.Name = "lblTransactions_stop7"
        Me.lblTransactions_stop7.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop7.TabIndex = 20
        Me.lblTransactions_stop7.Text = "1000"
        Me.lblTransactions_stop7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort7
        '
        Me.lblTransactions_ort7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort7.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort7.Name = "lblTransactions_ort7"
        Me.lblTransactions_ort7.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort7.TabIndex = 15
        Me.lblTransactions_ort7.Text = "1000"
        Me.lblTransactions_ort7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr7
        '
        Me.lblTransactions_sr7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr7.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr7.Name = "lblTransactions_sr7"
        Me.lblTransactions_sr7.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr7.TabIndex = 19
        Me.lblTransactions_sr7.Text = "100000"
        Me.lblTransactions_sr7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq7
        '
        Me.lblTransactions_sq7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq7.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq7.Name = "lblTransactions_sq7"
        Me.lblTransactions_sq7.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq7.TabIndex = 18
        Me.lblTransactions_sq7.Text = "1"
        '
        'picTransactions_ss7
        '
        Me.picTransactions_ss7.Image = CType(resources.GetObject("picTransactions_ss7.Image"), System.Drawing.Image)
        Me.picTransactions_ss7.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss7.Name = "picTransactions_ss7"
        Me.picTransactions_ss7.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss7.TabIndex = 17
        Me.picTransactions_ss7.TabStop = False
        '
        'picTransactions_sr7
        '
        Me.picTransactions_sr7.Image = CType(resources.GetObject("picTransactions_sr7.Image"), System.Drawing.Image)
        Me.picTransactions_sr7.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr7.Name = "picTransactions_sr7"
        Me.picTransactions_sr7.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr7.TabIndex = 16
        Me.picTransactions_sr7.TabStop = False
        '
        'lblTransactions_pt7
        '
        Me.lblTransactions_pt7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt7.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt7.Name = "lblTransactions_pt7"
        Me.lblTransactions_pt7.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt7.TabIndex = 13
        Me.lblTransactions_pt7.Text = "C"
        '
        'lblTransactions_c2_7
        '
        Me.lblTransactions_c2_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_7.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_7.Name = "lblTransactions_c2_7"
        Me.lblTransactions_c2_7.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_7.TabIndex = 12
        Me.lblTransactions_c2_7.Text = "101"
        '
        'lblTransactions_stime7
        '
        Me.lblTransactions_stime7.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime7.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime7.Name = "lblTransactions_stime7"
        Me.lblTransactions_stime7.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime7.TabIndex = 11
        Me.lblTransactions_stime7.Text = "500000"
        Me.lblTransactions_stime7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions6
        '
        Me.pnlTransactions6.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions6.Controls.Add(Me.picTransactions_flag6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_time6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_rtime6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io9_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io8_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io7_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io6_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io5_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io4_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io3_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io2_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io1_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_io0_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_c1_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_stop6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_ort6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_sr6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_sq6)
        Me.pnlTransactions6.Controls.Add(Me.picTransactions_ss6)
        Me.pnlTransactions6.Controls.Add(Me.picTransactions_sr6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_pt6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_c2_6)
        Me.pnlTransactions6.Controls.Add(Me.lblTransactions_stime6)
        Me.pnlTransactions6.Location = New System.Drawing.Point(166, 216)
        Me.pnlTransactions6.Name = "pnlTransactions6"
        Me.pnlTransactions6.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions6.TabIndex = 104
        '
        'picTransactions_flag6
        '
        Me.picTransactions_flag6.Image = CType(resources.GetObject("picTransactions_flag6.Image"), System.Drawing.Image)
        Me.picTransactions_flag6.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag6.Name = "picTransactions_flag6"
        Me.picTransactions_flag6.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag6.TabIndex = 34
        Me.picTransactions_flag6.TabStop = False
        '
        'lblTransactions_time6
        '
        Me.lblTransactions_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time6.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time6.Name = "lblTransactions_time6"
        Me.lblTransactions_time6.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time6.TabIndex = 2
        Me.lblTransactions_time6.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime6
        '
        Me.lblTransactions_rtime6.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
