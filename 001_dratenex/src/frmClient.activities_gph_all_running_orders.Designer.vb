Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblActivities_remain_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time5.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time5.Name = "lblActivities_remain_time5"
        Me.lblActivities_remain_time5.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time5.TabIndex = 13
        Me.lblActivities_remain_time5.Text = "100"
        Me.lblActivities_remain_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty5
        '
        Me.lblActivities_remain_qty5.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty5.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty5.Name = "lblActivities_remain_qty5"
        Me.lblActivities_remain_qty5.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty5.TabIndex = 12
        Me.lblActivities_remain_qty5.Text = "50000"
        Me.lblActivities_remain_qty5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty5
        '
        Me.lblActivities_plan_qty5.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty5.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty5.Name = "lblActivities_plan_qty5"
        Me.lblActivities_plan_qty5.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty5.TabIndex = 11
        Me.lblActivities_plan_qty5.Text = "50000"
        Me.lblActivities_plan_qty5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status5
        '
        Me.picActivities_status5.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status5.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status5.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status5.Name = "picActivities_status5"
        Me.picActivities_status5.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status5.TabIndex = 10
        '
        'lblActivities_order_ready5
        '
        Me.lblActivities_order_ready5.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready5.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready5.Name = "lblActivities_order_ready5"
        Me.lblActivities_order_ready5.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready5.TabIndex = 8
        Me.lblActivities_order_ready5.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine5
        '
        Me.lblActivities_machine5.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine5.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine5.Name = "lblActivities_machine5"
        Me.lblActivities_machine5.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine5.TabIndex = 2
        Me.lblActivities_machine5.Text = "Maskin 507"
        '
        'pnlActivities6
        '
        Me.pnlActivities6.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities6.Controls.Add(Me.lblActivities_part_order6)
        Me.pnlActivities6.Controls.Add(Me.lblActivities_remain_time6)
        Me.pnlActivities6.Controls.Add(Me.lblActivities_remain_qty6)
        Me.pnlActivities6.Controls.Add(Me.lblActivities_plan_qty6)
        Me.pnlActivities6.Controls.Add(Me.picActivities_status6)
        Me.pnlActivities6.Controls.Add(Me.lblActivities_order_ready6)
        Me.pnlActivities6.Controls.Add(Me.lblActivities_machine6)
        Me.pnlActivities6.Location = New System.Drawing.Point(166, 217)
        Me.pnlActivities6.Name = "pnlActivities6"
        Me.pnlActivities6.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities6.TabIndex = 76
        '
        'lblActivities_part_order6
        '
        Me.lblActivities_part_order6.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order6.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order6.Name = "lblActivities_part_order6"
        Me.lblActivities_part_order6.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order6.TabIndex = 14
        Me.lblActivities_part_order6.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time6
        '
        Me.lblActivities_remain_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time6.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time6.Name = "lblActivities_remain_time6"
        Me.lblActivities_remain_time6.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time6.TabIndex = 13
        Me.lblActivities_remain_time6.Text = "100"
        Me.lblActivities_remain_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty6
        '
        Me.lblActivities_remain_qty6.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty6.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty6.Name = "lblActivities_remain_qty6"
        Me.lblActivities_remain_qty6.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty6.TabIndex = 12
        Me.lblActivities_remain_qty6.Text = "50000"
        Me.lblActivities_remain_qty6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty6
        '
        Me.lblActivities_plan_qty6.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty6.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty6.Name = "lblActivities_plan_qty6"
        Me.lblActivities_plan_qty6.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty6.TabIndex = 11
        Me.lblActivities_plan_qty6.Text = "50000"
        Me.lblActivities_plan_qty6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status6
        '
        Me.picActivities_status6.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status6.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status6.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status6.Name = "picActivities_status6"
        Me.picActivities_status6.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status6.TabIndex = 10
        '
        'lblActivities_order_ready6
        '
        Me.lblActivities_order_ready6.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready6.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready6.Name = "lblActivities_order_ready6"
        Me.lblActivities_order_ready6.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready6.TabIndex = 8
        Me.lblActivities_order_ready6.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine6
        '
        Me.lblActivities_machine6.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine6.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine6.Name = "lblActivities_machine6"
        Me.lblActivities_machine6.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine6.TabIndex = 2
        Me.lblActivities_machine6.Text = "Maskin 507"
        '
        'pnlActivities7
        '
        Me.pnlActivities7.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities7.Controls.Add(Me.lblActivities_part_order7)
        Me.pnlActivities7.Controls.Add(Me.lblActivities_remain_time7)
        Me.pnlActivities7.Controls.Add(Me.lblActivities_remain_qty7)
        Me.pnlActivities7.Controls.Add(Me.lblActivities_plan_qty7)
        Me.pnlActivities7.Controls.Add(Me.picActivities_status7)
        Me.pnlActivities7.Controls.Add(Me.lblActivities_order_ready7)
        Me.pnlActivities7.Controls.Add(Me.lblActivities_machine7)
        Me.pnlActivities7.Location = New System.Drawing.Point(166, 246)
        Me.pnlActivities7.Name = "pnlActivities7"
        Me.pnlActivities7.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities7.TabIndex = 75
        '
        'lblActivities_part_order7
        '
        Me.lblActivities_part_order7.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order7.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order7.Name = "lblActivities_part_order7"
        Me.lblActivities_part_order7.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order7.TabIndex = 14
        Me.lblActivities_part_order7.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time7
        '
        Me.lblActivities_remain_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time7.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time7.Name = "lblActivities_remain_time7"
        Me.lblActivities_remain_time7.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time7.TabIndex = 13
        Me.lblActivities_remain_time7.Text = "100"
        Me.lblActivities_remain_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty7
        '
        Me.lblActivities_remain_qty7.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty7.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty7.Name = "lblActivities_remain_qty7"
        Me.lblActivities_remain_qty7.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty7.TabIndex = 12
        Me.lblActivities_remain_qty7.Text = "50000"
        Me.lblActivities_remain_qty7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty7
        '
        Me.lblActivities_plan_qty7.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty7.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty7.Name = "lblActivities_plan_qty7"
        Me.lblActivities_plan_qty7.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty7.TabIndex = 11
        Me.lblActivities_plan_qty7.Text = "50000"
        Me.lblActivities_plan_qty7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status7
        '
        Me.picActivities_status7.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status7.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status7.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status7.Name = "picActivities_status7"
        Me.picActivities_status7.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status7.TabIndex = 10
        '
        'lblActivities_order_ready7
        '
        Me.lblActivities_order_ready7.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready7.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready7.Name = "lblActivities_order_ready7"
        Me.lblActivities_order_ready7.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready7.TabIndex = 8
        Me.lblActivities_order_ready7.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine7
        '
        Me.lblActivities_machine7.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine7.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine7.Name = "lblActivities_machine7"
        Me.lblActivities_machine7.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine7.TabIndex = 2
        Me.lblActivities_machine7.Text = "Maskin 507"
        '
        'pnlActivities1
        '
        Me.pnlActivities1.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities1.Controls.Add(Me.lblActivities_part_order1)
        Me.pnlActivities1.Controls.Add(Me.lblActivities_remain_time1)
        Me.pnlActivities1.Controls.Add(Me.lblActivities_remain_qty1)
        Me.pnlActivities1.Controls.Add(Me.lblActivities_plan_qty1)
        Me.pnlActivities1.Controls.Add(Me.picActivities_status1)
        Me.pnlActivities1.Controls.Add(Me.lblActivities_order_ready1)
        Me.pnlActivities1.Controls.Add(Me.lblActivities_machine1)
        Me.pnlActivities1.Location = New System.Drawing.Point(166, 72)
        Me.pnlActivities1.Name = "pnlActivities1"
        Me.pnlActivities1.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities1.TabIndex = 74
        '
        'lblActivities_part_order1
        '
        Me.lblActivities_part_order1.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order1.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order1.Name = "lblActivities_part_order1"
        Me.lblActivities_part_order1.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order1.TabIndex = 14
        Me.lblActivities_part_order1.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time1
        '
        Me.lblActivities_remain_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time1.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time1.Name = "lblActivities_remain_time1"
        Me.lblActivities_remain_time1.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time1.TabIndex = 13
        Me.lblActivities_remain_time1.Text = "100"
        Me.lblActivities_remain_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty1
        '
        Me.lblActivities_remain_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty1.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty1.Name = "lblActivities_remain_qty1"
        Me.lblActivities_remain_qty1.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty1.TabIndex = 12
        Me.lblActivities_remain_qty1.Text = "50000"
        Me.lblActivities_remain_qty1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty1
        '
        Me.lblActivities_plan_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty1.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty1.Name = "lblActivities_plan_qty1"
        Me.lblActivities_plan_qty1.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty1.TabIndex = 11
        Me.lblActivities_plan_qty1.Text = "50000"
        Me.lblActivities_plan_qty1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status1
        '
        Me.picActivities_status1.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status1.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status1.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status1.Name = "picActivities_status1"
        Me.picActivities_status1.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status1.TabIndex = 10
        '
        'lblActivities_order_ready1
        '
        Me.lblActivities_order_ready1.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready1.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready1.Name = "lblActivities_order_ready1"
        Me.lblActivities_order_ready1.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready1.TabIndex = 8
        Me.lblActivities_order_ready1.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine1
        '
        Me.lblActivities_machine1.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine1.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine1.Name = "lblActivities_machine1"
        Me.lblActivities_machine1.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine1.TabIndex = 2
        Me.lblActivities_machine1.Text = "Maskin 507"
        '
        'pnlActivities_head
        '
        Me.pnlActivities_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head6)
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head4)
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head5)
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head7)
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head3)
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head2)
        Me.pnlActivities_head.Controls.Add(Me.lblActivities_head1)
        Me.pnlActivities_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlActivities_head.Location = New System.Drawing.Point(166, 41)
        Me.pnlActivities_head.Name = "pnlActivities_head"
        Me.pnlActivities_head.Size = New System.Drawing.Size(800, 25)
        Me.pnlActivities_head.TabIndex = 73
        '
        'lblActivities_head6
        '
        Me.lblActivities_head6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head6.Location = New System.Drawing.Point(573, 1)
        Me.lblActivities_head6.Name = "lblActivities_head6"
        Me.lblActivities_head6.Size = New System.Drawing.Size(170, 19)
        Me.lblActivities_head6.TabIndex = 9
        Me.lblActivities_head6.Text = "Order / Part"
        '
        'lblActivities_head4
        '
        Me.lblActivities_head4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head4.Location = New System.Drawing.Point(337, 1)
        Me.lblActivities_head4.Name = "lblActivities_head4"
        Me.lblActivities_head4.Size = New System.Drawing.Size(122, 19)
        Me.lblActivities_head4.TabIndex = 8
        Me.lblActivities_head4.Text = "Remain qty"
        '
        'lblActivities_head5
        '
        Me.lblActivities_head5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head5.Location = New System.Drawing.Point(456, 1)
        Me.lblActivities_head5.Name = "lblActivities_head5"
        Me.lblActivities_head5.Size = New System.Drawing.Size(122, 19)
        Me.lblActivities_head5.TabIndex = 6
        Me.lblActivities_head5.Text = "Remain time"
        '
        'lblActivities_head7
        '
        Me.lblActivities_head7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head7.Location = New System.Drawing.Point(739, 1)
        Me.lblActivities_head7.Name = "lblActivities_head7"
        Me.lblActivities_head7.Size = New System.Drawing.Size(60, 19)
        Me.lblActivities_head7.TabIndex = 5
        Me.lblActivities_head7.Text = "Status"
        '
        'lblActivities_head3
        '
        Me.lblActivities_head3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head3.Location = New System.Drawing.Point(219, 1)
        Me.lblActivities_head3.Name = "lblActivities_head3"
        Me.lblActivities_head3.Size = New System.Drawing.Size(112, 19)
        Me.lblActivities_head3.TabIndex = 4
        Me.lblActivities_head3.Text = "Planned qty"
        '
        'lblActivities_head2
        '
        Me.lblActivities_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head2.Location = New System.Drawing.Point(125, 1)
        Me.lblActivities_head2.Name = "lblActivities_head2"
        Me.lblActivities_head2.Size = New System.Drawing.Size(85, 19)
        Me.lblActivities_head2.TabIndex = 3
        Me.lblActivities_head2.Text = "Machine"
        '
        'lblActivities_head1
        '
        Me.lblActivities_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_head1.Location = New System.Drawing.Point(4, 1)
        Me.lblActivities_head1.Name = "lblActivities_head1"
        Me.lblActivities_head1.Size = New System.Drawing.Size(122, 19)
        Me.lblActivities_head1.TabIndex = 2
        Me.lblActivities_head1.Text = "Order ready"
        '
        'gpbActivities
        '
        Me.gpbActivities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbActivities.BackColor = System.Drawing.Color.Transparent
        Me.gpbActivities.Controls.Add(Me.btnActivities_show)
        Me.gpbActivities.Controls.Add(Me.cmbActivities_department)
        Me.gpbActivities.Controls.Add(Me.lblActivities_department)
        Me.gpbActivities.Controls.Add(Me.picActivities)
        Me.gpbActivities.Controls.Add(Me.lblActivities)
        Me.gpbActivities.Location = New System.Drawing.Point(1, 1)
        Me.gpbActivities.Name = "gpbActivities"
        Me.gpbActivities.Size = New System.Drawing.Size(1002, 35)
        Me.gpbActivities.TabIndex = 72
        Me.gpbActivities.TabStop = False
        '
        'btnActivities_show
        '
        Me.btnActivities_show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActivities_show.Location = New System.Drawing.Point(921, 9)
        Me.btnActivities_show.Name = "btnActivities_show"
        Me.btnActivities_show.Size = New System.Drawing.Size(75, 20)
        Me.btnActivities_show.TabIndex = 30
        Me.btnActivities_show.Text = "Show"
        Me.btnActivities_show.UseVisualStyleBackColor = True
        '
        'cmbActivities_department
        '
        Me.cmbActivities_department.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbActivities_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbActivities_department.FormattingEnabled = True
        Me.cmbActivities_department.Location = New System.Drawing.Point(734, 9)
        Me.cmbActivities_department.Name = "cmbActivities_department"
        Me.cmbActivities_department.Size = New System.Drawing.Size(156, 21)
        Me.cmbActivities_department.TabIndex = 29
        '
        'lblActivities_department
        '
        Me.lblActivities_department.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblActivities_department.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_department.Location = New System.Drawing.Point(597, 9)
        Me.lblActivities_department.Name = "lblActivities_department"
        Me.lblActivities_department.Size = New System.Drawing.Size(117, 20)
        Me.lblActivities_department.TabIndex = 28
        Me.lblActivities_department.Text = "Department"
        '
        'picActivities
        '
        Me.picActivities.Image = CType(resources.GetObject("picActivities.Image"), System.Drawing.Image)
        Me.picActivities.Location = New System.Drawing.Point(8, 8)
        Me.picActivities.Name = "picActivities"
        Me.picActivities.Size = New System.Drawing.Size(24, 25)
        Me.picActivities.TabIndex = 1
        Me.picActivities.TabStop = False
        '
        'lblActivities
        '
        Me.lblActivities.AutoSize = True
        Me.lblActivities.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities.Location = New System.Drawing.Point(34, 10)
        Me.lblActivities.Name = "lblActivities"
        Me.lblActivities.Size = New System.Drawing.Size(81, 20)
        Me.lblActivities.TabIndex = 0
        Me.lblActivities.Text = "Activities"
        '
        'tabpGPHOverview
        '
        Me.tabpGPHOverview.Controls.Add(Me.gpbGPH_overview_totals)
        Me.tabpGPHOverview.Controls.Add(Me.gpbTarget_head)
        Me.tabpGPHOverview.Controls.Add(Me.gpbGPH_overview_week_summary)
        Me.tabpGPHOverview.Controls.Add(Me.gpbGPH_overview_current_shift)
        Me.tabpGPHOverview.Location = New System.Drawing.Point(4, 22)
        Me.tabpGPHOverview.Name = "tabpGPHOverview"
        Me.tabpGPHOverview.Size = New System.Drawing.Size(1000, 656)
        Me.tabpGPHOverview.TabIndex = 23
        Me.tabpGPHOverview.Text = "GPH_overview"
        Me.tabpGPHOverview.UseVisualStyleBackColor = True
        '
        'gpbGPH_overview_totals
        '
        Me.gpbGPH_overview_totals.Controls.Add(Me.gpbGPH_overview_target_total)
        Me.gpbGPH_overview_totals.Controls.Add(Me.gpbGPH_overview_GPH_total)
        Me.gpbGPH_overview_totals.Location = New System.Drawing.Point(166, 554)
        Me.gpbGPH_overview_totals.Name = "gpbGPH_overview_totals"
        Me.gpbGPH_overview_totals.Size = New System.Drawing.Size(826, 89)
        Me.gpbGPH_overview_totals.TabIndex = 4
        Me.gpbGPH_overview_totals.TabStop = False
        Me.gpbGPH_overview_totals.Text = "Totals"
        '
        'gpbGPH_overview_target_total
        '
        Me.gpbGPH_overview_target_total.Controls.Add(Me.lblGPH_overview_target_total)
        Me.gpbGPH_overview_target_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gpbGPH_overview_target_total.Location = New System.Drawing.Point(483, 8)
        Me.gpbGPH_overview_target_total.Name = "gpbGPH_overview_target_total"
        Me.gpbGPH_overview_target_total.Size = New System.Drawing.Size(337, 75)
        Me.gpbGPH_overview_target_total.TabIndex = 1
        Me.gpbGPH_overview_target_total.TabStop = False
        Me.gpbGPH_overview_target_total.Text = "GPH Shift target"
        '
        'lblGPH_overview_target_total
        '
        Me.lblGPH_overview_target_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_target_total.Location = New System.Drawing.Point(6, 18)
        Me.lblGPH_overview_target_total.Name = "lblGPH_overview_target_total"
        Me.lblGPH_overview_target_total.Size = New System.Drawing.Size(325, 54)
        Me.lblGPH_overview_target_total.TabIndex = 2
        Me.lblGPH_overview_target_total.Text = "90"
        Me.lblGPH_overview_target_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbGPH_overview_GPH_total
        '
        Me.gpbGPH_overview_GPH_total.Controls.Add(Me.lblGPH_overview_GPH_total)
        Me.gpbGPH_overview_GPH_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gpbGPH_overview_GPH_total.Location = New System.Drawing.Point(153, 6)
        Me.gpbGPH_overview_GPH_total.Name = "gpbGPH_overview_GPH_total"
        Me.gpbGPH_overview_GPH_total.Size = New System.Drawing.Size(324, 77)
        Me.gpbGPH_overview_GPH_total.TabIndex = 1
        Me.gpbGPH_overview_GPH_total.TabStop = False
        Me.gpbGPH_overview_GPH_total.Text = "GPH"
        '
        'lblGPH_overview_GPH_total
        '
        Me.lblGPH_overview_GPH_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_GPH_total.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_GPH_total.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_GPH_total.Name = "lblGPH_overview_GPH_total"
        Me.lblGPH_overview_GPH_total.Size = New System.Drawing.Size(312, 54)
        Me.lblGPH_overview_GPH_total.TabIndex = 2
        Me.lblGPH_overview_GPH_total.Text = "120"
        Me.lblGPH_overview_GPH_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbTarget_head
        '
        Me.gpbTarget_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbTarget_head.Controls.Add(Me.picTarget)
        Me.gpbTarget_head.Controls.Add(Me.lblOverview_gph_head)
        Me.gpbTarget_head.Location = New System.Drawing.Point(3, 0)
        Me.gpbTarget_head.Name = "gpbTarget_head"
        Me.gpbTarget_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbTarget_head.TabIndex = 72
        Me.gpbTarget_head.TabStop = False
        '
        'picTarget
        '
        Me.picTarget.Image = CType(resources.GetObject("picTarget.Image"), System.Drawing.Image)
        Me.picTarget.Location = New System.Drawing.Point(8, 8)
        Me.picTarget.Name = "picTarget"
        Me.picTarget.Size = New System.Drawing.Size(24, 25)
        Me.picTarget.TabIndex = 1
        Me.picTarget.TabStop = False
        '
        'lblOverview_gph_head
        '
        Me.lblOverview_gph_head.AutoSize = True
        Me.lblOverview_gph_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_gph_head.Location = New System.Drawing.Point(34, 10)
        Me.lblOverview_gph_head.Name = "lblOverview_gph_head"
        Me.lblOverview_gph_head.Size = New System.Drawing.Size(123, 20)
        Me.lblOverview_gph_head.TabIndex = 0
        Me.lblOverview_gph_head.Text = "Overview GPH"
        '
        'gpbGPH_overview_week_summary
        '
        Me.gpbGPH_overview_week_summary.Controls.Add(Me.gpbGPH_overview_shift_target2)
        Me.gpbGPH_overview_week_summary.Controls.Add(Me.gpbGPH_overview_GPH2)
        Me.gpbGPH_overview_week_summary.Controls.Add(Me.gpbGPH_overview_shift_code2)
        Me.gpbGPH_overview_week_summary.Location = New System.Drawing.Point(166, 195)
        Me.gpbGPH_overview_week_summary.Name = "gpbGPH_overview_week_summary"
        Me.gpbGPH_overview_week_summary.Size = New System.Drawing.Size(826, 355)
        Me.gpbGPH_overview_week_summary.TabIndex = 4
        Me.gpbGPH_overview_week_summary.TabStop = False
        Me.gpbGPH_overview_week_summary.Text = "Week summary"
        '
        'gpbGPH_overview_shift_target2
        '
        Me.gpbGPH_overview_shift_target2.Controls.Add(Me.lblGPH_overview_target5)
        Me.gpbGPH_overview_shift_target2.Controls.Add(Me.lblGPH_overview_target4)
        Me.gpbGPH_overview_shift_target2.Controls.Add(Me.lblGPH_overview_target3)
        Me.gpbGPH_overview_shift_target2.Controls.Add(Me.lblGPH_overview_target2)
        Me.gpbGPH_overview_shift_target2.Controls.Add(Me.lblGPH_overview_target1)
        Me.gpbGPH_overview_shift_target2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gpbGPH_overview_shift_target2.Location = New System.Drawing.Point(483, 14)
        Me.gpbGPH_overview_shift_target2.Name = "gpbGPH_overview_shift_target2"
        Me.gpbGPH_overview_shift_target2.Size = New System.Drawing.Size(337, 329)
        Me.gpbGPH_overview_shift_target2.TabIndex = 3
        Me.gpbGPH_overview_shift_target2.TabStop = False
        Me.gpbGPH_overview_shift_target2.Text = "GPH Shift target"
        '
        'lblGPH_overview_target5
        '
        Me.lblGPH_overview_target5.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_target5.Location = New System.Drawing.Point(6, 260)
        Me.lblGPH_overview_target5.Name = "lblGPH_overview_target5"
        Me.lblGPH_overview_target5.Size = New System.Drawing.Size(325, 60)
        Me.lblGPH_overview_target5.TabIndex = 6
        Me.lblGPH_overview_target5.Text = "90"
        Me.lblGPH_overview_target5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_target4
        '
        Me.lblGPH_overview_target4.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_target4.Location = New System.Drawing.Point(6, 200)
        Me.lblGPH_overview_target4.Name = "lblGPH_overview_target4"
        Me.lblGPH_overview_target4.Size = New System.Drawing.Size(325, 60)
        Me.lblGPH_overview_target4.TabIndex = 5
        Me.lblGPH_overview_target4.Text = "90"
        Me.lblGPH_overview_target4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_target3
        '
        Me.lblGPH_overview_target3.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_target3.Location = New System.Drawing.Point(6, 141)
        Me.lblGPH_overview_target3.Name = "lblGPH_overview_target3"
        Me.lblGPH_overview_target3.Size = New System.Drawing.Size(325, 60)
        Me.lblGPH_overview_target3.TabIndex = 4
        Me.lblGPH_overview_target3.Text = "90"
        Me.lblGPH_overview_target3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_target2
        '
        Me.lblGPH_overview_target2.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_target2.Location = New System.Drawing.Point(6, 80)
        Me.lblGPH_overview_target2.Name = "lblGPH_overview_target2"
        Me.lblGPH_overview_target2.Size = New System.Drawing.Size(325, 60)
        Me.lblGPH_overview_target2.TabIndex = 3
        Me.lblGPH_overview_target2.Text = "90"
        Me.lblGPH_overview_target2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_target1
        '
        Me.lblGPH_overview_target1.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_target1.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_target1.Name = "lblGPH_overview_target1"
        Me.lblGPH_overview_target1.Size = New System.Drawing.Size(325, 60)
        Me.lblGPH_overview_target1.TabIndex = 2
        Me.lblGPH_overview_target1.Text = "90"
        Me.lblGPH_overview_target1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbGPH_overview_GPH2
        '
        Me.gpbGPH_overview_GPH2.Controls.Add(Me.lblGPH_overview_GPH5)
        Me.gpbGPH_overview_GPH2.Controls.Add(Me.lblGPH_overview_GPH4)
        Me.gpbGPH_overview_GPH2.Controls.Add(Me.lblGPH_overview_GPH3)
        Me.gpbGPH_overview_GPH2.Controls.Add(Me.lblGPH_overview_GPH2)
        Me.gpbGPH_overview_GPH2.Controls.Add(Me.lblGPH_overview_GPH1)
        Me.gpbGPH_overview_GPH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gpbGPH_overview_GPH2.Location = New System.Drawing.Point(153, 14)
        Me.gpbGPH_overview_GPH2.Name = "gpbGPH_overview_GPH2"
        Me.gpbGPH_overview_GPH2.Size = New System.Drawing.Size(324, 329)
        Me.gpbGPH_overview_GPH2.TabIndex = 2
        Me.gpbGPH_overview_GPH2.TabStop = False
        Me.gpbGPH_overview_GPH2.Text = "GPH"
        '
        'lblGPH_overview_GPH5
        '
        Me.lblGPH_overview_GPH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_GPH5.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_GPH5.Location = New System.Drawing.Point(6, 260)
        Me.lblGPH_overview_GPH5.Name = "lblGPH_overview_GPH5"
        Me.lblGPH_overview_GPH5.Size = New System.Drawing.Size(312, 60)
        Me.lblGPH_overview_GPH5.TabIndex = 6
        Me.lblGPH_overview_GPH5.Text = "120"
        Me.lblGPH_overview_GPH5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_GPH4
        '
        Me.lblGPH_overview_GPH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_GPH4.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_GPH4.Location = New System.Drawing.Point(6, 200)
        Me.lblGPH_overview_GPH4.Name = "lblGPH_overview_GPH4"
        Me.lblGPH_overview_GPH4.Size = New System.Drawing.Size(312, 60)
        Me.lblGPH_overview_GPH4.TabIndex = 5
        Me.lblGPH_overview_GPH4.Text = "120"
        Me.lblGPH_overview_GPH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_GPH3
        '
        Me.lblGPH_overview_GPH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_GPH3.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_GPH3.Location = New System.Drawing.Point(6, 141)
        Me.lblGPH_overview_GPH3.Name = "lblGPH_overview_GPH3"
        Me.lblGPH_overview_GPH3.Size = New System.Drawing.Size(312, 60)
        Me.lblGPH_overview_GPH3.TabIndex = 4
        Me.lblGPH_overview_GPH3.Text = "120"
        Me.lblGPH_overview_GPH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_GPH2
        '
        Me.lblGPH_overview_GPH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_GPH2.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_GPH2.Location = New System.Drawing.Point(6, 80)
        Me.lblGPH_overview_GPH2.Name = "lblGPH_overview_GPH2"
        Me.lblGPH_overview_GPH2.Size = New System.Drawing.Size(312, 60)
        Me.lblGPH_overview_GPH2.TabIndex = 3
        Me.lblGPH_overview_GPH2.Text = "120"
        Me.lblGPH_overview_GPH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_GPH1
        '
        Me.lblGPH_overview_GPH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_GPH1.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_GPH1.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_GPH1.Name = "lblGPH_overview_GPH1"
        Me.lblGPH_overview_GPH1.Size = New System.Drawing.Size(312, 60)
        Me.lblGPH_overview_GPH1.TabIndex = 2
        Me.lblGPH_overview_GPH1.Text = "120"
        Me.lblGPH_overview_GPH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbGPH_overview_shift_code2
        '
        Me.gpbGPH_overview_shift_code2.Controls.Add(Me.lblGPH_overview_shift_code5)
        Me.gpbGPH_overview_shift_code2.Controls.Add(Me.lblGPH_overview_shift_code4)
        Me.gpbGPH_overview_shift_code2.Controls.Add(Me.lblGPH_overview_shift_code2)
        Me.gpbGPH_overview_shift_code2.Controls.Add(Me.lblGPH_overview_shift_code3)
        Me.gpbGPH_overview_shift_code2.Controls.Add(Me.lblGPH_overview_shift_code1)
        Me.gpbGPH_overview_shift_code2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbGPH_overview_shift_code2.Location = New System.Drawing.Point(6, 14)
        Me.gpbGPH_overview_shift_code2.Name = "gpbGPH_overview_shift_code2"
        Me.gpbGPH_overview_shift_code2.Size = New System.Drawing.Size(141, 329)
        Me.gpbGPH_overview_shift_code2.TabIndex = 0
        Me.gpbGPH_overview_shift_code2.TabStop = False
        Me.gpbGPH_overview_shift_code2.Text = "Shift code"
        '
        'lblGPH_overview_shift_code5
        '
        Me.lblGPH_overview_shift_code5.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_shift_code5.Location = New System.Drawing.Point(5, 260)
        Me.lblGPH_overview_shift_code5.Name = "lblGPH_overview_shift_code5"
        Me.lblGPH_overview_shift_code5.Size = New System.Drawing.Size(130, 60)
        Me.lblGPH_overview_shift_code5.TabIndex = 5
        Me.lblGPH_overview_shift_code5.Text = "1"
        Me.lblGPH_overview_shift_code5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_shift_code4
        '
        Me.lblGPH_overview_shift_code4.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_shift_code4.Location = New System.Drawing.Point(5, 200)
        Me.lblGPH_overview_shift_code4.Name = "lblGPH_overview_shift_code4"
        Me.lblGPH_overview_shift_code4.Size = New System.Drawing.Size(130, 60)
        Me.lblGPH_overview_shift_code4.TabIndex = 4
        Me.lblGPH_overview_shift_code4.Text = "1"
        Me.lblGPH_overview_shift_code4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_shift_code2
        '
        Me.lblGPH_overview_shift_code2.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_shift_code2.Location = New System.Drawing.Point(5, 80)
        Me.lblGPH_overview_shift_code2.Name = "lblGPH_overview_shift_code2"
        Me.lblGPH_overview_shift_code2.Size = New System.Drawing.Size(130, 60)
        Me.lblGPH_overview_shift_code2.TabIndex = 1
        Me.lblGPH_overview_shift_code2.Text = "1"
        Me.lblGPH_overview_shift_code2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_shift_code3
        '
        Me.lblGPH_overview_shift_code3.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_shift_code3.Location = New System.Drawing.Point(5, 140)
        Me.lblGPH_overview_shift_code3.Name = "lblGPH_overview_shift_code3"
        Me.lblGPH_overview_shift_code3.Size = New System.Drawing.Size(130, 60)
        Me.lblGPH_overview_shift_code3.TabIndex = 3
        Me.lblGPH_overview_shift_code3.Text = "1"
        Me.lblGPH_overview_shift_code3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGPH_overview_shift_code1
        '
        Me.lblGPH_overview_shift_code1.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_shift_code1.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_shift_code1.Name = "lblGPH_overview_shift_code1"
        Me.lblGPH_overview_shift_code1.Size = New System.Drawing.Size(130, 60)
        Me.lblGPH_overview_shift_code1.TabIndex = 0
        Me.lblGPH_overview_shift_code1.Text = "1"
        Me.lblGPH_overview_shift_code1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbGPH_overview_current_shift
        '
        Me.gpbGPH_overview_current_shift.Controls.Add(Me.gpbGPH_overview_shift_code1)
        Me.gpbGPH_overview_current_shift.Controls.Add(Me.gpbGPH_overview_shift_target1)
        Me.gpbGPH_overview_current_shift.Controls.Add(Me.gpbGPH_overview_GPH1)
        Me.gpbGPH_overview_current_shift.Location = New System.Drawing.Point(166, 41)
        Me.gpbGPH_overview_current_shift.Name = "gpbGPH_overview_current_shift"
        Me.gpbGPH_overview_current_shift.Size = New System.Drawing.Size(826, 148)
        Me.gpbGPH_overview_current_shift.TabIndex = 3
        Me.gpbGPH_overview_current_shift.TabStop = False
        Me.gpbGPH_overview_current_shift.Text = "Current Shift"
        '
        'gpbGPH_overview_shift_code1
        '
        Me.gpbGPH_overview_shift_code1.Controls.Add(Me.lblGPH_overview_current_shift)
        Me.gpbGPH_overview_shift_code1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbGPH_overview_shift_code1.Location = New System.Drawing.Point(6, 14)
        Me.gpbGPH_overview_shift_code1.Name = "gpbGPH_overview_shift_code1"
        Me.gpbGPH_overview_shift_code1.Size = New System.Drawing.Size(141, 129)
        Me.gpbGPH_overview_shift_code1.TabIndex = 3
        Me.gpbGPH_overview_shift_code1.TabStop = False
        Me.gpbGPH_overview_shift_code1.Text = "Shift code"
        '
        'lblGPH_overview_current_shift
        '
        Me.lblGPH_overview_current_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_current_shift.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_current_shift.Name = "lblGPH_overview_current_shift"
        Me.lblGPH_overview_current_shift.Size = New System.Drawing.Size(130, 106)
        Me.lblGPH_overview_current_shift.TabIndex = 0
        Me.lblGPH_overview_current_shift.Text = "1"
        Me.lblGPH_overview_current_shift.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbGPH_overview_shift_target1
        '
        Me.gpbGPH_overview_shift_target1.Controls.Add(Me.lblGPH_overview_current_shift_target)
        Me.gpbGPH_overview_shift_target1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gpbGPH_overview_shift_target1.Location = New System.Drawing.Point(483, 14)
        Me.gpbGPH_overview_shift_target1.Name = "gpbGPH_overview_shift_target1"
        Me.gpbGPH_overview_shift_target1.Size = New System.Drawing.Size(337, 129)
        Me.gpbGPH_overview_shift_target1.TabIndex = 1
        Me.gpbGPH_overview_shift_target1.TabStop = False
        Me.gpbGPH_overview_shift_target1.Text = "GPH Shift target"
        '
        'lblGPH_overview_current_shift_target
        '
        Me.lblGPH_overview_current_shift_target.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_current_shift_target.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_current_shift_target.Name = "lblGPH_overview_current_shift_target"
        Me.lblGPH_overview_current_shift_target.Size = New System.Drawing.Size(325, 106)
        Me.lblGPH_overview_current_shift_target.TabIndex = 2
        Me.lblGPH_overview_current_shift_target.Text = "90"
        Me.lblGPH_overview_current_shift_target.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbGPH_overview_GPH1
        '
        Me.gpbGPH_overview_GPH1.Controls.Add(Me.lblGPH_overview_current_GPH)
        Me.gpbGPH_overview_GPH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gpbGPH_overview_GPH1.Location = New System.Drawing.Point(153, 14)
        Me.gpbGPH_overview_GPH1.Name = "gpbGPH_overview_GPH1"
        Me.gpbGPH_overview_GPH1.Size = New System.Drawing.Size(324, 129)
        Me.gpbGPH_overview_GPH1.TabIndex = 1
        Me.gpbGPH_overview_GPH1.TabStop = False
        Me.gpbGPH_overview_GPH1.Text = "GPH"
        '
        'lblGPH_overview_current_GPH
        '
        Me.lblGPH_overview_current_GPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblGPH_overview_current_GPH.ForeColor = System.Drawing.Color.Green
        Me.lblGPH_overview_current_GPH.Location = New System.Drawing.Point(6, 20)
        Me.lblGPH_overview_current_GPH.Name = "lblGPH_overview_current_GPH"
        Me.lblGPH_overview_current_GPH.Size = New System.Drawing.Size(312, 106)
        Me.lblGPH_overview_current_GPH.TabIndex = 2
        Me.lblGPH_overview_current_GPH.Text = "120"
        Me.lblGPH_overview_current_GPH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabpOverview_all_running_orders
        '
        Me.tabpOverview_all_running_orders.Controls.Add(Me.pnlOverview_all_running_orders1)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.pnlOverview_allrunning_orders_head)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.gpbOver_view_all_running_order)
        Me.tabpOverview_all_running_orders.Location = New System.Drawing.Point(4, 22)
        Me.tabpOverview_all_running_orders.Name = "tabpOverview_all_running_orders"
        Me.tabpOverview_all_running_orders.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOverview_all_running_orders.Size = New System.Drawing.Size(1000, 656)
        Me.tabpOverview_all_running_orders.TabIndex = 22
        Me.tabpOverview_all_running_orders.Text = "Overview all running orders"
        Me.tabpOverview_all_running_orders.UseVisualStyleBackColor = True
        '
        'pnlOverview_all_running_orders1
        '
        Me.pnlOverview_all_running_orders1.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_location1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_plan_qty1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_prod_qty1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_machine_eff1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.prgbarOverview_all_running_orders_machine_eff1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_work_order1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_c_time1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.imgOverview_all_running_orders_status1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.imgOverview_all_running_orders_c_time1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_part1)
        Me.pnlOverview_all_running_orders1.Controls.Add(Me.lblOverview_all_running_orders_machine1)
        Me.pnlOverview_all_running_orders1.Location = New System.Drawing.Point(166, 70)
        Me.pnlOverview_all_running_orders1.Name = "pnlOverview_all_running_orders1"
        Me.pnlOverview_all_running_orders1.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_all_running_orders1.TabIndex = 74
        '
        'lblOverview_all_running_orders_location1
        '
        Me.lblOverview_all_running_orders_location1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_location1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_location1.Location = New System.Drawing.Point(762, 4)
        Me.lblOverview_all_running_orders_location1.Name = "lblOverview_all_running_orders_location1"
        Me.lblOverview_all_running_orders_location1.Size = New System.Drawing.Size(27, 15)
        Me.lblOverview_all_running_orders_location1.TabIndex = 18
        Me.lblOverview_all_running_orders_location1.Text = "0"
        '
        'lblOverview_all_running_orders_plan_qty1
        '
        Me.lblOverview_all_running_orders_plan_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_plan_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_plan_qty1.Location = New System.Drawing.Point(679, 4)
        Me.lblOverview_all_running_orders_plan_qty1.Name = "lblOverview_all_running_orders_plan_qty1"
        Me.lblOverview_all_running_orders_plan_qty1.Size = New System.Drawing.Size(58, 15)
        Me.lblOverview_all_running_orders_plan_qty1.TabIndex = 17
        Me.lblOverview_all_running_orders_plan_qty1.Text = "0"
        '
        'lblOverview_all_running_orders_prod_qty1
        '
        Me.lblOverview_all_running_orders_prod_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_prod_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_prod_qty1.Location = New System.Drawing.Point(578, 4)
        Me.lblOverview_all_running_orders_prod_qty1.Name = "lblOverview_all_running_orders_prod_qty1"
        Me.lblOverview_all_running_orders_prod_qty1.Size = New System.Drawing.Size(68, 15)
        Me.lblOverview_all_running_orders_prod_qty1.TabIndex = 16
        Me.lblOverview_all_running_orders_prod_qty1.Text = "0"
        '
        'lblOverview_all_running_orders_machine_eff1
        '
        Me.lblOverview_all_running_orders_machine_eff1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_machine_eff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_machine_eff1.Location = New System.Drawing.Point(300, 4)
        Me.lblOverview_all_running_orders_machine_eff1.Name = "lblOverview_all_running_orders_machine_eff1"
        Me.lblOverview_all_running_orders_machine_eff1.Size = New System.Drawing.Size(21, 15)
        Me.lblOverview_all_running_orders_machine_eff1.TabIndex = 5
        Me.lblOverview_all_running_orders_machine_eff1.Text = "27"
        Me.lblOverview_all_running_orders_machine_eff1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'prgbarOverview_all_running_orders_machine_eff1
        '
        Me.prgbarOverview_all_running_orders_machine_eff1.BackColor = System.Drawing.Color.Black
        Me.prgbarOverview_all_running_orders_machine_eff1.ForeColor = System.Drawing.Color.DarkRed
        Me.prgbarOverview_all_running_orders_machine_eff1.Location = New System.Drawing.Point(322, 4)
        Me.prgbarOverview_all_running_orders_machine_eff1.Name = "prgbarOverview_all_running_orders_machine_eff1"
        Me.prgbarOverview_all_running_orders_machine_eff1.Size = New System.Drawing.Size(100, 15)
        Me.prgbarOverview_all_running_orders_machine_eff1.Step = 1
        Me.prgbarOverview_all_running_orders_machine_eff1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgbarOverview_all_running_orders_machine_eff1.TabIndex = 1
        Me.prgbarOverview_all_running_orders_machine_eff1.Value = 19
        '
        'lblOverview_all_running_orders_work_order1
        '
        Me.lblOverview_all_running_orders_work_order1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_work_order1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_work_order1.Location = New System.Drawing.Point(117, 3)
        Me.lblOverview_all_running_orders_work_order1.Name = "lblOverview_all_running_orders_work_order1"
        Me.lblOverview_all_running_orders_work_order1.Size = New System.Drawing.Size(43, 15)
        Me.lblOverview_all_running_orders_work_order1.TabIndex = 12
        Me.lblOverview_all_running_orders_work_order1.Text = "123456"
        Me.lblOverview_all_running_orders_work_order1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_all_running_orders_c_time1
        '
        Me.lblOverview_all_running_orders_c_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_c_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_c_time1.Location = New System.Drawing.Point(456, 4)
        Me.lblOverview_all_running_orders_c_time1.Name = "lblOverview_all_running_orders_c_time1"
        Me.lblOverview_all_running_orders_c_time1.Size = New System.Drawing.Size(47, 15)
        Me.lblOverview_all_running_orders_c_time1.TabIndex = 11
        Me.lblOverview_all_running_orders_c_time1.Text = "6,98"
        '
        'imgOverview_all_running_orders_status1
        '
        Me.imgOverview_all_running_orders_status1.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_all_running_orders_status1.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_all_running_orders_status1.Location = New System.Drawing.Point(515, 3)
        Me.imgOverview_all_running_orders_status1.Name = "imgOverview_all_running_orders_status1"
        Me.imgOverview_all_running_orders_status1.Size = New System.Drawing.Size(15, 15)
        Me.imgOverview_all_running_orders_status1.TabIndex = 10
        '
        'imgOverview_all_running_orders_c_time1
        '
        Me.imgOverview_all_running_orders_c_time1.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_all_running_orders_c_time1.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_all_running_orders_c_time1.Location = New System.Drawing.Point(435, 4)
        Me.imgOverview_all_running_orders_c_time1.Name = "imgOverview_all_running_orders_c_time1"
        Me.imgOverview_all_running_orders_c_time1.Size = New System.Drawing.Size(15, 15)
        Me.imgOverview_all_running_orders_c_time1.TabIndex = 9
        '
        'lblOverview_all_running_orders_part1
        '
        Me.lblOverview_all_running_orders_part1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_part1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_part1.Location = New System.Drawing.Point(182, 4)
        Me.lblOverview_all_running_orders_part1.Name = "lblOverview_all_running_orders_part1"
        Me.lblOverview_all_running_orders_part1.Size = New System.Drawing.Size(112, 15)
        Me.lblOverview_all_running_orders_part1.TabIndex = 8
        Me.lblOverview_all_running_orders_part1.Text = "Artikel 123456"
        '
        'lblOverview_all_running_orders_machine1
        '
        Me.lblOverview_all_running_orders_machine1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_orders_machine1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_machine1.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_all_running_orders_machine1.Name = "lblOverview_all_running_orders_machine1"
        Me.lblOverview_all_running_orders_machine1.Size = New System.Drawing.Size(107, 15)
        Me.lblOverview_all_running_orders_machine1.TabIndex = 2
        Me.lblOverview_all_running_orders_machine1.Text = "Maskin 507"
        '
        'pnlOverview_allrunning_orders_head
        '
        Me.pnlOverview_allrunning_orders_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading9)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading8)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading7)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading2)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading3)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading4)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading6)
    End Sub

End Class
