Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart38()
        Me.picActivities_status16.TabIndex = 10
        Me.lblActivities_order_ready16.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready16.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready16.Name = "lblActivities_order_ready16"
        Me.lblActivities_order_ready16.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready16.TabIndex = 8
        Me.lblActivities_order_ready16.Text = "2008-01-01 12:00"
        Me.lblActivities_machine16.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine16.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine16.Name = "lblActivities_machine16"
        Me.lblActivities_machine16.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine16.TabIndex = 2
        Me.lblActivities_machine16.Text = "Maskin 507"
        '
        'pnlActivities15
        '
        Me.pnlActivities15.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities15.Controls.Add(Me.lblActivities_part_order15)
        Me.pnlActivities15.Controls.Add(Me.lblActivities_remain_time15)
        Me.pnlActivities15.Controls.Add(Me.lblActivities_remain_qty15)
        Me.pnlActivities15.Controls.Add(Me.lblActivities_plan_qty15)
        Me.pnlActivities15.Controls.Add(Me.picActivities_status15)
        Me.pnlActivities15.Controls.Add(Me.lblActivities_order_ready15)
        Me.pnlActivities15.Controls.Add(Me.lblActivities_machine15)
        Me.pnlActivities15.Location = New System.Drawing.Point(166, 478)
        Me.pnlActivities15.Name = "pnlActivities15"
        Me.pnlActivities15.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities15.TabIndex = 88
        '
        'lblActivities_part_order15
        '
        Me.lblActivities_part_order15.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order15.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order15.Name = "lblActivities_part_order15"
        Me.lblActivities_part_order15.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order15.TabIndex = 14
        Me.lblActivities_part_order15.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time15
        '
        Me.lblActivities_remain_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time15.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time15.Name = "lblActivities_remain_time15"
        Me.lblActivities_remain_time15.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time15.TabIndex = 13
        Me.lblActivities_remain_time15.Text = "100"
        Me.lblActivities_remain_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty15
        '
        Me.lblActivities_remain_qty15.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty15.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty15.Name = "lblActivities_remain_qty15"
        Me.lblActivities_remain_qty15.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty15.TabIndex = 12
        Me.lblActivities_remain_qty15.Text = "50000"
        Me.lblActivities_remain_qty15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty15
        '
        Me.lblActivities_plan_qty15.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty15.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty15.Name = "lblActivities_plan_qty15"
        Me.lblActivities_plan_qty15.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty15.TabIndex = 11
        Me.lblActivities_plan_qty15.Text = "50000"
        Me.lblActivities_plan_qty15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status15
        '
        Me.picActivities_status15.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status15.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status15.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status15.Name = "picActivities_status15"
        Me.picActivities_status15.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status15.TabIndex = 10
        '
        'lblActivities_order_ready15
        '
        Me.lblActivities_order_ready15.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready15.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready15.Name = "lblActivities_order_ready15"
        Me.lblActivities_order_ready15.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready15.TabIndex = 8
        Me.lblActivities_order_ready15.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine15
        '
        Me.lblActivities_machine15.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine15.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine15.Name = "lblActivities_machine15"
        Me.lblActivities_machine15.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine15.TabIndex = 2
        Me.lblActivities_machine15.Text = "Maskin 507"
        '
        'pnlActivities14
        '
        Me.pnlActivities14.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities14.Controls.Add(Me.lblActivities_part_order14)
        Me.pnlActivities14.Controls.Add(Me.lblActivities_remain_time14)
        Me.pnlActivities14.Controls.Add(Me.lblActivities_remain_qty14)
        Me.pnlActivities14.Controls.Add(Me.lblActivities_plan_qty14)
        Me.pnlActivities14.Controls.Add(Me.picActivities_status14)
        Me.pnlActivities14.Controls.Add(Me.lblActivities_order_ready14)
        Me.pnlActivities14.Controls.Add(Me.lblActivities_machine14)
        Me.pnlActivities14.Location = New System.Drawing.Point(166, 449)
        Me.pnlActivities14.Name = "pnlActivities14"
        Me.pnlActivities14.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities14.TabIndex = 87
        '
        'lblActivities_part_order14
        '
        Me.lblActivities_part_order14.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order14.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order14.Name = "lblActivities_part_order14"
        Me.lblActivities_part_order14.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order14.TabIndex = 14
        Me.lblActivities_part_order14.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time14
        '
        Me.lblActivities_remain_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time14.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time14.Name = "lblActivities_remain_time14"
        Me.lblActivities_remain_time14.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time14.TabIndex = 13
        Me.lblActivities_remain_time14.Text = "100"
        Me.lblActivities_remain_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty14
        '
        Me.lblActivities_remain_qty14.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty14.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty14.Name = "lblActivities_remain_qty14"
        Me.lblActivities_remain_qty14.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty14.TabIndex = 12
        Me.lblActivities_remain_qty14.Text = "50000"
        Me.lblActivities_remain_qty14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty14
        '
        Me.lblActivities_plan_qty14.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty14.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty14.Name = "lblActivities_plan_qty14"
        Me.lblActivities_plan_qty14.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty14.TabIndex = 11
        Me.lblActivities_plan_qty14.Text = "50000"
        Me.lblActivities_plan_qty14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status14
        '
        Me.picActivities_status14.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status14.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status14.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status14.Name = "picActivities_status14"
        Me.picActivities_status14.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status14.TabIndex = 10
        '
        'lblActivities_order_ready14
        '
        Me.lblActivities_order_ready14.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready14.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready14.Name = "lblActivities_order_ready14"
        Me.lblActivities_order_ready14.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready14.TabIndex = 8
        Me.lblActivities_order_ready14.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine14
        '
        Me.lblActivities_machine14.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine14.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine14.Name = "lblActivities_machine14"
        Me.lblActivities_machine14.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine14.TabIndex = 2
        Me.lblActivities_machine14.Text = "Maskin 507"
        '
        'pnlActivities13
        '
        Me.pnlActivities13.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities13.Controls.Add(Me.lblActivities_part_order13)
        Me.pnlActivities13.Controls.Add(Me.lblActivities_remain_time13)
        Me.pnlActivities13.Controls.Add(Me.lblActivities_remain_qty13)
        Me.pnlActivities13.Controls.Add(Me.lblActivities_plan_qty13)
        Me.pnlActivities13.Controls.Add(Me.picActivities_status13)
        Me.pnlActivities13.Controls.Add(Me.lblActivities_order_ready13)
        Me.pnlActivities13.Controls.Add(Me.lblActivities_machine13)
        Me.pnlActivities13.Location = New System.Drawing.Point(166, 420)
        Me.pnlActivities13.Name = "pnlActivities13"
        Me.pnlActivities13.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities13.TabIndex = 86
        '
        'lblActivities_part_order13
        '
        Me.lblActivities_part_order13.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order13.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order13.Name = "lblActivities_part_order13"
        Me.lblActivities_part_order13.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order13.TabIndex = 14
        Me.lblActivities_part_order13.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time13
        '
        Me.lblActivities_remain_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time13.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time13.Name = "lblActivities_remain_time13"
        Me.lblActivities_remain_time13.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time13.TabIndex = 13
        Me.lblActivities_remain_time13.Text = "100"
        Me.lblActivities_remain_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty13
        '
        Me.lblActivities_remain_qty13.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty13.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty13.Name = "lblActivities_remain_qty13"
        Me.lblActivities_remain_qty13.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty13.TabIndex = 12
        Me.lblActivities_remain_qty13.Text = "50000"
        Me.lblActivities_remain_qty13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty13
        '
        Me.lblActivities_plan_qty13.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty13.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty13.Name = "lblActivities_plan_qty13"
        Me.lblActivities_plan_qty13.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty13.TabIndex = 11
        Me.lblActivities_plan_qty13.Text = "50000"
        Me.lblActivities_plan_qty13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status13
        '
        Me.picActivities_status13.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status13.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status13.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status13.Name = "picActivities_status13"
        Me.picActivities_status13.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status13.TabIndex = 10
        '
        'lblActivities_order_ready13
        '
        Me.lblActivities_order_ready13.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready13.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready13.Name = "lblActivities_order_ready13"
        Me.lblActivities_order_ready13.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready13.TabIndex = 8
        Me.lblActivities_order_ready13.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine13
        '
        Me.lblActivities_machine13.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine13.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine13.Name = "lblActivities_machine13"
        Me.lblActivities_machine13.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine13.TabIndex = 2
        Me.lblActivities_machine13.Text = "Maskin 507"
        '
        'pnlActivities12
        '
        Me.pnlActivities12.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities12.Controls.Add(Me.lblActivities_part_order12)
        Me.pnlActivities12.Controls.Add(Me.lblActivities_remain_time12)
        Me.pnlActivities12.Controls.Add(Me.lblActivities_remain_qty12)
        Me.pnlActivities12.Controls.Add(Me.lblActivities_plan_qty12)
        Me.pnlActivities12.Controls.Add(Me.picActivities_status12)
        Me.pnlActivities12.Controls.Add(Me.lblActivities_order_ready12)
        Me.pnlActivities12.Controls.Add(Me.lblActivities_machine12)
        Me.pnlActivities12.Location = New System.Drawing.Point(166, 391)
        Me.pnlActivities12.Name = "pnlActivities12"
        Me.pnlActivities12.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities12.TabIndex = 85
        '
        'lblActivities_part_order12
        '
        Me.lblActivities_part_order12.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order12.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order12.Name = "lblActivities_part_order12"
        Me.lblActivities_part_order12.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order12.TabIndex = 14
        Me.lblActivities_part_order12.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time12
        '
        Me.lblActivities_remain_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time12.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time12.Name = "lblActivities_remain_time12"
        Me.lblActivities_remain_time12.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time12.TabIndex = 13
        Me.lblActivities_remain_time12.Text = "100"
        Me.lblActivities_remain_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty12
        '
        Me.lblActivities_remain_qty12.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty12.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty12.Name = "lblActivities_remain_qty12"
        Me.lblActivities_remain_qty12.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty12.TabIndex = 12
        Me.lblActivities_remain_qty12.Text = "50000"
        Me.lblActivities_remain_qty12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty12
        '
        Me.lblActivities_plan_qty12.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty12.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty12.Name = "lblActivities_plan_qty12"
        Me.lblActivities_plan_qty12.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty12.TabIndex = 11
        Me.lblActivities_plan_qty12.Text = "50000"
        Me.lblActivities_plan_qty12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status12
        '
        Me.picActivities_status12.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status12.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status12.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status12.Name = "picActivities_status12"
        Me.picActivities_status12.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status12.TabIndex = 10
        '
        'lblActivities_order_ready12
        '
        Me.lblActivities_order_ready12.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready12.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready12.Name = "lblActivities_order_ready12"
        Me.lblActivities_order_ready12.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready12.TabIndex = 8
        Me.lblActivities_order_ready12.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine12
        '
        Me.lblActivities_machine12.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine12.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine12.Name = "lblActivities_machine12"
        Me.lblActivities_machine12.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine12.TabIndex = 2
        Me.lblActivities_machine12.Text = "Maskin 507"
        '
        'pnlActivities11
        '
        Me.pnlActivities11.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities11.Controls.Add(Me.lblActivities_part_order11)
        Me.pnlActivities11.Controls.Add(Me.lblActivities_remain_time11)
        Me.pnlActivities11.Controls.Add(Me.lblActivities_remain_qty11)
        Me.pnlActivities11.Controls.Add(Me.lblActivities_plan_qty11)
        Me.pnlActivities11.Controls.Add(Me.picActivities_status11)
        Me.pnlActivities11.Controls.Add(Me.lblActivities_order_ready11)
        Me.pnlActivities11.Controls.Add(Me.lblActivities_machine11)
        Me.pnlActivities11.Location = New System.Drawing.Point(166, 362)
        Me.pnlActivities11.Name = "pnlActivities11"
        Me.pnlActivities11.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities11.TabIndex = 84
        '
        'lblActivities_part_order11
        '
        Me.lblActivities_part_order11.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order11.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order11.Name = "lblActivities_part_order11"
        Me.lblActivities_part_order11.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order11.TabIndex = 14
        Me.lblActivities_part_order11.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time11
        '
        Me.lblActivities_remain_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time11.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time11.Name = "lblActivities_remain_time11"
        Me.lblActivities_remain_time11.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time11.TabIndex = 13
        Me.lblActivities_remain_time11.Text = "100"
        Me.lblActivities_remain_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty11
        '
        Me.lblActivities_remain_qty11.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty11.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty11.Name = "lblActivities_remain_qty11"
        Me.lblActivities_remain_qty11.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty11.TabIndex = 12
        Me.lblActivities_remain_qty11.Text = "50000"
        Me.lblActivities_remain_qty11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty11
        '
        Me.lblActivities_plan_qty11.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty11.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty11.Name = "lblActivities_plan_qty11"
        Me.lblActivities_plan_qty11.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty11.TabIndex = 11
        Me.lblActivities_plan_qty11.Text = "50000"
        Me.lblActivities_plan_qty11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status11
        '
        Me.picActivities_status11.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status11.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status11.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status11.Name = "picActivities_status11"
        Me.picActivities_status11.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status11.TabIndex = 10
        '
        'lblActivities_order_ready11
        '
        Me.lblActivities_order_ready11.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready11.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready11.Name = "lblActivities_order_ready11"
        Me.lblActivities_order_ready11.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready11.TabIndex = 8
        Me.lblActivities_order_ready11.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine11
        '
        Me.lblActivities_machine11.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine11.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine11.Name = "lblActivities_machine11"
        Me.lblActivities_machine11.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine11.TabIndex = 2
        Me.lblActivities_machine11.Text = "Maskin 507"
        '
        'pnlActivities10
        '
        Me.pnlActivities10.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities10.Controls.Add(Me.lblActivities_part_order10)
        Me.pnlActivities10.Controls.Add(Me.lblActivities_remain_time10)
        Me.pnlActivities10.Controls.Add(Me.lblActivities_remain_qty10)
        Me.pnlActivities10.Controls.Add(Me.lblActivities_plan_qty10)
        Me.pnlActivities10.Controls.Add(Me.picActivities_status10)
        Me.pnlActivities10.Controls.Add(Me.lblActivities_order_ready10)
        Me.pnlActivities10.Controls.Add(Me.lblActivities_machine10)
        Me.pnlActivities10.Location = New System.Drawing.Point(166, 333)
        Me.pnlActivities10.Name = "pnlActivities10"
        Me.pnlActivities10.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities10.TabIndex = 83
        '
        'lblActivities_part_order10
        '
        Me.lblActivities_part_order10.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order10.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order10.Name = "lblActivities_part_order10"
        Me.lblActivities_part_order10.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order10.TabIndex = 14
        Me.lblActivities_part_order10.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time10
        '
        Me.lblActivities_remain_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time10.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time10.Name = "lblActivities_remain_time10"
        Me.lblActivities_remain_time10.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time10.TabIndex = 13
        Me.lblActivities_remain_time10.Text = "100"
        Me.lblActivities_remain_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty10
        '
        Me.lblActivities_remain_qty10.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty10.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty10.Name = "lblActivities_remain_qty10"
        Me.lblActivities_remain_qty10.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty10.TabIndex = 12
        Me.lblActivities_remain_qty10.Text = "50000"
        Me.lblActivities_remain_qty10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty10
        '
        Me.lblActivities_plan_qty10.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty10.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty10.Name = "lblActivities_plan_qty10"
        Me.lblActivities_plan_qty10.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty10.TabIndex = 11
        Me.lblActivities_plan_qty10.Text = "50000"
        Me.lblActivities_plan_qty10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status10
        '
        Me.picActivities_status10.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status10.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status10.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status10.Name = "picActivities_status10"
        Me.picActivities_status10.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status10.TabIndex = 10
        '
        'lblActivities_order_ready10
        '
        Me.lblActivities_order_ready10.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready10.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready10.Name = "lblActivities_order_ready10"
        Me.lblActivities_order_ready10.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready10.TabIndex = 8
        Me.lblActivities_order_ready10.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine10
        '
        Me.lblActivities_machine10.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine10.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine10.Name = "lblActivities_machine10"
        Me.lblActivities_machine10.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine10.TabIndex = 2
        Me.lblActivities_machine10.Text = "Maskin 507"
        '
        'pnlActivities9
        '
        Me.pnlActivities9.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities9.Controls.Add(Me.lblActivities_part_order9)
        Me.pnlActivities9.Controls.Add(Me.lblActivities_remain_time9)
        Me.pnlActivities9.Controls.Add(Me.lblActivities_remain_qty9)
        Me.pnlActivities9.Controls.Add(Me.lblActivities_plan_qty9)
        Me.pnlActivities9.Controls.Add(Me.picActivities_status9)
        Me.pnlActivities9.Controls.Add(Me.lblActivities_order_ready9)
        Me.pnlActivities9.Controls.Add(Me.lblActivities_machine9)
        Me.pnlActivities9.Location = New System.Drawing.Point(166, 304)
        Me.pnlActivities9.Name = "pnlActivities9"
        Me.pnlActivities9.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities9.TabIndex = 82
        '
        'lblActivities_part_order9
        '
        Me.lblActivities_part_order9.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order9.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order9.Name = "lblActivities_part_order9"
        Me.lblActivities_part_order9.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order9.TabIndex = 14
        Me.lblActivities_part_order9.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time9
        '
        Me.lblActivities_remain_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time9.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time9.Name = "lblActivities_remain_time9"
        Me.lblActivities_remain_time9.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time9.TabIndex = 13
        Me.lblActivities_remain_time9.Text = "100"
        Me.lblActivities_remain_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty9
        '
        Me.lblActivities_remain_qty9.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty9.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty9.Name = "lblActivities_remain_qty9"
        Me.lblActivities_remain_qty9.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty9.TabIndex = 12
        Me.lblActivities_remain_qty9.Text = "50000"
        Me.lblActivities_remain_qty9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty9
        '
        Me.lblActivities_plan_qty9.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty9.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty9.Name = "lblActivities_plan_qty9"
        Me.lblActivities_plan_qty9.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty9.TabIndex = 11
        Me.lblActivities_plan_qty9.Text = "50000"
        Me.lblActivities_plan_qty9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status9
        '
        Me.picActivities_status9.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status9.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status9.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status9.Name = "picActivities_status9"
        Me.picActivities_status9.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status9.TabIndex = 10
        '
        'lblActivities_order_ready9
        '
        Me.lblActivities_order_ready9.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready9.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready9.Name = "lblActivities_order_ready9"
        Me.lblActivities_order_ready9.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready9.TabIndex = 8
        Me.lblActivities_order_ready9.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine9
        '
        Me.lblActivities_machine9.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine9.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine9.Name = "lblActivities_machine9"
        Me.lblActivities_machine9.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine9.TabIndex = 2
        Me.lblActivities_machine9.Text = "Maskin 507"
        '
        'pnlActivities8
        '
        Me.pnlActivities8.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities8.Controls.Add(Me.lblActivities_part_order8)
        Me.pnlActivities8.Controls.Add(Me.lblActivities_remain_time8)
        Me.pnlActivities8.Controls.Add(Me.lblActivities_remain_qty8)
        Me.pnlActivities8.Controls.Add(Me.lblActivities_plan_qty8)
        Me.pnlActivities8.Controls.Add(Me.picActivities_status8)
        Me.pnlActivities8.Controls.Add(Me.lblActivities_order_ready8)
        Me.pnlActivities8.Controls.Add(Me.lblActivities_machine8)
        Me.pnlActivities8.Location = New System.Drawing.Point(166, 275)
        Me.pnlActivities8.Name = "pnlActivities8"
        Me.pnlActivities8.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities8.TabIndex = 81
        '
        'lblActivities_part_order8
        '
        Me.lblActivities_part_order8.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order8.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order8.Name = "lblActivities_part_order8"
        Me.lblActivities_part_order8.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order8.TabIndex = 14
        Me.lblActivities_part_order8.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time8
        '
        Me.lblActivities_remain_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time8.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time8.Name = "lblActivities_remain_time8"
        Me.lblActivities_remain_time8.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time8.TabIndex = 13
        Me.lblActivities_remain_time8.Text = "100"
        Me.lblActivities_remain_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty8
        '
        Me.lblActivities_remain_qty8.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty8.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty8.Name = "lblActivities_remain_qty8"
        Me.lblActivities_remain_qty8.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty8.TabIndex = 12
        Me.lblActivities_remain_qty8.Text = "50000"
        Me.lblActivities_remain_qty8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty8
        '
        Me.lblActivities_plan_qty8.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty8.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty8.Name = "lblActivities_plan_qty8"
        Me.lblActivities_plan_qty8.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty8.TabIndex = 11
        Me.lblActivities_plan_qty8.Text = "50000"
        Me.lblActivities_plan_qty8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status8
        '
        Me.picActivities_status8.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status8.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status8.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status8.Name = "picActivities_status8"
        Me.picActivities_status8.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status8.TabIndex = 10
        '
        'lblActivities_order_ready8
        '
        Me.lblActivities_order_ready8.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready8.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready8.Name = "lblActivities_order_ready8"
        Me.lblActivities_order_ready8.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready8.TabIndex = 8
        Me.lblActivities_order_ready8.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine8
        '
        Me.lblActivities_machine8.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine8.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine8.Name = "lblActivities_machine8"
        Me.lblActivities_machine8.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine8.TabIndex = 2
        Me.lblActivities_machine8.Text = "Maskin 507"
        '
        'pnlActivities2
        '
        Me.pnlActivities2.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities2.Controls.Add(Me.lblActivities_part_order2)
        Me.pnlActivities2.Controls.Add(Me.lblActivities_remain_time2)
        Me.pnlActivities2.Controls.Add(Me.lblActivities_remain_qty2)
        Me.pnlActivities2.Controls.Add(Me.lblActivities_plan_qty2)
        Me.pnlActivities2.Controls.Add(Me.picActivities_status2)
        Me.pnlActivities2.Controls.Add(Me.lblActivities_order_ready2)
        Me.pnlActivities2.Controls.Add(Me.lblActivities_machine2)
        Me.pnlActivities2.Location = New System.Drawing.Point(166, 101)
        Me.pnlActivities2.Name = "pnlActivities2"
        Me.pnlActivities2.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities2.TabIndex = 80
        '
        'lblActivities_part_order2
        '
        Me.lblActivities_part_order2.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order2.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order2.Name = "lblActivities_part_order2"
        Me.lblActivities_part_order2.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order2.TabIndex = 14
        Me.lblActivities_part_order2.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time2
        '
        Me.lblActivities_remain_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time2.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time2.Name = "lblActivities_remain_time2"
        Me.lblActivities_remain_time2.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time2.TabIndex = 13
        Me.lblActivities_remain_time2.Text = "100"
        Me.lblActivities_remain_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty2
        '
        Me.lblActivities_remain_qty2.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty2.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty2.Name = "lblActivities_remain_qty2"
        Me.lblActivities_remain_qty2.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty2.TabIndex = 12
        Me.lblActivities_remain_qty2.Text = "50000"
        Me.lblActivities_remain_qty2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty2
        '
        Me.lblActivities_plan_qty2.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty2.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty2.Name = "lblActivities_plan_qty2"
        Me.lblActivities_plan_qty2.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty2.TabIndex = 11
        Me.lblActivities_plan_qty2.Text = "50000"
        Me.lblActivities_plan_qty2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status2
        '
        Me.picActivities_status2.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status2.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status2.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status2.Name = "picActivities_status2"
        Me.picActivities_status2.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status2.TabIndex = 10
        '
        'lblActivities_order_ready2
        '
        Me.lblActivities_order_ready2.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready2.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready2.Name = "lblActivities_order_ready2"
        Me.lblActivities_order_ready2.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready2.TabIndex = 8
        Me.lblActivities_order_ready2.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine2
        '
        Me.lblActivities_machine2.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine2.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine2.Name = "lblActivities_machine2"
        Me.lblActivities_machine2.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine2.TabIndex = 2
        Me.lblActivities_machine2.Text = "Maskin 507"
        '
        'pnlActivities3
        '
        Me.pnlActivities3.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities3.Controls.Add(Me.lblActivities_part_order3)
        Me.pnlActivities3.Controls.Add(Me.lblActivities_remain_time3)
        Me.pnlActivities3.Controls.Add(Me.lblActivities_remain_qty3)
        Me.pnlActivities3.Controls.Add(Me.lblActivities_plan_qty3)
        Me.pnlActivities3.Controls.Add(Me.picActivities_status3)
        Me.pnlActivities3.Controls.Add(Me.lblActivities_order_ready3)
        Me.pnlActivities3.Controls.Add(Me.lblActivities_machine3)
        Me.pnlActivities3.Location = New System.Drawing.Point(166, 130)
        Me.pnlActivities3.Name = "pnlActivities3"
        Me.pnlActivities3.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities3.TabIndex = 79
        '
        'lblActivities_part_order3
        '
        Me.lblActivities_part_order3.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order3.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order3.Name = "lblActivities_part_order3"
        Me.lblActivities_part_order3.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order3.TabIndex = 14
        Me.lblActivities_part_order3.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time3
        '
        Me.lblActivities_remain_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time3.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time3.Name = "lblActivities_remain_time3"
        Me.lblActivities_remain_time3.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time3.TabIndex = 13
        Me.lblActivities_remain_time3.Text = "100"
        Me.lblActivities_remain_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty3
        '
        Me.lblActivities_remain_qty3.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty3.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty3.Name = "lblActivities_remain_qty3"
        Me.lblActivities_remain_qty3.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty3.TabIndex = 12
        Me.lblActivities_remain_qty3.Text = "50000"
        Me.lblActivities_remain_qty3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty3
        '
        Me.lblActivities_plan_qty3.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty3.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty3.Name = "lblActivities_plan_qty3"
        Me.lblActivities_plan_qty3.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty3.TabIndex = 11
        Me.lblActivities_plan_qty3.Text = "50000"
        Me.lblActivities_plan_qty3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status3
        '
        Me.picActivities_status3.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status3.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status3.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status3.Name = "picActivities_status3"
        Me.picActivities_status3.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status3.TabIndex = 10
        '
        'lblActivities_order_ready3
        '
        Me.lblActivities_order_ready3.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready3.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready3.Name = "lblActivities_order_ready3"
        Me.lblActivities_order_ready3.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready3.TabIndex = 8
        Me.lblActivities_order_ready3.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine3
        '
        Me.lblActivities_machine3.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine3.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine3.Name = "lblActivities_machine3"
        Me.lblActivities_machine3.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine3.TabIndex = 2
        Me.lblActivities_machine3.Text = "Maskin 507"
        '
        'pnlActivities4
        '
        Me.pnlActivities4.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities4.Controls.Add(Me.lblActivities_part_order4)
        Me.pnlActivities4.Controls.Add(Me.lblActivities_remain_time4)
        Me.pnlActivities4.Controls.Add(Me.lblActivities_remain_qty4)
        Me.pnlActivities4.Controls.Add(Me.lblActivities_plan_qty4)
        Me.pnlActivities4.Controls.Add(Me.picActivities_status4)
        Me.pnlActivities4.Controls.Add(Me.lblActivities_order_ready4)
        Me.pnlActivities4.Controls.Add(Me.lblActivities_machine4)
        Me.pnlActivities4.Location = New System.Drawing.Point(166, 159)
        Me.pnlActivities4.Name = "pnlActivities4"
        Me.pnlActivities4.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities4.TabIndex = 78
        '
        'lblActivities_part_order4
        '
        Me.lblActivities_part_order4.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order4.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order4.Name = "lblActivities_part_order4"
        Me.lblActivities_part_order4.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order4.TabIndex = 14
        Me.lblActivities_part_order4.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time4
        '
        Me.lblActivities_remain_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time4.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time4.Name = "lblActivities_remain_time4"
        Me.lblActivities_remain_time4.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time4.TabIndex = 13
        Me.lblActivities_remain_time4.Text = "100"
        Me.lblActivities_remain_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty4
        '
        Me.lblActivities_remain_qty4.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty4.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty4.Name = "lblActivities_remain_qty4"
        Me.lblActivities_remain_qty4.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty4.TabIndex = 12
        Me.lblActivities_remain_qty4.Text = "50000"
        Me.lblActivities_remain_qty4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty4
        '
        Me.lblActivities_plan_qty4.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty4.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty4.Name = "lblActivities_plan_qty4"
        Me.lblActivities_plan_qty4.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty4.TabIndex = 11
        Me.lblActivities_plan_qty4.Text = "50000"
        Me.lblActivities_plan_qty4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status4
        '
        Me.picActivities_status4.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status4.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status4.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status4.Name = "picActivities_status4"
        Me.picActivities_status4.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status4.TabIndex = 10
        '
        'lblActivities_order_ready4
        '
        Me.lblActivities_order_ready4.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready4.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready4.Name = "lblActivities_order_ready4"
        Me.lblActivities_order_ready4.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready4.TabIndex = 8
        Me.lblActivities_order_ready4.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine4
        '
        Me.lblActivities_machine4.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine4.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine4.Name = "lblActivities_machine4"
        Me.lblActivities_machine4.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine4.TabIndex = 2
        Me.lblActivities_machine4.Text = "Maskin 507"
        '
        'pnlActivities5
        '
        Me.pnlActivities5.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities5.Controls.Add(Me.lblActivities_part_order5)
        Me.pnlActivities5.Controls.Add(Me.lblActivities_remain_time5)
        Me.pnlActivities5.Controls.Add(Me.lblActivities_remain_qty5)
        Me.pnlActivities5.Controls.Add(Me.lblActivities_plan_qty5)
        Me.pnlActivities5.Controls.Add(Me.picActivities_status5)
        Me.pnlActivities5.Controls.Add(Me.lblActivities_order_ready5)
        Me.pnlActivities5.Controls.Add(Me.lblActivities_machine5)
        Me.pnlActivities5.Location = New System.Drawing.Point(166, 188)
        Me.pnlActivities5.Name = "pnlActivities5"
        Me.pnlActivities5.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities5.TabIndex = 77
        '
        'lblActivities_part_order5
        '
        Me.lblActivities_part_order5.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order5.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order5.Name = "lblActivities_part_order5"
        Me.lblActivities_part_order5.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order5.TabIndex = 14
        Me.lblActivities_part_order5.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time5
        '
        Me.lblActivities_remain_time5.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
