Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblHist_per_hour_s_time2.Name = "lblHist_per_hour_s_time2"
        Me.lblHist_per_hour_s_time2.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time2.TabIndex = 11
        Me.lblHist_per_hour_s_time2.Text = "500000"
        Me.lblHist_per_hour_s_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles2
        '
        Me.lblHist_per_hour_cycles2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles2.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles2.Name = "lblHist_per_hour_cycles2"
        Me.lblHist_per_hour_cycles2.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles2.TabIndex = 5
        Me.lblHist_per_hour_cycles2.Text = "20000"
        Me.lblHist_per_hour_cycles2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour2
        '
        Me.lblHist_per_hour_hour2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour2.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour2.Name = "lblHist_per_hour_hour2"
        Me.lblHist_per_hour_hour2.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour2.TabIndex = 2
        Me.lblHist_per_hour_hour2.Text = "00"
        '
        'pnlHist_per_hour1
        '
        Me.pnlHist_per_hour1.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_c2_1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_machine_eff1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_r_time1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_number_of_stop1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_c_time1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_s_time1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_cycles1)
        Me.pnlHist_per_hour1.Controls.Add(Me.lblHist_per_hour_hour1)
        Me.pnlHist_per_hour1.Location = New System.Drawing.Point(166, 70)
        Me.pnlHist_per_hour1.Name = "pnlHist_per_hour1"
        Me.pnlHist_per_hour1.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour1.TabIndex = 76
        '
        'lblHist_per_hour_c2_1
        '
        Me.lblHist_per_hour_c2_1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_1.Location = New System.Drawing.Point(714, 3)
        Me.lblHist_per_hour_c2_1.Name = "lblHist_per_hour_c2_1"
        Me.lblHist_per_hour_c2_1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_1.TabIndex = 24
        Me.lblHist_per_hour_c2_1.Text = "0"
        '
        'lblHist_per_hour_machine_eff1
        '
        Me.lblHist_per_hour_machine_eff1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff1.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff1.Name = "lblHist_per_hour_machine_eff1"
        Me.lblHist_per_hour_machine_eff1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff1.TabIndex = 15
        Me.lblHist_per_hour_machine_eff1.Text = "55,55"
        '
        'lblHist_per_hour_r_time1
        '
        Me.lblHist_per_hour_r_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time1.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time1.Name = "lblHist_per_hour_r_time1"
        Me.lblHist_per_hour_r_time1.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time1.TabIndex = 14
        Me.lblHist_per_hour_r_time1.Text = "500000"
        Me.lblHist_per_hour_r_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop1
        '
        Me.lblHist_per_hour_number_of_stop1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop1.Location = New System.Drawing.Point(575, 3)
        Me.lblHist_per_hour_number_of_stop1.Name = "lblHist_per_hour_number_of_stop1"
        Me.lblHist_per_hour_number_of_stop1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop1.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop1.Text = "1000"
        '
        'lblHist_per_hour_c_time1
        '
        Me.lblHist_per_hour_c_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time1.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time1.Name = "lblHist_per_hour_c_time1"
        Me.lblHist_per_hour_c_time1.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time1.TabIndex = 12
        Me.lblHist_per_hour_c_time1.Text = "10,10"
        Me.lblHist_per_hour_c_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time1
        '
        Me.lblHist_per_hour_s_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time1.Location = New System.Drawing.Point(297, 3)
        Me.lblHist_per_hour_s_time1.Name = "lblHist_per_hour_s_time1"
        Me.lblHist_per_hour_s_time1.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time1.TabIndex = 11
        Me.lblHist_per_hour_s_time1.Text = "500000"
        Me.lblHist_per_hour_s_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles1
        '
        Me.lblHist_per_hour_cycles1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles1.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles1.Name = "lblHist_per_hour_cycles1"
        Me.lblHist_per_hour_cycles1.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles1.TabIndex = 5
        Me.lblHist_per_hour_cycles1.Text = "20000"
        Me.lblHist_per_hour_cycles1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour1
        '
        Me.lblHist_per_hour_hour1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour1.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour1.Name = "lblHist_per_hour_hour1"
        Me.lblHist_per_hour_hour1.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour1.TabIndex = 2
        Me.lblHist_per_hour_hour1.Text = "00"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head8)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head7)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head5)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head6)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head4)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head3)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head2)
        Me.Panel2.Controls.Add(Me.lblHist_per_hour_head1)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(166, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 25)
        Me.Panel2.TabIndex = 75
        '
        'lblHist_per_hour_head8
        '
        Me.lblHist_per_hour_head8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head8.Location = New System.Drawing.Point(715, 2)
        Me.lblHist_per_hour_head8.Name = "lblHist_per_hour_head8"
        Me.lblHist_per_hour_head8.Size = New System.Drawing.Size(41, 19)
        Me.lblHist_per_hour_head8.TabIndex = 13
        Me.lblHist_per_hour_head8.Text = "C2"
        '
        'lblHist_per_hour_head7
        '
        Me.lblHist_per_hour_head7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head7.Location = New System.Drawing.Point(543, 1)
        Me.lblHist_per_hour_head7.Name = "lblHist_per_hour_head7"
        Me.lblHist_per_hour_head7.Size = New System.Drawing.Size(133, 19)
        Me.lblHist_per_hour_head7.TabIndex = 11
        Me.lblHist_per_hour_head7.Text = "Number of Stop"
        Me.lblHist_per_hour_head7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_hour_head5
        '
        Me.lblHist_per_hour_head5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head5.Location = New System.Drawing.Point(369, 1)
        Me.lblHist_per_hour_head5.Name = "lblHist_per_hour_head5"
        Me.lblHist_per_hour_head5.Size = New System.Drawing.Size(78, 19)
        Me.lblHist_per_hour_head5.TabIndex = 8
        Me.lblHist_per_hour_head5.Text = "C-Time"
        Me.lblHist_per_hour_head5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_hour_head6
        '
        Me.lblHist_per_hour_head6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head6.Location = New System.Drawing.Point(463, 1)
        Me.lblHist_per_hour_head6.Name = "lblHist_per_hour_head6"
        Me.lblHist_per_hour_head6.Size = New System.Drawing.Size(42, 19)
        Me.lblHist_per_hour_head6.TabIndex = 6
        Me.lblHist_per_hour_head6.Text = "M%"
        Me.lblHist_per_hour_head6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_hour_head4
        '
        Me.lblHist_per_hour_head4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head4.Location = New System.Drawing.Point(287, 1)
        Me.lblHist_per_hour_head4.Name = "lblHist_per_hour_head4"
        Me.lblHist_per_hour_head4.Size = New System.Drawing.Size(76, 19)
        Me.lblHist_per_hour_head4.TabIndex = 5
        Me.lblHist_per_hour_head4.Text = "Stoptime"
        Me.lblHist_per_hour_head4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_hour_head3
        '
        Me.lblHist_per_hour_head3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head3.Location = New System.Drawing.Point(187, 1)
        Me.lblHist_per_hour_head3.Name = "lblHist_per_hour_head3"
        Me.lblHist_per_hour_head3.Size = New System.Drawing.Size(77, 19)
        Me.lblHist_per_hour_head3.TabIndex = 4
        Me.lblHist_per_hour_head3.Text = "Runtime"
        Me.lblHist_per_hour_head3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_hour_head2
        '
        Me.lblHist_per_hour_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head2.Location = New System.Drawing.Point(87, 0)
        Me.lblHist_per_hour_head2.Name = "lblHist_per_hour_head2"
        Me.lblHist_per_hour_head2.Size = New System.Drawing.Size(74, 19)
        Me.lblHist_per_hour_head2.TabIndex = 3
        Me.lblHist_per_hour_head2.Text = "Cycles"
        Me.lblHist_per_hour_head2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_hour_head1
        '
        Me.lblHist_per_hour_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_head1.Location = New System.Drawing.Point(4, 1)
        Me.lblHist_per_hour_head1.Name = "lblHist_per_hour_head1"
        Me.lblHist_per_hour_head1.Size = New System.Drawing.Size(105, 19)
        Me.lblHist_per_hour_head1.TabIndex = 2
        Me.lblHist_per_hour_head1.Text = "Hour"
        '
        'gpbHistory_per_hour_head
        '
        Me.gpbHistory_per_hour_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHistory_per_hour_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbHistory_per_hour_head.Controls.Add(Me.picHistory_per_hour)
        Me.gpbHistory_per_hour_head.Controls.Add(Me.lblHist_per_hour)
        Me.gpbHistory_per_hour_head.Location = New System.Drawing.Point(1, 6)
        Me.gpbHistory_per_hour_head.Name = "gpbHistory_per_hour_head"
        Me.gpbHistory_per_hour_head.Size = New System.Drawing.Size(994, 35)
        Me.gpbHistory_per_hour_head.TabIndex = 73
        Me.gpbHistory_per_hour_head.TabStop = False
        '
        'picHistory_per_hour
        '
        Me.picHistory_per_hour.Image = CType(resources.GetObject("picHistory_per_hour.Image"), System.Drawing.Image)
        Me.picHistory_per_hour.Location = New System.Drawing.Point(8, 8)
        Me.picHistory_per_hour.Name = "picHistory_per_hour"
        Me.picHistory_per_hour.Size = New System.Drawing.Size(24, 24)
        Me.picHistory_per_hour.TabIndex = 1
        Me.picHistory_per_hour.TabStop = False
        '
        'lblHist_per_hour
        '
        Me.lblHist_per_hour.AutoSize = True
        Me.lblHist_per_hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour.Location = New System.Drawing.Point(34, 10)
        Me.lblHist_per_hour.Name = "lblHist_per_hour"
        Me.lblHist_per_hour.Size = New System.Drawing.Size(137, 20)
        Me.lblHist_per_hour.TabIndex = 0
        Me.lblHist_per_hour.Text = "History per hour"
        '
        'tabpTransactions
        '
        Me.tabpTransactions.Controls.Add(Me.btnTransactions_scroll_last)
        Me.tabpTransactions.Controls.Add(Me.btnTransactions_scroll_first)
        Me.tabpTransactions.Controls.Add(Me.btnTransactions_scroll_down)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions20)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions19)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions18)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions17)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions16)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions15)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions14)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions13)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions12)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions11)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions10)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions9)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions8)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions7)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions6)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions5)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions4)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions3)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions2)
        Me.tabpTransactions.Controls.Add(Me.pnlTransactions1)
        Me.tabpTransactions.Controls.Add(Me.Panel3)
        Me.tabpTransactions.Controls.Add(Me.gpbTransaction)
        Me.tabpTransactions.Controls.Add(Me.btnTransactions_scroll_up)
        Me.tabpTransactions.Location = New System.Drawing.Point(4, 22)
        Me.tabpTransactions.Name = "tabpTransactions"
        Me.tabpTransactions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTransactions.Size = New System.Drawing.Size(1000, 656)
        Me.tabpTransactions.TabIndex = 7
        Me.tabpTransactions.Text = "Transactions"
        Me.tabpTransactions.UseVisualStyleBackColor = True
        '
        'btnTransactions_scroll_last
        '
        Me.btnTransactions_scroll_last.Image = CType(resources.GetObject("btnTransactions_scroll_last.Image"), System.Drawing.Image)
        Me.btnTransactions_scroll_last.Location = New System.Drawing.Point(971, 612)
        Me.btnTransactions_scroll_last.Name = "btnTransactions_scroll_last"
        Me.btnTransactions_scroll_last.Size = New System.Drawing.Size(30, 33)
        Me.btnTransactions_scroll_last.TabIndex = 121
        Me.btnTransactions_scroll_last.UseVisualStyleBackColor = True
        '
        'btnTransactions_scroll_first
        '
        Me.btnTransactions_scroll_first.Image = CType(resources.GetObject("btnTransactions_scroll_first.Image"), System.Drawing.Image)
        Me.btnTransactions_scroll_first.Location = New System.Drawing.Point(971, 41)
        Me.btnTransactions_scroll_first.Name = "btnTransactions_scroll_first"
        Me.btnTransactions_scroll_first.Size = New System.Drawing.Size(30, 33)
        Me.btnTransactions_scroll_first.TabIndex = 120
        Me.btnTransactions_scroll_first.UseVisualStyleBackColor = True
        '
        'btnTransactions_scroll_down
        '
        Me.btnTransactions_scroll_down.Image = CType(resources.GetObject("btnTransactions_scroll_down.Image"), System.Drawing.Image)
        Me.btnTransactions_scroll_down.Location = New System.Drawing.Point(971, 576)
        Me.btnTransactions_scroll_down.Name = "btnTransactions_scroll_down"
        Me.btnTransactions_scroll_down.Size = New System.Drawing.Size(30, 33)
        Me.btnTransactions_scroll_down.TabIndex = 119
        Me.btnTransactions_scroll_down.UseVisualStyleBackColor = True
        '
        'pnlTransactions20
        '
        Me.pnlTransactions20.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions20.Controls.Add(Me.picTransactions_flag20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_time20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_rtime20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io9_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io8_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io7_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io6_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io5_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io4_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io3_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io2_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io1_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_io0_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_c1_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_stop20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_ort20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_sr20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_sq20)
        Me.pnlTransactions20.Controls.Add(Me.picTransactions_ss20)
        Me.pnlTransactions20.Controls.Add(Me.picTransactions_sr20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_pt20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_c2_20)
        Me.pnlTransactions20.Controls.Add(Me.lblTransactions_stime20)
        Me.pnlTransactions20.Location = New System.Drawing.Point(166, 622)
        Me.pnlTransactions20.Name = "pnlTransactions20"
        Me.pnlTransactions20.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions20.TabIndex = 118
        '
        'picTransactions_flag20
        '
        Me.picTransactions_flag20.Image = CType(resources.GetObject("picTransactions_flag20.Image"), System.Drawing.Image)
        Me.picTransactions_flag20.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag20.Name = "picTransactions_flag20"
        Me.picTransactions_flag20.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag20.TabIndex = 35
        Me.picTransactions_flag20.TabStop = False
        '
        'lblTransactions_time20
        '
        Me.lblTransactions_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time20.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time20.Name = "lblTransactions_time20"
        Me.lblTransactions_time20.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time20.TabIndex = 2
        Me.lblTransactions_time20.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime20
        '
        Me.lblTransactions_rtime20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime20.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime20.Name = "lblTransactions_rtime20"
        Me.lblTransactions_rtime20.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime20.TabIndex = 5
        Me.lblTransactions_rtime20.Text = "20000"
        Me.lblTransactions_rtime20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_20
        '
        Me.lblTransactions_io9_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_20.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_20.Name = "lblTransactions_io9_20"
        Me.lblTransactions_io9_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_20.TabIndex = 31
        Me.lblTransactions_io9_20.Text = "40000"
        '
        'lblTransactions_io8_20
        '
        Me.lblTransactions_io8_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_20.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_20.Name = "lblTransactions_io8_20"
        Me.lblTransactions_io8_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_20.TabIndex = 30
        Me.lblTransactions_io8_20.Text = "40000"
        '
        'lblTransactions_io7_20
        '
        Me.lblTransactions_io7_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_20.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_20.Name = "lblTransactions_io7_20"
        Me.lblTransactions_io7_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_20.TabIndex = 29
        Me.lblTransactions_io7_20.Text = "40000"
        '
        'lblTransactions_io6_20
        '
        Me.lblTransactions_io6_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_20.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_20.Name = "lblTransactions_io6_20"
        Me.lblTransactions_io6_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_20.TabIndex = 28
        Me.lblTransactions_io6_20.Text = "40000"
        '
        'lblTransactions_io5_20
        '
        Me.lblTransactions_io5_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_20.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_20.Name = "lblTransactions_io5_20"
        Me.lblTransactions_io5_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_20.TabIndex = 27
        Me.lblTransactions_io5_20.Text = "40000"
        '
        'lblTransactions_io4_20
        '
        Me.lblTransactions_io4_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_20.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_20.Name = "lblTransactions_io4_20"
        Me.lblTransactions_io4_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_20.TabIndex = 26
        Me.lblTransactions_io4_20.Text = "40000"
        '
        'lblTransactions_io3_20
        '
        Me.lblTransactions_io3_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_20.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_20.Name = "lblTransactions_io3_20"
        Me.lblTransactions_io3_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_20.TabIndex = 25
        Me.lblTransactions_io3_20.Text = "40000"
        '
        'lblTransactions_io2_20
        '
        Me.lblTransactions_io2_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_20.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_20.Name = "lblTransactions_io2_20"
        Me.lblTransactions_io2_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_20.TabIndex = 24
        Me.lblTransactions_io2_20.Text = "40000"
        '
        'lblTransactions_io1_20
        '
        Me.lblTransactions_io1_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_20.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_20.Name = "lblTransactions_io1_20"
        Me.lblTransactions_io1_20.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_20.TabIndex = 23
        Me.lblTransactions_io1_20.Text = "40000"
        '
        'lblTransactions_io0_20
        '
        Me.lblTransactions_io0_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_20.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_20.Name = "lblTransactions_io0_20"
        Me.lblTransactions_io0_20.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_20.TabIndex = 22
        Me.lblTransactions_io0_20.Text = "40000"
        '
        'lblTransactions_c1_20
        '
        Me.lblTransactions_c1_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_20.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_20.Name = "lblTransactions_c1_20"
        Me.lblTransactions_c1_20.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_20.TabIndex = 21
        Me.lblTransactions_c1_20.Text = "101"
        '
        'lblTransactions_stop20
        '
        Me.lblTransactions_stop20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop20.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop20.Name = "lblTransactions_stop20"
        Me.lblTransactions_stop20.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop20.TabIndex = 20
        Me.lblTransactions_stop20.Text = "1000"
        Me.lblTransactions_stop20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort20
        '
        Me.lblTransactions_ort20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort20.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort20.Name = "lblTransactions_ort20"
        Me.lblTransactions_ort20.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort20.TabIndex = 15
        Me.lblTransactions_ort20.Text = "1000"
        Me.lblTransactions_ort20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr20
        '
        Me.lblTransactions_sr20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr20.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr20.Name = "lblTransactions_sr20"
        Me.lblTransactions_sr20.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr20.TabIndex = 19
        Me.lblTransactions_sr20.Text = "100000"
        Me.lblTransactions_sr20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq20
        '
        Me.lblTransactions_sq20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq20.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq20.Name = "lblTransactions_sq20"
        Me.lblTransactions_sq20.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq20.TabIndex = 18
        Me.lblTransactions_sq20.Text = "1"
        '
        'picTransactions_ss20
        '
        Me.picTransactions_ss20.Image = CType(resources.GetObject("picTransactions_ss20.Image"), System.Drawing.Image)
        Me.picTransactions_ss20.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss20.Name = "picTransactions_ss20"
        Me.picTransactions_ss20.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss20.TabIndex = 17
        Me.picTransactions_ss20.TabStop = False
        '
        'picTransactions_sr20
        '
        Me.picTransactions_sr20.Image = CType(resources.GetObject("picTransactions_sr20.Image"), System.Drawing.Image)
        Me.picTransactions_sr20.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr20.Name = "picTransactions_sr20"
        Me.picTransactions_sr20.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr20.TabIndex = 16
        Me.picTransactions_sr20.TabStop = False
        '
        'lblTransactions_pt20
        '
        Me.lblTransactions_pt20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt20.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt20.Name = "lblTransactions_pt20"
        Me.lblTransactions_pt20.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt20.TabIndex = 13
        Me.lblTransactions_pt20.Text = "C"
        '
        'lblTransactions_c2_20
        '
        Me.lblTransactions_c2_20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_20.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_20.Name = "lblTransactions_c2_20"
        Me.lblTransactions_c2_20.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_20.TabIndex = 12
        Me.lblTransactions_c2_20.Text = "101"
        '
        'lblTransactions_stime20
        '
        Me.lblTransactions_stime20.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime20.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime20.Name = "lblTransactions_stime20"
        Me.lblTransactions_stime20.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime20.TabIndex = 11
        Me.lblTransactions_stime20.Text = "500000"
        Me.lblTransactions_stime20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions19
        '
        Me.pnlTransactions19.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions19.Controls.Add(Me.picTransactions_flag19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_time19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_rtime19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io9_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io8_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io7_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io6_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io5_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io4_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io3_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io2_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io1_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_io0_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_c1_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_stop19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_ort19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_sr19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_sq19)
        Me.pnlTransactions19.Controls.Add(Me.picTransactions_ss19)
        Me.pnlTransactions19.Controls.Add(Me.picTransactions_sr19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_pt19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_c2_19)
        Me.pnlTransactions19.Controls.Add(Me.lblTransactions_stime19)
        Me.pnlTransactions19.Location = New System.Drawing.Point(166, 593)
        Me.pnlTransactions19.Name = "pnlTransactions19"
        Me.pnlTransactions19.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions19.TabIndex = 117
        '
        'picTransactions_flag19
        '
        Me.picTransactions_flag19.Image = CType(resources.GetObject("picTransactions_flag19.Image"), System.Drawing.Image)
        Me.picTransactions_flag19.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag19.Name = "picTransactions_flag19"
        Me.picTransactions_flag19.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag19.TabIndex = 35
        Me.picTransactions_flag19.TabStop = False
        '
        'lblTransactions_time19
        '
        Me.lblTransactions_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time19.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time19.Name = "lblTransactions_time19"
        Me.lblTransactions_time19.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time19.TabIndex = 2
        Me.lblTransactions_time19.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime19
        '
        Me.lblTransactions_rtime19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime19.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime19.Name = "lblTransactions_rtime19"
        Me.lblTransactions_rtime19.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime19.TabIndex = 5
        Me.lblTransactions_rtime19.Text = "20000"
        Me.lblTransactions_rtime19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_19
        '
        Me.lblTransactions_io9_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_19.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_19.Name = "lblTransactions_io9_19"
        Me.lblTransactions_io9_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_19.TabIndex = 31
        Me.lblTransactions_io9_19.Text = "40000"
        '
        'lblTransactions_io8_19
        '
        Me.lblTransactions_io8_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_19.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_19.Name = "lblTransactions_io8_19"
        Me.lblTransactions_io8_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_19.TabIndex = 30
        Me.lblTransactions_io8_19.Text = "40000"
        '
        'lblTransactions_io7_19
        '
        Me.lblTransactions_io7_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_19.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_19.Name = "lblTransactions_io7_19"
        Me.lblTransactions_io7_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_19.TabIndex = 29
        Me.lblTransactions_io7_19.Text = "40000"
        '
        'lblTransactions_io6_19
        '
        Me.lblTransactions_io6_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_19.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_19.Name = "lblTransactions_io6_19"
        Me.lblTransactions_io6_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_19.TabIndex = 28
        Me.lblTransactions_io6_19.Text = "40000"
        '
        'lblTransactions_io5_19
        '
        Me.lblTransactions_io5_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_19.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_19.Name = "lblTransactions_io5_19"
        Me.lblTransactions_io5_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_19.TabIndex = 27
        Me.lblTransactions_io5_19.Text = "40000"
        '
        'lblTransactions_io4_19
        '
        Me.lblTransactions_io4_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_19.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_19.Name = "lblTransactions_io4_19"
        Me.lblTransactions_io4_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_19.TabIndex = 26
        Me.lblTransactions_io4_19.Text = "40000"
        '
        'lblTransactions_io3_19
        '
        Me.lblTransactions_io3_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_19.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_19.Name = "lblTransactions_io3_19"
        Me.lblTransactions_io3_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_19.TabIndex = 25
        Me.lblTransactions_io3_19.Text = "40000"
        '
        'lblTransactions_io2_19
        '
        Me.lblTransactions_io2_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_19.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_19.Name = "lblTransactions_io2_19"
        Me.lblTransactions_io2_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_19.TabIndex = 24
        Me.lblTransactions_io2_19.Text = "40000"
        '
        'lblTransactions_io1_19
        '
        Me.lblTransactions_io1_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_19.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_19.Name = "lblTransactions_io1_19"
        Me.lblTransactions_io1_19.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_19.TabIndex = 23
        Me.lblTransactions_io1_19.Text = "40000"
        '
        'lblTransactions_io0_19
        '
        Me.lblTransactions_io0_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_19.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_19.Name = "lblTransactions_io0_19"
        Me.lblTransactions_io0_19.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_19.TabIndex = 22
        Me.lblTransactions_io0_19.Text = "40000"
        '
        'lblTransactions_c1_19
        '
        Me.lblTransactions_c1_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_19.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_19.Name = "lblTransactions_c1_19"
        Me.lblTransactions_c1_19.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_19.TabIndex = 21
        Me.lblTransactions_c1_19.Text = "101"
        '
        'lblTransactions_stop19
        '
        Me.lblTransactions_stop19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop19.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop19.Name = "lblTransactions_stop19"
        Me.lblTransactions_stop19.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop19.TabIndex = 20
        Me.lblTransactions_stop19.Text = "1000"
        Me.lblTransactions_stop19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort19
        '
        Me.lblTransactions_ort19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort19.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort19.Name = "lblTransactions_ort19"
        Me.lblTransactions_ort19.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort19.TabIndex = 15
        Me.lblTransactions_ort19.Text = "1000"
        Me.lblTransactions_ort19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr19
        '
        Me.lblTransactions_sr19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr19.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr19.Name = "lblTransactions_sr19"
        Me.lblTransactions_sr19.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr19.TabIndex = 19
        Me.lblTransactions_sr19.Text = "100000"
        Me.lblTransactions_sr19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq19
        '
        Me.lblTransactions_sq19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq19.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq19.Name = "lblTransactions_sq19"
        Me.lblTransactions_sq19.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq19.TabIndex = 18
        Me.lblTransactions_sq19.Text = "1"
        '
        'picTransactions_ss19
        '
        Me.picTransactions_ss19.Image = CType(resources.GetObject("picTransactions_ss19.Image"), System.Drawing.Image)
        Me.picTransactions_ss19.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss19.Name = "picTransactions_ss19"
        Me.picTransactions_ss19.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss19.TabIndex = 17
        Me.picTransactions_ss19.TabStop = False
        '
        'picTransactions_sr19
        '
        Me.picTransactions_sr19.Image = CType(resources.GetObject("picTransactions_sr19.Image"), System.Drawing.Image)
        Me.picTransactions_sr19.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr19.Name = "picTransactions_sr19"
        Me.picTransactions_sr19.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr19.TabIndex = 16
        Me.picTransactions_sr19.TabStop = False
        '
        'lblTransactions_pt19
        '
        Me.lblTransactions_pt19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt19.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt19.Name = "lblTransactions_pt19"
        Me.lblTransactions_pt19.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt19.TabIndex = 13
        Me.lblTransactions_pt19.Text = "C"
        '
        'lblTransactions_c2_19
        '
        Me.lblTransactions_c2_19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_19.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_19.Name = "lblTransactions_c2_19"
        Me.lblTransactions_c2_19.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_19.TabIndex = 12
        Me.lblTransactions_c2_19.Text = "101"
        '
        'lblTransactions_stime19
        '
        Me.lblTransactions_stime19.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime19.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime19.Name = "lblTransactions_stime19"
        Me.lblTransactions_stime19.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime19.TabIndex = 11
        Me.lblTransactions_stime19.Text = "500000"
        Me.lblTransactions_stime19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions18
        '
        Me.pnlTransactions18.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions18.Controls.Add(Me.picTransactions_flag18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_time18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_rtime18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io9_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io8_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io7_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io6_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io5_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io4_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io3_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io2_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io1_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_io0_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_c1_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_stop18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_ort18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_sr18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_sq18)
        Me.pnlTransactions18.Controls.Add(Me.picTransactions_ss18)
        Me.pnlTransactions18.Controls.Add(Me.picTransactions_sr18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_pt18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_c2_18)
        Me.pnlTransactions18.Controls.Add(Me.lblTransactions_stime18)
        Me.pnlTransactions18.Location = New System.Drawing.Point(166, 564)
        Me.pnlTransactions18.Name = "pnlTransactions18"
        Me.pnlTransactions18.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions18.TabIndex = 116
        '
        'picTransactions_flag18
        '
        Me.picTransactions_flag18.Image = CType(resources.GetObject("picTransactions_flag18.Image"), System.Drawing.Image)
        Me.picTransactions_flag18.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag18.Name = "picTransactions_flag18"
        Me.picTransactions_flag18.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag18.TabIndex = 34
        Me.picTransactions_flag18.TabStop = False
        '
        'lblTransactions_time18
        '
        Me.lblTransactions_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time18.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time18.Name = "lblTransactions_time18"
        Me.lblTransactions_time18.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time18.TabIndex = 2
        Me.lblTransactions_time18.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime18
        '
        Me.lblTransactions_rtime18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime18.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime18.Name = "lblTransactions_rtime18"
        Me.lblTransactions_rtime18.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime18.TabIndex = 5
        Me.lblTransactions_rtime18.Text = "20000"
        Me.lblTransactions_rtime18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_18
        '
        Me.lblTransactions_io9_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_18.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_18.Name = "lblTransactions_io9_18"
        Me.lblTransactions_io9_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_18.TabIndex = 31
        Me.lblTransactions_io9_18.Text = "40000"
        '
        'lblTransactions_io8_18
        '
        Me.lblTransactions_io8_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_18.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_18.Name = "lblTransactions_io8_18"
        Me.lblTransactions_io8_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_18.TabIndex = 30
        Me.lblTransactions_io8_18.Text = "40000"
        '
        'lblTransactions_io7_18
        '
        Me.lblTransactions_io7_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_18.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_18.Name = "lblTransactions_io7_18"
        Me.lblTransactions_io7_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_18.TabIndex = 29
        Me.lblTransactions_io7_18.Text = "40000"
        '
        'lblTransactions_io6_18
        '
        Me.lblTransactions_io6_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_18.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_18.Name = "lblTransactions_io6_18"
        Me.lblTransactions_io6_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_18.TabIndex = 28
        Me.lblTransactions_io6_18.Text = "40000"
        '
        'lblTransactions_io5_18
        '
        Me.lblTransactions_io5_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_18.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_18.Name = "lblTransactions_io5_18"
        Me.lblTransactions_io5_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_18.TabIndex = 27
        Me.lblTransactions_io5_18.Text = "40000"
        '
        'lblTransactions_io4_18
        '
        Me.lblTransactions_io4_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_18.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_18.Name = "lblTransactions_io4_18"
        Me.lblTransactions_io4_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_18.TabIndex = 26
        Me.lblTransactions_io4_18.Text = "40000"
        '
        'lblTransactions_io3_18
        '
        Me.lblTransactions_io3_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_18.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_18.Name = "lblTransactions_io3_18"
        Me.lblTransactions_io3_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_18.TabIndex = 25
        Me.lblTransactions_io3_18.Text = "40000"
        '
        'lblTransactions_io2_18
        '
        Me.lblTransactions_io2_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_18.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_18.Name = "lblTransactions_io2_18"
        Me.lblTransactions_io2_18.Size = New System.Drawing.Size(42, 15)
        Me.lblTransactions_io2_18.TabIndex = 24
        Me.lblTransactions_io2_18.Text = "40000"
        '
        'lblTransactions_io1_18
        '
        Me.lblTransactions_io1_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_18.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_18.Name = "lblTransactions_io1_18"
        Me.lblTransactions_io1_18.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_18.TabIndex = 23
        Me.lblTransactions_io1_18.Text = "40000"
        '
        'lblTransactions_io0_18
        '
        Me.lblTransactions_io0_18.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_18.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_18.Name = "lblTransactions_io0_18"
        Me.lblTransactions_io0_18.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_18.TabIndex = 22
        Me.lblTransactions_io0_18.Text = "40000"
    End Sub
End Class
