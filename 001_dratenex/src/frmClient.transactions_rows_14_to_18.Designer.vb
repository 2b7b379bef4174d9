Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ' NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblTransactions_c1_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_18.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_18.Name = "lblTransactions_c1_18"
        Me.lblTransactions_c1_18.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_18.TabIndex = 21
        Me.lblTransactions_c1_18.Text = "101"
        '
        'lblTransactions_stop18
        '
        Me.lblTransactions_stop18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop18.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop18.Name = "lblTransactions_stop18"
        Me.lblTransactions_stop18.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop18.TabIndex = 20
        Me.lblTransactions_stop18.Text = "1000"
        Me.lblTransactions_stop18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort18
        '
        Me.lblTransactions_ort18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort18.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort18.Name = "lblTransactions_ort18"
        Me.lblTransactions_ort18.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort18.TabIndex = 15
        Me.lblTransactions_ort18.Text = "1000"
        Me.lblTransactions_ort18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr18
        '
        Me.lblTransactions_sr18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr18.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr18.Name = "lblTransactions_sr18"
        Me.lblTransactions_sr18.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr18.TabIndex = 19
        Me.lblTransactions_sr18.Text = "100000"
        Me.lblTransactions_sr18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq18
        '
        Me.lblTransactions_sq18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq18.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq18.Name = "lblTransactions_sq18"
        Me.lblTransactions_sq18.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq18.TabIndex = 18
        Me.lblTransactions_sq18.Text = "1"
        '
        'picTransactions_ss18
        '
        Me.picTransactions_ss18.Image = CType(resources.GetObject("picTransactions_ss18.Image"), System.Drawing.Image)
        Me.picTransactions_ss18.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss18.Name = "picTransactions_ss18"
        Me.picTransactions_ss18.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss18.TabIndex = 17
        Me.picTransactions_ss18.TabStop = False
        '
        'picTransactions_sr18
        '
        Me.picTransactions_sr18.Image = CType(resources.GetObject("picTransactions_sr18.Image"), System.Drawing.Image)
        Me.picTransactions_sr18.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr18.Name = "picTransactions_sr18"
        Me.picTransactions_sr18.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr18.TabIndex = 16
        Me.picTransactions_sr18.TabStop = False
        '
        'lblTransactions_pt18
        '
        Me.lblTransactions_pt18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt18.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt18.Name = "lblTransactions_pt18"
        Me.lblTransactions_pt18.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt18.TabIndex = 13
        Me.lblTransactions_pt18.Text = "C"
        '
        'lblTransactions_c2_18
        '
        Me.lblTransactions_c2_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_18.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_18.Name = "lblTransactions_c2_18"
        Me.lblTransactions_c2_18.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_18.TabIndex = 12
        Me.lblTransactions_c2_18.Text = "101"
        '
        'lblTransactions_stime18
        '
        Me.lblTransactions_stime18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime18.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime18.Name = "lblTransactions_stime18"
        Me.lblTransactions_stime18.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime18.TabIndex = 11
        Me.lblTransactions_stime18.Text = "500000"
        Me.lblTransactions_stime18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions17
        '
        Me.pnlTransactions17.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions17.Controls.Add(Me.picTransactions_flag17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_time17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_rtime17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io9_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io8_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io7_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io6_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io5_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io4_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io3_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io2_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io1_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_io0_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_c1_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_stop17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_ort17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_sr17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_sq17)
        Me.pnlTransactions17.Controls.Add(Me.picTransactions_ss17)
        Me.pnlTransactions17.Controls.Add(Me.picTransactions_sr17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_pt17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_c2_17)
        Me.pnlTransactions17.Controls.Add(Me.lblTransactions_stime17)
        Me.pnlTransactions17.Location = New System.Drawing.Point(166, 535)
        Me.pnlTransactions17.Name = "pnlTransactions17"
        Me.pnlTransactions17.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions17.TabIndex = 115
        '
        'picTransactions_flag17
        '
        Me.picTransactions_flag17.Image = CType(resources.GetObject("picTransactions_flag17.Image"), System.Drawing.Image)
        Me.picTransactions_flag17.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag17.Name = "picTransactions_flag17"
        Me.picTransactions_flag17.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag17.TabIndex = 34
        Me.picTransactions_flag17.TabStop = False
        '
        'lblTransactions_time17
        '
        Me.lblTransactions_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time17.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time17.Name = "lblTransactions_time17"
        Me.lblTransactions_time17.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time17.TabIndex = 2
        Me.lblTransactions_time17.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime17
        '
        Me.lblTransactions_rtime17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime17.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime17.Name = "lblTransactions_rtime17"
        Me.lblTransactions_rtime17.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime17.TabIndex = 5
        Me.lblTransactions_rtime17.Text = "20000"
        Me.lblTransactions_rtime17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_17
        '
        Me.lblTransactions_io9_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_17.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_17.Name = "lblTransactions_io9_17"
        Me.lblTransactions_io9_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_17.TabIndex = 31
        Me.lblTransactions_io9_17.Text = "40000"
        '
        'lblTransactions_io8_17
        '
        Me.lblTransactions_io8_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_17.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_17.Name = "lblTransactions_io8_17"
        Me.lblTransactions_io8_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_17.TabIndex = 30
        Me.lblTransactions_io8_17.Text = "40000"
        '
        'lblTransactions_io7_17
        '
        Me.lblTransactions_io7_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_17.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_17.Name = "lblTransactions_io7_17"
        Me.lblTransactions_io7_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_17.TabIndex = 29
        Me.lblTransactions_io7_17.Text = "40000"
        '
        'lblTransactions_io6_17
        '
        Me.lblTransactions_io6_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_17.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_17.Name = "lblTransactions_io6_17"
        Me.lblTransactions_io6_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_17.TabIndex = 28
        Me.lblTransactions_io6_17.Text = "40000"
        '
        'lblTransactions_io5_17
        '
        Me.lblTransactions_io5_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_17.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_17.Name = "lblTransactions_io5_17"
        Me.lblTransactions_io5_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_17.TabIndex = 27
        Me.lblTransactions_io5_17.Text = "40000"
        '
        'lblTransactions_io4_17
        '
        Me.lblTransactions_io4_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_17.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_17.Name = "lblTransactions_io4_17"
        Me.lblTransactions_io4_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_17.TabIndex = 26
        Me.lblTransactions_io4_17.Text = "40000"
        '
        'lblTransactions_io3_17
        '
        Me.lblTransactions_io3_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_17.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_17.Name = "lblTransactions_io3_17"
        Me.lblTransactions_io3_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_17.TabIndex = 25
        Me.lblTransactions_io3_17.Text = "40000"
        '
        'lblTransactions_io2_17
        '
        Me.lblTransactions_io2_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_17.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_17.Name = "lblTransactions_io2_17"
        Me.lblTransactions_io2_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_17.TabIndex = 24
        Me.lblTransactions_io2_17.Text = "40000"
        '
        'lblTransactions_io1_17
        '
        Me.lblTransactions_io1_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_17.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_17.Name = "lblTransactions_io1_17"
        Me.lblTransactions_io1_17.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_17.TabIndex = 23
        Me.lblTransactions_io1_17.Text = "40000"
        '
        'lblTransactions_io0_17
        '
        Me.lblTransactions_io0_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_17.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_17.Name = "lblTransactions_io0_17"
        Me.lblTransactions_io0_17.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_17.TabIndex = 22
        Me.lblTransactions_io0_17.Text = "40000"
        '
        'lblTransactions_c1_17
        '
        Me.lblTransactions_c1_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_17.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_17.Name = "lblTransactions_c1_17"
        Me.lblTransactions_c1_17.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_17.TabIndex = 21
        Me.lblTransactions_c1_17.Text = "101"
        '
        'lblTransactions_stop17
        '
        Me.lblTransactions_stop17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop17.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop17.Name = "lblTransactions_stop17"
        Me.lblTransactions_stop17.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop17.TabIndex = 20
        Me.lblTransactions_stop17.Text = "1000"
        Me.lblTransactions_stop17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort17
        '
        Me.lblTransactions_ort17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort17.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort17.Name = "lblTransactions_ort17"
        Me.lblTransactions_ort17.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort17.TabIndex = 15
        Me.lblTransactions_ort17.Text = "1000"
        Me.lblTransactions_ort17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr17
        '
        Me.lblTransactions_sr17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr17.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr17.Name = "lblTransactions_sr17"
        Me.lblTransactions_sr17.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr17.TabIndex = 19
        Me.lblTransactions_sr17.Text = "100000"
        Me.lblTransactions_sr17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq17
        '
        Me.lblTransactions_sq17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq17.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq17.Name = "lblTransactions_sq17"
        Me.lblTransactions_sq17.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq17.TabIndex = 18
        Me.lblTransactions_sq17.Text = "1"
        '
        'picTransactions_ss17
        '
        Me.picTransactions_ss17.Image = CType(resources.GetObject("picTransactions_ss17.Image"), System.Drawing.Image)
        Me.picTransactions_ss17.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss17.Name = "picTransactions_ss17"
        Me.picTransactions_ss17.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss17.TabIndex = 17
        Me.picTransactions_ss17.TabStop = False
        '
        'picTransactions_sr17
        '
        Me.picTransactions_sr17.Image = CType(resources.GetObject("picTransactions_sr17.Image"), System.Drawing.Image)
        Me.picTransactions_sr17.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr17.Name = "picTransactions_sr17"
        Me.picTransactions_sr17.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr17.TabIndex = 16
        Me.picTransactions_sr17.TabStop = False
        '
        'lblTransactions_pt17
        '
        Me.lblTransactions_pt17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt17.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt17.Name = "lblTransactions_pt17"
        Me.lblTransactions_pt17.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt17.TabIndex = 13
        Me.lblTransactions_pt17.Text = "C"
        '
        'lblTransactions_c2_17
        '
        Me.lblTransactions_c2_17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_17.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_17.Name = "lblTransactions_c2_17"
        Me.lblTransactions_c2_17.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_17.TabIndex = 12
        Me.lblTransactions_c2_17.Text = "101"
        '
        'lblTransactions_stime17
        '
        Me.lblTransactions_stime17.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime17.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime17.Name = "lblTransactions_stime17"
        Me.lblTransactions_stime17.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime17.TabIndex = 11
        Me.lblTransactions_stime17.Text = "500000"
        Me.lblTransactions_stime17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions16
        '
        Me.pnlTransactions16.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions16.Controls.Add(Me.picTransactions_flag16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_time16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_rtime16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io9_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io8_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io7_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io6_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io5_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io4_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io3_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io2_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io1_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_io0_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_c1_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_stop16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_ort16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_sr16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_sq16)
        Me.pnlTransactions16.Controls.Add(Me.picTransactions_ss16)
        Me.pnlTransactions16.Controls.Add(Me.picTransactions_sr16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_pt16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_c2_16)
        Me.pnlTransactions16.Controls.Add(Me.lblTransactions_stime16)
        Me.pnlTransactions16.Location = New System.Drawing.Point(166, 506)
        Me.pnlTransactions16.Name = "pnlTransactions16"
        Me.pnlTransactions16.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions16.TabIndex = 114
        '
        'picTransactions_flag16
        '
        Me.picTransactions_flag16.Image = CType(resources.GetObject("picTransactions_flag16.Image"), System.Drawing.Image)
        Me.picTransactions_flag16.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag16.Name = "picTransactions_flag16"
        Me.picTransactions_flag16.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag16.TabIndex = 34
        Me.picTransactions_flag16.TabStop = False
        '
        'lblTransactions_time16
        '
        Me.lblTransactions_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time16.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time16.Name = "lblTransactions_time16"
        Me.lblTransactions_time16.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time16.TabIndex = 2
        Me.lblTransactions_time16.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime16
        '
        Me.lblTransactions_rtime16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime16.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime16.Name = "lblTransactions_rtime16"
        Me.lblTransactions_rtime16.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime16.TabIndex = 5
        Me.lblTransactions_rtime16.Text = "20000"
        Me.lblTransactions_rtime16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_16
        '
        Me.lblTransactions_io9_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_16.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_16.Name = "lblTransactions_io9_16"
        Me.lblTransactions_io9_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_16.TabIndex = 31
        Me.lblTransactions_io9_16.Text = "40000"
        '
        'lblTransactions_io8_16
        '
        Me.lblTransactions_io8_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_16.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_16.Name = "lblTransactions_io8_16"
        Me.lblTransactions_io8_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_16.TabIndex = 30
        Me.lblTransactions_io8_16.Text = "40000"
        '
        'lblTransactions_io7_16
        '
        Me.lblTransactions_io7_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_16.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_16.Name = "lblTransactions_io7_16"
        Me.lblTransactions_io7_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_16.TabIndex = 29
        Me.lblTransactions_io7_16.Text = "40000"
        '
        'lblTransactions_io6_16
        '
        Me.lblTransactions_io6_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_16.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_16.Name = "lblTransactions_io6_16"
        Me.lblTransactions_io6_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_16.TabIndex = 28
        Me.lblTransactions_io6_16.Text = "40000"
        '
        'lblTransactions_io5_16
        '
        Me.lblTransactions_io5_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_16.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_16.Name = "lblTransactions_io5_16"
        Me.lblTransactions_io5_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_16.TabIndex = 27
        Me.lblTransactions_io5_16.Text = "40000"
        '
        'lblTransactions_io4_16
        '
        Me.lblTransactions_io4_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_16.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_16.Name = "lblTransactions_io4_16"
        Me.lblTransactions_io4_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_16.TabIndex = 26
        Me.lblTransactions_io4_16.Text = "40000"
        '
        'lblTransactions_io3_16
        '
        Me.lblTransactions_io3_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_16.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_16.Name = "lblTransactions_io3_16"
        Me.lblTransactions_io3_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_16.TabIndex = 25
        Me.lblTransactions_io3_16.Text = "40000"
        '
        'lblTransactions_io2_16
        '
        Me.lblTransactions_io2_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_16.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_16.Name = "lblTransactions_io2_16"
        Me.lblTransactions_io2_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_16.TabIndex = 24
        Me.lblTransactions_io2_16.Text = "40000"
        '
        'lblTransactions_io1_16
        '
        Me.lblTransactions_io1_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_16.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_16.Name = "lblTransactions_io1_16"
        Me.lblTransactions_io1_16.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_16.TabIndex = 23
        Me.lblTransactions_io1_16.Text = "40000"
        '
        'lblTransactions_io0_16
        '
        Me.lblTransactions_io0_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_16.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_16.Name = "lblTransactions_io0_16"
        Me.lblTransactions_io0_16.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_16.TabIndex = 22
        Me.lblTransactions_io0_16.Text = "40000"
        '
        'lblTransactions_c1_16
        '
        Me.lblTransactions_c1_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_16.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_16.Name = "lblTransactions_c1_16"
        Me.lblTransactions_c1_16.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_16.TabIndex = 21
        Me.lblTransactions_c1_16.Text = "101"
        '
        'lblTransactions_stop16
        '
        Me.lblTransactions_stop16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop16.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop16.Name = "lblTransactions_stop16"
        Me.lblTransactions_stop16.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop16.TabIndex = 20
        Me.lblTransactions_stop16.Text = "1000"
        Me.lblTransactions_stop16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort16
        '
        Me.lblTransactions_ort16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort16.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort16.Name = "lblTransactions_ort16"
        Me.lblTransactions_ort16.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort16.TabIndex = 15
        Me.lblTransactions_ort16.Text = "1000"
        Me.lblTransactions_ort16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr16
        '
        Me.lblTransactions_sr16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr16.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr16.Name = "lblTransactions_sr16"
        Me.lblTransactions_sr16.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr16.TabIndex = 19
        Me.lblTransactions_sr16.Text = "100000"
        Me.lblTransactions_sr16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq16
        '
        Me.lblTransactions_sq16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq16.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq16.Name = "lblTransactions_sq16"
        Me.lblTransactions_sq16.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq16.TabIndex = 18
        Me.lblTransactions_sq16.Text = "1"
        '
        'picTransactions_ss16
        '
        Me.picTransactions_ss16.Image = CType(resources.GetObject("picTransactions_ss16.Image"), System.Drawing.Image)
        Me.picTransactions_ss16.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss16.Name = "picTransactions_ss16"
        Me.picTransactions_ss16.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss16.TabIndex = 17
        Me.picTransactions_ss16.TabStop = False
        '
        'picTransactions_sr16
        '
        Me.picTransactions_sr16.Image = CType(resources.GetObject("picTransactions_sr16.Image"), System.Drawing.Image)
        Me.picTransactions_sr16.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr16.Name = "picTransactions_sr16"
        Me.picTransactions_sr16.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr16.TabIndex = 16
        Me.picTransactions_sr16.TabStop = False
        '
        'lblTransactions_pt16
        '
        Me.lblTransactions_pt16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt16.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt16.Name = "lblTransactions_pt16"
        Me.lblTransactions_pt16.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt16.TabIndex = 13
        Me.lblTransactions_pt16.Text = "C"
        '
        'lblTransactions_c2_16
        '
        Me.lblTransactions_c2_16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_16.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_16.Name = "lblTransactions_c2_16"
        Me.lblTransactions_c2_16.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_16.TabIndex = 12
        Me.lblTransactions_c2_16.Text = "101"
        '
        'lblTransactions_stime16
        '
        Me.lblTransactions_stime16.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime16.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime16.Name = "lblTransactions_stime16"
        Me.lblTransactions_stime16.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime16.TabIndex = 11
        Me.lblTransactions_stime16.Text = "500000"
        Me.lblTransactions_stime16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions15
        '
        Me.pnlTransactions15.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions15.Controls.Add(Me.picTransactions_flag15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_time15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_rtime15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io9_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io8_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io7_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io6_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io5_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io4_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io3_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io2_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io1_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_io0_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_c1_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_stop15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_ort15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_sr15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_sq15)
        Me.pnlTransactions15.Controls.Add(Me.picTransactions_ss15)
        Me.pnlTransactions15.Controls.Add(Me.picTransactions_sr15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_pt15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_c2_15)
        Me.pnlTransactions15.Controls.Add(Me.lblTransactions_stime15)
        Me.pnlTransactions15.Location = New System.Drawing.Point(166, 477)
        Me.pnlTransactions15.Name = "pnlTransactions15"
        Me.pnlTransactions15.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions15.TabIndex = 113
        '
        'picTransactions_flag15
        '
        Me.picTransactions_flag15.Image = CType(resources.GetObject("picTransactions_flag15.Image"), System.Drawing.Image)
        Me.picTransactions_flag15.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag15.Name = "picTransactions_flag15"
        Me.picTransactions_flag15.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag15.TabIndex = 34
        Me.picTransactions_flag15.TabStop = False
        '
        'lblTransactions_time15
        '
        Me.lblTransactions_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time15.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time15.Name = "lblTransactions_time15"
        Me.lblTransactions_time15.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time15.TabIndex = 2
        Me.lblTransactions_time15.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime15
        '
        Me.lblTransactions_rtime15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime15.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime15.Name = "lblTransactions_rtime15"
        Me.lblTransactions_rtime15.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime15.TabIndex = 5
        Me.lblTransactions_rtime15.Text = "20000"
        Me.lblTransactions_rtime15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_15
        '
        Me.lblTransactions_io9_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_15.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_15.Name = "lblTransactions_io9_15"
        Me.lblTransactions_io9_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_15.TabIndex = 31
        Me.lblTransactions_io9_15.Text = "40000"
        '
        'lblTransactions_io8_15
        '
        Me.lblTransactions_io8_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_15.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_15.Name = "lblTransactions_io8_15"
        Me.lblTransactions_io8_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_15.TabIndex = 30
        Me.lblTransactions_io8_15.Text = "40000"
        '
        'lblTransactions_io7_15
        '
        Me.lblTransactions_io7_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_15.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_15.Name = "lblTransactions_io7_15"
        Me.lblTransactions_io7_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_15.TabIndex = 29
        Me.lblTransactions_io7_15.Text = "40000"
        '
        'lblTransactions_io6_15
        '
        Me.lblTransactions_io6_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_15.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_15.Name = "lblTransactions_io6_15"
        Me.lblTransactions_io6_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_15.TabIndex = 28
        Me.lblTransactions_io6_15.Text = "40000"
        '
        'lblTransactions_io5_15
        '
        Me.lblTransactions_io5_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_15.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_15.Name = "lblTransactions_io5_15"
        Me.lblTransactions_io5_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_15.TabIndex = 27
        Me.lblTransactions_io5_15.Text = "40000"
        '
        'lblTransactions_io4_15
        '
        Me.lblTransactions_io4_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_15.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_15.Name = "lblTransactions_io4_15"
        Me.lblTransactions_io4_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_15.TabIndex = 26
        Me.lblTransactions_io4_15.Text = "40000"
        '
        'lblTransactions_io3_15
        '
        Me.lblTransactions_io3_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_15.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_15.Name = "lblTransactions_io3_15"
        Me.lblTransactions_io3_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_15.TabIndex = 25
        Me.lblTransactions_io3_15.Text = "40000"
        '
        'lblTransactions_io2_15
        '
        Me.lblTransactions_io2_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_15.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_15.Name = "lblTransactions_io2_15"
        Me.lblTransactions_io2_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_15.TabIndex = 24
        Me.lblTransactions_io2_15.Text = "40000"
        '
        'lblTransactions_io1_15
        '
        Me.lblTransactions_io1_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_15.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_15.Name = "lblTransactions_io1_15"
        Me.lblTransactions_io1_15.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_15.TabIndex = 23
        Me.lblTransactions_io1_15.Text = "40000"
        '
        'lblTransactions_io0_15
        '
        Me.lblTransactions_io0_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_15.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_15.Name = "lblTransactions_io0_15"
        Me.lblTransactions_io0_15.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_15.TabIndex = 22
        Me.lblTransactions_io0_15.Text = "40000"
        '
        'lblTransactions_c1_15
        '
        Me.lblTransactions_c1_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_15.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_15.Name = "lblTransactions_c1_15"
        Me.lblTransactions_c1_15.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_15.TabIndex = 21
        Me.lblTransactions_c1_15.Text = "101"
        '
        'lblTransactions_stop15
        '
        Me.lblTransactions_stop15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop15.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop15.Name = "lblTransactions_stop15"
        Me.lblTransactions_stop15.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop15.TabIndex = 20
        Me.lblTransactions_stop15.Text = "1000"
        Me.lblTransactions_stop15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort15
        '
        Me.lblTransactions_ort15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort15.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort15.Name = "lblTransactions_ort15"
        Me.lblTransactions_ort15.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort15.TabIndex = 15
        Me.lblTransactions_ort15.Text = "1000"
        Me.lblTransactions_ort15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr15
        '
        Me.lblTransactions_sr15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr15.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr15.Name = "lblTransactions_sr15"
        Me.lblTransactions_sr15.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr15.TabIndex = 19
        Me.lblTransactions_sr15.Text = "100000"
        Me.lblTransactions_sr15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq15
        '
        Me.lblTransactions_sq15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq15.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq15.Name = "lblTransactions_sq15"
        Me.lblTransactions_sq15.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq15.TabIndex = 18
        Me.lblTransactions_sq15.Text = "1"
        '
        'picTransactions_ss15
        '
        Me.picTransactions_ss15.Image = CType(resources.GetObject("picTransactions_ss15.Image"), System.Drawing.Image)
        Me.picTransactions_ss15.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss15.Name = "picTransactions_ss15"
        Me.picTransactions_ss15.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss15.TabIndex = 17
        Me.picTransactions_ss15.TabStop = False
        '
        'picTransactions_sr15
        '
        Me.picTransactions_sr15.Image = CType(resources.GetObject("picTransactions_sr15.Image"), System.Drawing.Image)
        Me.picTransactions_sr15.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr15.Name = "picTransactions_sr15"
        Me.picTransactions_sr15.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr15.TabIndex = 16
        Me.picTransactions_sr15.TabStop = False
        '
        'lblTransactions_pt15
        '
        Me.lblTransactions_pt15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt15.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt15.Name = "lblTransactions_pt15"
        Me.lblTransactions_pt15.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt15.TabIndex = 13
        Me.lblTransactions_pt15.Text = "C"
        '
        'lblTransactions_c2_15
        '
        Me.lblTransactions_c2_15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_15.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_15.Name = "lblTransactions_c2_15"
        Me.lblTransactions_c2_15.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_15.TabIndex = 12
        Me.lblTransactions_c2_15.Text = "101"
        '
        'lblTransactions_stime15
        '
        Me.lblTransactions_stime15.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime15.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime15.Name = "lblTransactions_stime15"
        Me.lblTransactions_stime15.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime15.TabIndex = 11
        Me.lblTransactions_stime15.Text = "500000"
        Me.lblTransactions_stime15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions14
        '
        Me.pnlTransactions14.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions14.Controls.Add(Me.picTransactions_flag14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_time14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_rtime14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io9_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io8_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io7_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io6_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io5_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io4_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io3_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io2_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io1_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_io0_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_c1_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_stop14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_ort14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_sr14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_sq14)
        Me.pnlTransactions14.Controls.Add(Me.picTransactions_ss14)
        Me.pnlTransactions14.Controls.Add(Me.picTransactions_sr14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_pt14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_c2_14)
        Me.pnlTransactions14.Controls.Add(Me.lblTransactions_stime14)
        Me.pnlTransactions14.Location = New System.Drawing.Point(166, 448)
        Me.pnlTransactions14.Name = "pnlTransactions14"
        Me.pnlTransactions14.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions14.TabIndex = 112
        '
        'picTransactions_flag14
        '
        Me.picTransactions_flag14.Image = CType(resources.GetObject("picTransactions_flag14.Image"), System.Drawing.Image)
        Me.picTransactions_flag14.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag14.Name = "picTransactions_flag14"
        Me.picTransactions_flag14.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag14.TabIndex = 34
        Me.picTransactions_flag14.TabStop = False
        '
        'lblTransactions_time14
        '
        Me.lblTransactions_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time14.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time14.Name = "lblTransactions_time14"
        Me.lblTransactions_time14.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time14.TabIndex = 2
        Me.lblTransactions_time14.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime14
        '
        Me.lblTransactions_rtime14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime14.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime14.Name = "lblTransactions_rtime14"
        Me.lblTransactions_rtime14.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime14.TabIndex = 5
        Me.lblTransactions_rtime14.Text = "20000"
        Me.lblTransactions_rtime14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_14
        '
        Me.lblTransactions_io9_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_14.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_14.Name = "lblTransactions_io9_14"
        Me.lblTransactions_io9_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_14.TabIndex = 31
        Me.lblTransactions_io9_14.Text = "40000"
        '
        'lblTransactions_io8_14
        '
        Me.lblTransactions_io8_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_14.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_14.Name = "lblTransactions_io8_14"
        Me.lblTransactions_io8_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_14.TabIndex = 30
        Me.lblTransactions_io8_14.Text = "40000"
        '
        'lblTransactions_io7_14
        '
        Me.lblTransactions_io7_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_14.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_14.Name = "lblTransactions_io7_14"
        Me.lblTransactions_io7_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_14.TabIndex = 29
        Me.lblTransactions_io7_14.Text = "40000"
        '
        'lblTransactions_io6_14
        '
        Me.lblTransactions_io6_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_14.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_14.Name = "lblTransactions_io6_14"
        Me.lblTransactions_io6_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_14.TabIndex = 28
        Me.lblTransactions_io6_14.Text = "40000"
        '
        'lblTransactions_io5_14
        '
        Me.lblTransactions_io5_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_14.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_14.Name = "lblTransactions_io5_14"
        Me.lblTransactions_io5_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_14.TabIndex = 27
        Me.lblTransactions_io5_14.Text = "40000"
        '
        'lblTransactions_io4_14
        '
        Me.lblTransactions_io4_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_14.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_14.Name = "lblTransactions_io4_14"
        Me.lblTransactions_io4_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_14.TabIndex = 26
    End Sub

End Class
