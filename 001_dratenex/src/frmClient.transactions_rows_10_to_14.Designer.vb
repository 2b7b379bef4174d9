Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblTransactions_io4_14.Text = "40000"
        Me.lblTransactions_io3_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_14.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_14.Name = "lblTransactions_io3_14"
        Me.lblTransactions_io3_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_14.TabIndex = 25
        Me.lblTransactions_io3_14.Text = "40000"
        Me.lblTransactions_io2_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_14.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_14.Name = "lblTransactions_io2_14"
        Me.lblTransactions_io2_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_14.TabIndex = 24
        Me.lblTransactions_io2_14.Text = "40000"
        Me.lblTransactions_io1_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_14.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_14.Name = "lblTransactions_io1_14"
        Me.lblTransactions_io1_14.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_14.TabIndex = 23
        Me.lblTransactions_io1_14.Text = "40000"
        Me.lblTransactions_io0_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_14.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_14.Name = "lblTransactions_io0_14"
        Me.lblTransactions_io0_14.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_14.TabIndex = 22
        Me.lblTransactions_io0_14.Text = "40000"
        Me.lblTransactions_c1_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_14.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_14.Name = "lblTransactions_c1_14"
        Me.lblTransactions_c1_14.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_14.TabIndex = 21
        Me.lblTransactions_c1_14.Text = "101"
        Me.lblTransactions_stop14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop14.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop14.Name = "lblTransactions_stop14"
        Me.lblTransactions_stop14.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop14.TabIndex = 20
        Me.lblTransactions_stop14.Text = "1000"
        Me.lblTransactions_stop14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_ort14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort14.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort14.Name = "lblTransactions_ort14"
        Me.lblTransactions_ort14.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort14.TabIndex = 15
        Me.lblTransactions_ort14.Text = "1000"
        Me.lblTransactions_ort14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sr14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr14.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr14.Name = "lblTransactions_sr14"
        Me.lblTransactions_sr14.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr14.TabIndex = 19
        Me.lblTransactions_sr14.Text = "100000"
        Me.lblTransactions_sr14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sq14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq14.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq14.Name = "lblTransactions_sq14"
        Me.lblTransactions_sq14.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq14.TabIndex = 18
        Me.lblTransactions_sq14.Text = "1"
        Me.picTransactions_ss14.Image = CType(resources.GetObject("picTransactions_ss14.Image"), System.Drawing.Image)
        Me.picTransactions_ss14.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss14.Name = "picTransactions_ss14"
        Me.picTransactions_ss14.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss14.TabIndex = 17
        Me.picTransactions_ss14.TabStop = False
        Me.picTransactions_sr14.Image = CType(resources.GetObject("picTransactions_sr14.Image"), System.Drawing.Image)
        Me.picTransactions_sr14.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr14.Name = "picTransactions_sr14"
        Me.picTransactions_sr14.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr14.TabIndex = 16
        Me.picTransactions_sr14.TabStop = False
        Me.lblTransactions_pt14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt14.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt14.Name = "lblTransactions_pt14"
        Me.lblTransactions_pt14.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt14.TabIndex = 13
        Me.lblTransactions_pt14.Text = "C"
        Me.lblTransactions_c2_14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_14.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_14.Name = "lblTransactions_c2_14"
        Me.lblTransactions_c2_14.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_14.TabIndex = 12
        Me.lblTransactions_c2_14.Text = "101"
        Me.lblTransactions_stime14.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime14.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime14.Name = "lblTransactions_stime14"
        Me.lblTransactions_stime14.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime14.TabIndex = 11
        Me.lblTransactions_stime14.Text = "500000"
        Me.lblTransactions_stime14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlTransactions13.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions13.Controls.Add(Me.picTransactions_flag13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_time13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_rtime13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io9_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io8_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io7_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io6_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io5_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io4_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io3_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io2_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io1_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_io0_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_c1_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_stop13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_ort13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_sr13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_sq13)
        Me.pnlTransactions13.Controls.Add(Me.picTransactions_ss13)
        Me.pnlTransactions13.Controls.Add(Me.picTransactions_sr13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_pt13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_c2_13)
        Me.pnlTransactions13.Controls.Add(Me.lblTransactions_stime13)
        Me.pnlTransactions13.Location = New System.Drawing.Point(166, 419)
        Me.pnlTransactions13.Name = "pnlTransactions13"
        Me.pnlTransactions13.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions13.TabIndex = 111
        Me.picTransactions_flag13.Image = CType(resources.GetObject("picTransactions_flag13.Image"), System.Drawing.Image)
        Me.picTransactions_flag13.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag13.Name = "picTransactions_flag13"
        Me.picTransactions_flag13.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag13.TabIndex = 34
        Me.picTransactions_flag13.TabStop = False
        Me.lblTransactions_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time13.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time13.Name = "lblTransactions_time13"
        Me.lblTransactions_time13.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time13.TabIndex = 2
        Me.lblTransactions_time13.Text = "2007-01-01 12:00:00"
        Me.lblTransactions_rtime13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime13.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime13.Name = "lblTransactions_rtime13"
        Me.lblTransactions_rtime13.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime13.TabIndex = 5
        Me.lblTransactions_rtime13.Text = "20000"
        Me.lblTransactions_rtime13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io9_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_13.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_13.Name = "lblTransactions_io9_13"
        Me.lblTransactions_io9_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_13.TabIndex = 31
        Me.lblTransactions_io9_13.Text = "40000"
        Me.lblTransactions_io8_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_13.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_13.Name = "lblTransactions_io8_13"
        Me.lblTransactions_io8_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_13.TabIndex = 30
        Me.lblTransactions_io8_13.Text = "40000"
        Me.lblTransactions_io7_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_13.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_13.Name = "lblTransactions_io7_13"
        Me.lblTransactions_io7_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_13.TabIndex = 29
        Me.lblTransactions_io7_13.Text = "40000"
        Me.lblTransactions_io6_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_13.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_13.Name = "lblTransactions_io6_13"
        Me.lblTransactions_io6_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_13.TabIndex = 28
        Me.lblTransactions_io6_13.Text = "40000"
        Me.lblTransactions_io5_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_13.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_13.Name = "lblTransactions_io5_13"
        Me.lblTransactions_io5_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_13.TabIndex = 27
        Me.lblTransactions_io5_13.Text = "40000"
        Me.lblTransactions_io4_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_13.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_13.Name = "lblTransactions_io4_13"
        Me.lblTransactions_io4_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_13.TabIndex = 26
        Me.lblTransactions_io4_13.Text = "40000"
        Me.lblTransactions_io3_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_13.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_13.Name = "lblTransactions_io3_13"
        Me.lblTransactions_io3_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_13.TabIndex = 25
        Me.lblTransactions_io3_13.Text = "40000"
        Me.lblTransactions_io2_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_13.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_13.Name = "lblTransactions_io2_13"
        Me.lblTransactions_io2_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_13.TabIndex = 24
        Me.lblTransactions_io2_13.Text = "40000"
        Me.lblTransactions_io1_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_13.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_13.Name = "lblTransactions_io1_13"
        Me.lblTransactions_io1_13.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_13.TabIndex = 23
        Me.lblTransactions_io1_13.Text = "40000"
        Me.lblTransactions_io0_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_13.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_13.Name = "lblTransactions_io0_13"
        Me.lblTransactions_io0_13.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_13.TabIndex = 22
        Me.lblTransactions_io0_13.Text = "40000"
        Me.lblTransactions_c1_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_13.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_13.Name = "lblTransactions_c1_13"
        Me.lblTransactions_c1_13.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_13.TabIndex = 21
        Me.lblTransactions_c1_13.Text = "101"
        Me.lblTransactions_stop13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop13.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop13.Name = "lblTransactions_stop13"
        Me.lblTransactions_stop13.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop13.TabIndex = 20
        Me.lblTransactions_stop13.Text = "1000"
        Me.lblTransactions_stop13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_ort13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort13.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort13.Name = "lblTransactions_ort13"
        Me.lblTransactions_ort13.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort13.TabIndex = 15
        Me.lblTransactions_ort13.Text = "1000"
        Me.lblTransactions_ort13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sr13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr13.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr13.Name = "lblTransactions_sr13"
        Me.lblTransactions_sr13.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr13.TabIndex = 19
        Me.lblTransactions_sr13.Text = "100000"
        Me.lblTransactions_sr13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sq13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq13.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq13.Name = "lblTransactions_sq13"
        Me.lblTransactions_sq13.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq13.TabIndex = 18
        Me.lblTransactions_sq13.Text = "1"
        Me.picTransactions_ss13.Image = CType(resources.GetObject("picTransactions_ss13.Image"), System.Drawing.Image)
        Me.picTransactions_ss13.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss13.Name = "picTransactions_ss13"
        Me.picTransactions_ss13.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss13.TabIndex = 17
        Me.picTransactions_ss13.TabStop = False
        Me.picTransactions_sr13.Image = CType(resources.GetObject("picTransactions_sr13.Image"), System.Drawing.Image)
        Me.picTransactions_sr13.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr13.Name = "picTransactions_sr13"
        Me.picTransactions_sr13.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr13.TabIndex = 16
        Me.picTransactions_sr13.TabStop = False
        Me.lblTransactions_pt13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt13.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt13.Name = "lblTransactions_pt13"
        Me.lblTransactions_pt13.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt13.TabIndex = 13
        Me.lblTransactions_pt13.Text = "C"
        Me.lblTransactions_c2_13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_13.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_13.Name = "lblTransactions_c2_13"
        Me.lblTransactions_c2_13.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_13.TabIndex = 12
        Me.lblTransactions_c2_13.Text = "101"
        Me.lblTransactions_stime13.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime13.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime13.Name = "lblTransactions_stime13"
        Me.lblTransactions_stime13.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime13.TabIndex = 11
        Me.lblTransactions_stime13.Text = "500000"
        Me.lblTransactions_stime13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlTransactions12.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions12.Controls.Add(Me.picTransactions_flag12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_time12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_rtime12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io9_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io8_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io7_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io6_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io5_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io4_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io3_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io2_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io1_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_io0_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_c1_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_stop12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_ort12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_sr12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_sq12)
        Me.pnlTransactions12.Controls.Add(Me.picTransactions_ss12)
        Me.pnlTransactions12.Controls.Add(Me.picTransactions_sr12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_pt12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_c2_12)
        Me.pnlTransactions12.Controls.Add(Me.lblTransactions_stime12)
        Me.pnlTransactions12.Location = New System.Drawing.Point(166, 390)
        Me.pnlTransactions12.Name = "pnlTransactions12"
        Me.pnlTransactions12.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions12.TabIndex = 110
        Me.picTransactions_flag12.Image = CType(resources.GetObject("picTransactions_flag12.Image"), System.Drawing.Image)
        Me.picTransactions_flag12.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag12.Name = "picTransactions_flag12"
        Me.picTransactions_flag12.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag12.TabIndex = 34
        Me.picTransactions_flag12.TabStop = False
        Me.lblTransactions_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time12.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time12.Name = "lblTransactions_time12"
        Me.lblTransactions_time12.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time12.TabIndex = 2
        Me.lblTransactions_time12.Text = "2007-01-01 12:00:00"
        Me.lblTransactions_rtime12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime12.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime12.Name = "lblTransactions_rtime12"
        Me.lblTransactions_rtime12.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime12.TabIndex = 5
        Me.lblTransactions_rtime12.Text = "20000"
        Me.lblTransactions_rtime12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io9_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_12.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_12.Name = "lblTransactions_io9_12"
        Me.lblTransactions_io9_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_12.TabIndex = 31
        Me.lblTransactions_io9_12.Text = "40000"
        Me.lblTransactions_io8_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_12.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_12.Name = "lblTransactions_io8_12"
        Me.lblTransactions_io8_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_12.TabIndex = 30
        Me.lblTransactions_io8_12.Text = "40000"
        Me.lblTransactions_io7_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_12.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_12.Name = "lblTransactions_io7_12"
        Me.lblTransactions_io7_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_12.TabIndex = 29
        Me.lblTransactions_io7_12.Text = "40000"
        Me.lblTransactions_io6_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_12.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_12.Name = "lblTransactions_io6_12"
        Me.lblTransactions_io6_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_12.TabIndex = 28
        Me.lblTransactions_io6_12.Text = "40000"
        Me.lblTransactions_io5_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_12.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_12.Name = "lblTransactions_io5_12"
        Me.lblTransactions_io5_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_12.TabIndex = 27
        Me.lblTransactions_io5_12.Text = "40000"
        Me.lblTransactions_io4_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_12.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_12.Name = "lblTransactions_io4_12"
        Me.lblTransactions_io4_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_12.TabIndex = 26
        Me.lblTransactions_io4_12.Text = "40000"
        Me.lblTransactions_io3_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_12.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_12.Name = "lblTransactions_io3_12"
        Me.lblTransactions_io3_12.Size = New System.Drawing.Size(42, 15)
        Me.lblTransactions_io3_12.TabIndex = 25
        Me.lblTransactions_io3_12.Text = "40000"
        Me.lblTransactions_io2_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_12.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_12.Name = "lblTransactions_io2_12"
        Me.lblTransactions_io2_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_12.TabIndex = 24
        Me.lblTransactions_io2_12.Text = "40000"
        Me.lblTransactions_io1_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_12.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_12.Name = "lblTransactions_io1_12"
        Me.lblTransactions_io1_12.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_12.TabIndex = 23
        Me.lblTransactions_io1_12.Text = "40000"
        Me.lblTransactions_io0_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_12.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_12.Name = "lblTransactions_io0_12"
        Me.lblTransactions_io0_12.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_12.TabIndex = 22
        Me.lblTransactions_io0_12.Text = "40000"
        Me.lblTransactions_c1_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_12.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_12.Name = "lblTransactions_c1_12"
        Me.lblTransactions_c1_12.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_12.TabIndex = 21
        Me.lblTransactions_c1_12.Text = "101"
        Me.lblTransactions_stop12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop12.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop12.Name = "lblTransactions_stop12"
        Me.lblTransactions_stop12.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop12.TabIndex = 20
        Me.lblTransactions_stop12.Text = "1000"
        Me.lblTransactions_stop12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_ort12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort12.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort12.Name = "lblTransactions_ort12"
        Me.lblTransactions_ort12.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort12.TabIndex = 15
        Me.lblTransactions_ort12.Text = "1000"
        Me.lblTransactions_ort12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sr12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr12.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr12.Name = "lblTransactions_sr12"
        Me.lblTransactions_sr12.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr12.TabIndex = 19
        Me.lblTransactions_sr12.Text = "100000"
        Me.lblTransactions_sr12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sq12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq12.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq12.Name = "lblTransactions_sq12"
        Me.lblTransactions_sq12.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq12.TabIndex = 18
        Me.lblTransactions_sq12.Text = "1"
        Me.picTransactions_ss12.Image = CType(resources.GetObject("picTransactions_ss12.Image"), System.Drawing.Image)
        Me.picTransactions_ss12.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss12.Name = "picTransactions_ss12"
        Me.picTransactions_ss12.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss12.TabIndex = 17
        Me.picTransactions_ss12.TabStop = False
        Me.picTransactions_sr12.Image = CType(resources.GetObject("picTransactions_sr12.Image"), System.Drawing.Image)
        Me.picTransactions_sr12.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr12.Name = "picTransactions_sr12"
        Me.picTransactions_sr12.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr12.TabIndex = 16
        Me.picTransactions_sr12.TabStop = False
        Me.lblTransactions_pt12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt12.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt12.Name = "lblTransactions_pt12"
        Me.lblTransactions_pt12.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt12.TabIndex = 13
        Me.lblTransactions_pt12.Text = "C"
        Me.lblTransactions_c2_12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_12.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_12.Name = "lblTransactions_c2_12"
        Me.lblTransactions_c2_12.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_12.TabIndex = 12
        Me.lblTransactions_c2_12.Text = "101"
        Me.lblTransactions_stime12.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime12.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime12.Name = "lblTransactions_stime12"
        Me.lblTransactions_stime12.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime12.TabIndex = 11
        Me.lblTransactions_stime12.Text = "500000"
        Me.lblTransactions_stime12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlTransactions11.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions11.Controls.Add(Me.picTransactions_flag11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_time11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_rtime11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io9_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io8_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io7_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io6_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io5_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io4_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io3_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io2_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io1_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_io0_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_c1_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_stop11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_ort11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_sr11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_sq11)
        Me.pnlTransactions11.Controls.Add(Me.picTransactions_ss11)
        Me.pnlTransactions11.Controls.Add(Me.picTransactions_sr11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_pt11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_c2_11)
        Me.pnlTransactions11.Controls.Add(Me.lblTransactions_stime11)
        Me.pnlTransactions11.Location = New System.Drawing.Point(166, 361)
        Me.pnlTransactions11.Name = "pnlTransactions11"
        Me.pnlTransactions11.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions11.TabIndex = 109
        Me.picTransactions_flag11.Image = CType(resources.GetObject("picTransactions_flag11.Image"), System.Drawing.Image)
        Me.picTransactions_flag11.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag11.Name = "picTransactions_flag11"
        Me.picTransactions_flag11.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag11.TabIndex = 34
        Me.picTransactions_flag11.TabStop = False
        Me.lblTransactions_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time11.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time11.Name = "lblTransactions_time11"
        Me.lblTransactions_time11.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time11.TabIndex = 2
        Me.lblTransactions_time11.Text = "2007-01-01 12:00:00"
        Me.lblTransactions_rtime11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime11.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime11.Name = "lblTransactions_rtime11"
        Me.lblTransactions_rtime11.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime11.TabIndex = 5
        Me.lblTransactions_rtime11.Text = "20000"
        Me.lblTransactions_rtime11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io9_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_11.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_11.Name = "lblTransactions_io9_11"
        Me.lblTransactions_io9_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_11.TabIndex = 31
        Me.lblTransactions_io9_11.Text = "40000"
        Me.lblTransactions_io8_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_11.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_11.Name = "lblTransactions_io8_11"
        Me.lblTransactions_io8_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_11.TabIndex = 30
        Me.lblTransactions_io8_11.Text = "40000"
        Me.lblTransactions_io7_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_11.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_11.Name = "lblTransactions_io7_11"
        Me.lblTransactions_io7_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_11.TabIndex = 29
        Me.lblTransactions_io7_11.Text = "40000"
        Me.lblTransactions_io6_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_11.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_11.Name = "lblTransactions_io6_11"
        Me.lblTransactions_io6_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_11.TabIndex = 28
        Me.lblTransactions_io6_11.Text = "40000"
        Me.lblTransactions_io5_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_11.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_11.Name = "lblTransactions_io5_11"
        Me.lblTransactions_io5_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_11.TabIndex = 27
        Me.lblTransactions_io5_11.Text = "40000"
        Me.lblTransactions_io4_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_11.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_11.Name = "lblTransactions_io4_11"
        Me.lblTransactions_io4_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_11.TabIndex = 26
        Me.lblTransactions_io4_11.Text = "40000"
        Me.lblTransactions_io3_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_11.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_11.Name = "lblTransactions_io3_11"
        Me.lblTransactions_io3_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_11.TabIndex = 25
        Me.lblTransactions_io3_11.Text = "40000"
        Me.lblTransactions_io2_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_11.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_11.Name = "lblTransactions_io2_11"
        Me.lblTransactions_io2_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_11.TabIndex = 24
        Me.lblTransactions_io2_11.Text = "40000"
        Me.lblTransactions_io1_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_11.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_11.Name = "lblTransactions_io1_11"
        Me.lblTransactions_io1_11.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_11.TabIndex = 23
        Me.lblTransactions_io1_11.Text = "40000"
        Me.lblTransactions_io0_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_11.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_11.Name = "lblTransactions_io0_11"
        Me.lblTransactions_io0_11.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_11.TabIndex = 22
        Me.lblTransactions_io0_11.Text = "40000"
        Me.lblTransactions_c1_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_11.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_11.Name = "lblTransactions_c1_11"
        Me.lblTransactions_c1_11.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_11.TabIndex = 21
        Me.lblTransactions_c1_11.Text = "101"
        Me.lblTransactions_stop11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop11.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop11.Name = "lblTransactions_stop11"
        Me.lblTransactions_stop11.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop11.TabIndex = 20
        Me.lblTransactions_stop11.Text = "1000"
        Me.lblTransactions_stop11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_ort11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort11.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort11.Name = "lblTransactions_ort11"
        Me.lblTransactions_ort11.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort11.TabIndex = 15
        Me.lblTransactions_ort11.Text = "1000"
        Me.lblTransactions_ort11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sr11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr11.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr11.Name = "lblTransactions_sr11"
        Me.lblTransactions_sr11.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr11.TabIndex = 19
        Me.lblTransactions_sr11.Text = "100000"
        Me.lblTransactions_sr11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sq11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq11.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq11.Name = "lblTransactions_sq11"
        Me.lblTransactions_sq11.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq11.TabIndex = 18
        Me.lblTransactions_sq11.Text = "1"
        Me.picTransactions_ss11.Image = CType(resources.GetObject("picTransactions_ss11.Image"), System.Drawing.Image)
        Me.picTransactions_ss11.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss11.Name = "picTransactions_ss11"
        Me.picTransactions_ss11.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss11.TabIndex = 17
        Me.picTransactions_ss11.TabStop = False
        Me.picTransactions_sr11.Image = CType(resources.GetObject("picTransactions_sr11.Image"), System.Drawing.Image)
        Me.picTransactions_sr11.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr11.Name = "picTransactions_sr11"
        Me.picTransactions_sr11.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr11.TabIndex = 16
        Me.picTransactions_sr11.TabStop = False
        Me.lblTransactions_pt11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt11.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt11.Name = "lblTransactions_pt11"
        Me.lblTransactions_pt11.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt11.TabIndex = 13
        Me.lblTransactions_pt11.Text = "C"
        Me.lblTransactions_c2_11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_11.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_11.Name = "lblTransactions_c2_11"
        Me.lblTransactions_c2_11.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_11.TabIndex = 12
        Me.lblTransactions_c2_11.Text = "101"
        Me.lblTransactions_stime11.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime11.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime11.Name = "lblTransactions_stime11"
        Me.lblTransactions_stime11.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime11.TabIndex = 11
        Me.lblTransactions_stime11.Text = "500000"
        Me.lblTransactions_stime11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlTransactions10.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions10.Controls.Add(Me.picTransactions_flag10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_time10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_rtime10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io9_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io8_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io7_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io6_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io5_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io4_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io3_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io2_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io1_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_io0_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_c1_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_stop10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_ort10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_sr10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_sq10)
        Me.pnlTransactions10.Controls.Add(Me.picTransactions_ss10)
        Me.pnlTransactions10.Controls.Add(Me.picTransactions_sr10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_pt10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_c2_10)
        Me.pnlTransactions10.Controls.Add(Me.lblTransactions_stime10)
        Me.pnlTransactions10.Location = New System.Drawing.Point(166, 332)
        Me.pnlTransactions10.Name = "pnlTransactions10"
        Me.pnlTransactions10.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions10.TabIndex = 108
        Me.picTransactions_flag10.Image = CType(resources.GetObject("picTransactions_flag10.Image"), System.Drawing.Image)
        Me.picTransactions_flag10.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag10.Name = "picTransactions_flag10"
        Me.picTransactions_flag10.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag10.TabIndex = 34
        Me.picTransactions_flag10.TabStop = False
        Me.lblTransactions_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time10.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time10.Name = "lblTransactions_time10"
        Me.lblTransactions_time10.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time10.TabIndex = 2
        Me.lblTransactions_time10.Text = "2007-01-01 12:00:00"
        Me.lblTransactions_rtime10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime10.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime10.Name = "lblTransactions_rtime10"
        Me.lblTransactions_rtime10.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime10.TabIndex = 5
        Me.lblTransactions_rtime10.Text = "20000"
        Me.lblTransactions_rtime10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io9_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_10.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_10.Name = "lblTransactions_io9_10"
        Me.lblTransactions_io9_10.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_10.TabIndex = 31
        Me.lblTransactions_io9_10.Text = "40000"
        Me.lblTransactions_io8_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_10.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_10.Name = "lblTransactions_io8_10"
        Me.lblTransactions_io8_10.Size = New System.Drawing.Size(37, 14)

    End Sub

End Class
