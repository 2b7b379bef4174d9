Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblWork_order_details_setup_time_first_piece_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_first_piece_time.Location = New System.Drawing.Point(201, 78)
        Me.lblWork_order_details_setup_time_first_piece_time.Name = "lblWork_order_details_setup_time_first_piece_time"
        Me.lblWork_order_details_setup_time_first_piece_time.Size = New System.Drawing.Size(142, 19)
        Me.lblWork_order_details_setup_time_first_piece_time.TabIndex = 35
        Me.lblWork_order_details_setup_time_first_piece_time.Text = "2007-01-01 12:00"
        '
        'lblWork_order_details_setup_time_emp_start_wo_head
        '
        Me.lblWork_order_details_setup_time_emp_start_wo_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_emp_start_wo_head.Location = New System.Drawing.Point(6, 60)
        Me.lblWork_order_details_setup_time_emp_start_wo_head.Name = "lblWork_order_details_setup_time_emp_start_wo_head"
        Me.lblWork_order_details_setup_time_emp_start_wo_head.Size = New System.Drawing.Size(155, 20)
        Me.lblWork_order_details_setup_time_emp_start_wo_head.TabIndex = 32
        Me.lblWork_order_details_setup_time_emp_start_wo_head.Text = "Order started by"
        '
        'lblWork_order_details_setup_time_emp_start_wo
        '
        Me.lblWork_order_details_setup_time_emp_start_wo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_emp_start_wo.Location = New System.Drawing.Point(6, 78)
        Me.lblWork_order_details_setup_time_emp_start_wo.Name = "lblWork_order_details_setup_time_emp_start_wo"
        Me.lblWork_order_details_setup_time_emp_start_wo.Size = New System.Drawing.Size(142, 19)
        Me.lblWork_order_details_setup_time_emp_start_wo.TabIndex = 33
        Me.lblWork_order_details_setup_time_emp_start_wo.Text = "cal"
        '
        'lblWork_order_details_setup_time_planned_head
        '
        Me.lblWork_order_details_setup_time_planned_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_planned_head.Location = New System.Drawing.Point(6, 17)
        Me.lblWork_order_details_setup_time_planned_head.Name = "lblWork_order_details_setup_time_planned_head"
        Me.lblWork_order_details_setup_time_planned_head.Size = New System.Drawing.Size(87, 18)
        Me.lblWork_order_details_setup_time_planned_head.TabIndex = 31
        Me.lblWork_order_details_setup_time_planned_head.Text = "Planned"
        '
        'lblWork_order_details_setup_time_planned
        '
        Me.lblWork_order_details_setup_time_planned.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_planned.Location = New System.Drawing.Point(9, 35)
        Me.lblWork_order_details_setup_time_planned.Name = "lblWork_order_details_setup_time_planned"
        Me.lblWork_order_details_setup_time_planned.Size = New System.Drawing.Size(82, 20)
        Me.lblWork_order_details_setup_time_planned.TabIndex = 23
        Me.lblWork_order_details_setup_time_planned.Text = "8,572"
        '
        'lblWork_order_details_setup_time_real
        '
        Me.lblWork_order_details_setup_time_real.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_real.Location = New System.Drawing.Point(204, 35)
        Me.lblWork_order_details_setup_time_real.Name = "lblWork_order_details_setup_time_real"
        Me.lblWork_order_details_setup_time_real.Size = New System.Drawing.Size(73, 20)
        Me.lblWork_order_details_setup_time_real.TabIndex = 21
        Me.lblWork_order_details_setup_time_real.Text = "8,572"
        '
        'lblWork_order_details_setup_time_real_head
        '
        Me.lblWork_order_details_setup_time_real_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_real_head.Location = New System.Drawing.Point(201, 17)
        Me.lblWork_order_details_setup_time_real_head.Name = "lblWork_order_details_setup_time_real_head"
        Me.lblWork_order_details_setup_time_real_head.Size = New System.Drawing.Size(65, 20)
        Me.lblWork_order_details_setup_time_real_head.TabIndex = 20
        Me.lblWork_order_details_setup_time_real_head.Text = "Real"
        '
        'gpbWork_order_details_tool
        '
        Me.gpbWork_order_details_tool.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpWorkorder_details.SetColumnSpan(Me.gpbWork_order_details_tool, 2)
        Me.gpbWork_order_details_tool.Controls.Add(Me.lblWork_order_details_mother_tool_id)
        Me.gpbWork_order_details_tool.Controls.Add(Me.lblWork_order_details_mother_tool_id_head)
        Me.gpbWork_order_details_tool.Controls.Add(Me.lblWork_order_details_tool_id)
        Me.gpbWork_order_details_tool.Controls.Add(Me.lblWork_order_details_tool_id_head)
        Me.gpbWork_order_details_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_tool.Location = New System.Drawing.Point(3, 369)
        Me.gpbWork_order_details_tool.Name = "gpbWork_order_details_tool"
        Me.gpbWork_order_details_tool.Size = New System.Drawing.Size(412, 116)
        Me.gpbWork_order_details_tool.TabIndex = 81
        Me.gpbWork_order_details_tool.TabStop = False
        Me.gpbWork_order_details_tool.Text = "Tool"
        '
        'lblWork_order_details_mother_tool_id
        '
        Me.lblWork_order_details_mother_tool_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_mother_tool_id.Location = New System.Drawing.Point(203, 40)
        Me.lblWork_order_details_mother_tool_id.Name = "lblWork_order_details_mother_tool_id"
        Me.lblWork_order_details_mother_tool_id.Size = New System.Drawing.Size(170, 20)
        Me.lblWork_order_details_mother_tool_id.TabIndex = 75
        Me.lblWork_order_details_mother_tool_id.Text = "Moder verktyg"
        '
        'lblWork_order_details_mother_tool_id_head
        '
        Me.lblWork_order_details_mother_tool_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_mother_tool_id_head.Location = New System.Drawing.Point(202, 19)
        Me.lblWork_order_details_mother_tool_id_head.Name = "lblWork_order_details_mother_tool_id_head"
        Me.lblWork_order_details_mother_tool_id_head.Size = New System.Drawing.Size(104, 20)
        Me.lblWork_order_details_mother_tool_id_head.TabIndex = 74
        Me.lblWork_order_details_mother_tool_id_head.Text = "Moderform"
        '
        'lblWork_order_details_tool_id
        '
        Me.lblWork_order_details_tool_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_tool_id.Location = New System.Drawing.Point(5, 40)
        Me.lblWork_order_details_tool_id.Name = "lblWork_order_details_tool_id"
        Me.lblWork_order_details_tool_id.Size = New System.Drawing.Size(172, 20)
        Me.lblWork_order_details_tool_id.TabIndex = 73
        Me.lblWork_order_details_tool_id.Text = "Verktyg 1"
        '
        'lblWork_order_details_tool_id_head
        '
        Me.lblWork_order_details_tool_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_tool_id_head.Location = New System.Drawing.Point(6, 19)
        Me.lblWork_order_details_tool_id_head.Name = "lblWork_order_details_tool_id_head"
        Me.lblWork_order_details_tool_id_head.Size = New System.Drawing.Size(150, 20)
        Me.lblWork_order_details_tool_id_head.TabIndex = 72
        Me.lblWork_order_details_tool_id_head.Text = "Verktyg"
        '
        'gpbWork_order_details_cycle_time
        '
        Me.gpbWork_order_details_cycle_time.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order_details_cycle_time.Controls.Add(Me.lblWork_orders_details_plan_cycle_time_head1)
        Me.gpbWork_order_details_cycle_time.Controls.Add(Me.lblWork_orders_details_plan_cycle_time)
        Me.gpbWork_order_details_cycle_time.Controls.Add(Me.lblWork_orders_details_real_cycle_time)
        Me.gpbWork_order_details_cycle_time.Controls.Add(Me.lblWork_orders_details_real_cycle_time_head)
        Me.gpbWork_order_details_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_cycle_time.Location = New System.Drawing.Point(630, 247)
        Me.gpbWork_order_details_cycle_time.Name = "gpbWork_order_details_cycle_time"
        Me.gpbWork_order_details_cycle_time.Size = New System.Drawing.Size(204, 116)
        Me.gpbWork_order_details_cycle_time.TabIndex = 32
        Me.gpbWork_order_details_cycle_time.TabStop = False
        Me.gpbWork_order_details_cycle_time.Text = "Cycletime"
        '
        'lblWork_orders_details_plan_cycle_time_head1
        '
        Me.lblWork_orders_details_plan_cycle_time_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_plan_cycle_time_head1.Location = New System.Drawing.Point(6, 17)
        Me.lblWork_orders_details_plan_cycle_time_head1.Name = "lblWork_orders_details_plan_cycle_time_head1"
        Me.lblWork_orders_details_plan_cycle_time_head1.Size = New System.Drawing.Size(99, 18)
        Me.lblWork_orders_details_plan_cycle_time_head1.TabIndex = 31
        Me.lblWork_orders_details_plan_cycle_time_head1.Text = "Planned"
        '
        'lblWork_orders_details_plan_cycle_time
        '
        Me.lblWork_orders_details_plan_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_plan_cycle_time.Location = New System.Drawing.Point(9, 39)
        Me.lblWork_orders_details_plan_cycle_time.Name = "lblWork_orders_details_plan_cycle_time"
        Me.lblWork_orders_details_plan_cycle_time.Size = New System.Drawing.Size(82, 20)
        Me.lblWork_orders_details_plan_cycle_time.TabIndex = 23
        Me.lblWork_orders_details_plan_cycle_time.Text = "8,572"
        '
        'lblWork_orders_details_real_cycle_time
        '
        Me.lblWork_orders_details_real_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_real_cycle_time.Location = New System.Drawing.Point(114, 39)
        Me.lblWork_orders_details_real_cycle_time.Name = "lblWork_orders_details_real_cycle_time"
        Me.lblWork_orders_details_real_cycle_time.Size = New System.Drawing.Size(71, 20)
        Me.lblWork_orders_details_real_cycle_time.TabIndex = 21
        Me.lblWork_orders_details_real_cycle_time.Text = "8,572"
        '
        'lblWork_orders_details_real_cycle_time_head
        '
        Me.lblWork_orders_details_real_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_real_cycle_time_head.Location = New System.Drawing.Point(111, 17)
        Me.lblWork_orders_details_real_cycle_time_head.Name = "lblWork_orders_details_real_cycle_time_head"
        Me.lblWork_orders_details_real_cycle_time_head.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_orders_details_real_cycle_time_head.TabIndex = 20
        Me.lblWork_orders_details_real_cycle_time_head.Text = "Real"
        '
        'gpbWork_order_details_scrap
        '
        Me.gpbWork_order_details_scrap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order_details_scrap.Controls.Add(Me.lblWork_order_details_scrap_procent_head)
        Me.gpbWork_order_details_scrap.Controls.Add(Me.lblWork_order_details_scrap_procent)
        Me.gpbWork_order_details_scrap.Controls.Add(Me.lblWork_order_details_scrap_no_head)
        Me.gpbWork_order_details_scrap.Controls.Add(Me.lblWork_order_details_scrap_no)
        Me.gpbWork_order_details_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_scrap.Location = New System.Drawing.Point(421, 247)
        Me.gpbWork_order_details_scrap.Name = "gpbWork_order_details_scrap"
        Me.gpbWork_order_details_scrap.Size = New System.Drawing.Size(203, 116)
        Me.gpbWork_order_details_scrap.TabIndex = 33
        Me.gpbWork_order_details_scrap.TabStop = False
        Me.gpbWork_order_details_scrap.Text = "Scrap"
        '
        'lblWork_order_details_scrap_procent_head
        '
        Me.lblWork_order_details_scrap_procent_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_scrap_procent_head.Location = New System.Drawing.Point(113, 17)
        Me.lblWork_order_details_scrap_procent_head.Name = "lblWork_order_details_scrap_procent_head"
        Me.lblWork_order_details_scrap_procent_head.Size = New System.Drawing.Size(74, 20)
        Me.lblWork_order_details_scrap_procent_head.TabIndex = 33
        Me.lblWork_order_details_scrap_procent_head.Text = "%"
        '
        'lblWork_order_details_scrap_procent
        '
        Me.lblWork_order_details_scrap_procent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_scrap_procent.Location = New System.Drawing.Point(115, 39)
        Me.lblWork_order_details_scrap_procent.Name = "lblWork_order_details_scrap_procent"
        Me.lblWork_order_details_scrap_procent.Size = New System.Drawing.Size(46, 20)
        Me.lblWork_order_details_scrap_procent.TabIndex = 32
        Me.lblWork_order_details_scrap_procent.Text = "100"
        '
        'lblWork_order_details_scrap_no_head
        '
        Me.lblWork_order_details_scrap_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_scrap_no_head.Location = New System.Drawing.Point(6, 17)
        Me.lblWork_order_details_scrap_no_head.Name = "lblWork_order_details_scrap_no_head"
        Me.lblWork_order_details_scrap_no_head.Size = New System.Drawing.Size(140, 20)
        Me.lblWork_order_details_scrap_no_head.TabIndex = 31
        Me.lblWork_order_details_scrap_no_head.Text = "Quantity"
        '
        'lblWork_order_details_scrap_no
        '
        Me.lblWork_order_details_scrap_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_scrap_no.Location = New System.Drawing.Point(6, 39)
        Me.lblWork_order_details_scrap_no.Name = "lblWork_order_details_scrap_no"
        Me.lblWork_order_details_scrap_no.Size = New System.Drawing.Size(46, 20)
        Me.lblWork_order_details_scrap_no.TabIndex = 23
        Me.lblWork_order_details_scrap_no.Text = "100"
        '
        'gpbWork_order_details_time
        '
        Me.gpbWork_order_details_time.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpWorkorder_details.SetColumnSpan(Me.gpbWork_order_details_time, 2)
        Me.gpbWork_order_details_time.Controls.Add(Me.lblWork_order_details_total_run_time)
        Me.gpbWork_order_details_time.Controls.Add(Me.lblWork_order_details_total_run_time_head)
        Me.gpbWork_order_details_time.Controls.Add(Me.lblWork_order_details_total_stop_time)
        Me.gpbWork_order_details_time.Controls.Add(Me.lblWork_order_details_total_stop_time_head)
        Me.gpbWork_order_details_time.Controls.Add(Me.lblWork_order_details_total_time)
        Me.gpbWork_order_details_time.Controls.Add(Me.lblWork_order_details_total_time_head)
        Me.gpbWork_order_details_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_time.Location = New System.Drawing.Point(421, 125)
        Me.gpbWork_order_details_time.Name = "gpbWork_order_details_time"
        Me.gpbWork_order_details_time.Size = New System.Drawing.Size(413, 116)
        Me.gpbWork_order_details_time.TabIndex = 78
        Me.gpbWork_order_details_time.TabStop = False
        Me.gpbWork_order_details_time.Text = "Time"
        '
        'lblWork_order_details_total_run_time
        '
        Me.lblWork_order_details_total_run_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_total_run_time.Location = New System.Drawing.Point(7, 39)
        Me.lblWork_order_details_total_run_time.Name = "lblWork_order_details_total_run_time"
        Me.lblWork_order_details_total_run_time.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_total_run_time.TabIndex = 77
        Me.lblWork_order_details_total_run_time.Text = "3600"
        '
        'lblWork_order_details_total_run_time_head
        '
        Me.lblWork_order_details_total_run_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_total_run_time_head.Location = New System.Drawing.Point(5, 19)
        Me.lblWork_order_details_total_run_time_head.Name = "lblWork_order_details_total_run_time_head"
        Me.lblWork_order_details_total_run_time_head.Size = New System.Drawing.Size(123, 20)
        Me.lblWork_order_details_total_run_time_head.TabIndex = 76
        Me.lblWork_order_details_total_run_time_head.Text = "Total runtime"
        '
        'lblWork_order_details_total_stop_time
        '
        Me.lblWork_order_details_total_stop_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_total_stop_time.Location = New System.Drawing.Point(135, 39)
        Me.lblWork_order_details_total_stop_time.Name = "lblWork_order_details_total_stop_time"
        Me.lblWork_order_details_total_stop_time.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_total_stop_time.TabIndex = 75
        Me.lblWork_order_details_total_stop_time.Text = "3600"
        '
        'lblWork_order_details_total_stop_time_head
        '
        Me.lblWork_order_details_total_stop_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_total_stop_time_head.Location = New System.Drawing.Point(134, 19)
        Me.lblWork_order_details_total_stop_time_head.Name = "lblWork_order_details_total_stop_time_head"
        Me.lblWork_order_details_total_stop_time_head.Size = New System.Drawing.Size(123, 20)
        Me.lblWork_order_details_total_stop_time_head.TabIndex = 74
        Me.lblWork_order_details_total_stop_time_head.Text = "Total stoptime"
        '
        'lblWork_order_details_total_time
        '
        Me.lblWork_order_details_total_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_total_time.Location = New System.Drawing.Point(266, 39)
        Me.lblWork_order_details_total_time.Name = "lblWork_order_details_total_time"
        Me.lblWork_order_details_total_time.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_total_time.TabIndex = 73
        Me.lblWork_order_details_total_time.Text = "3600"
        '
        'lblWork_order_details_total_time_head
        '
        Me.lblWork_order_details_total_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_total_time_head.Location = New System.Drawing.Point(267, 19)
        Me.lblWork_order_details_total_time_head.Name = "lblWork_order_details_total_time_head"
        Me.lblWork_order_details_total_time_head.Size = New System.Drawing.Size(122, 20)
        Me.lblWork_order_details_total_time_head.TabIndex = 72
        Me.lblWork_order_details_total_time_head.Text = "Total time"
        '
        'gpbWork_order_details_TAK
        '
        Me.gpbWork_order_details_TAK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpWorkorder_details.SetColumnSpan(Me.gpbWork_order_details_TAK, 2)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_TAK)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_TAK_head)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_quality)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_quality_head)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_speed)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_speed_head)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_machine_eff)
        Me.gpbWork_order_details_TAK.Controls.Add(Me.lblWork_order_details_TAK_machine_eff_head)
        Me.gpbWork_order_details_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_TAK.Location = New System.Drawing.Point(3, 491)
        Me.gpbWork_order_details_TAK.Name = "gpbWork_order_details_TAK"
        Me.gpbWork_order_details_TAK.Size = New System.Drawing.Size(412, 116)
        Me.gpbWork_order_details_TAK.TabIndex = 36
        Me.gpbWork_order_details_TAK.TabStop = False
        Me.gpbWork_order_details_TAK.Text = "TAK"
        '
        'lblWork_order_details_TAK_TAK
        '
        Me.lblWork_order_details_TAK_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_TAK.Location = New System.Drawing.Point(5, 81)
        Me.lblWork_order_details_TAK_TAK.Name = "lblWork_order_details_TAK_TAK"
        Me.lblWork_order_details_TAK_TAK.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_TAK_TAK.TabIndex = 79
        Me.lblWork_order_details_TAK_TAK.Text = "100%"
        '
        'lblWork_order_details_TAK_TAK_head
        '
        Me.lblWork_order_details_TAK_TAK_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_TAK_head.Location = New System.Drawing.Point(6, 60)
        Me.lblWork_order_details_TAK_TAK_head.Name = "lblWork_order_details_TAK_TAK_head"
        Me.lblWork_order_details_TAK_TAK_head.Size = New System.Drawing.Size(122, 20)
        Me.lblWork_order_details_TAK_TAK_head.TabIndex = 78
        Me.lblWork_order_details_TAK_TAK_head.Text = "TAK"
        '
        'lblWork_order_details_TAK_quality
        '
        Me.lblWork_order_details_TAK_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_quality.Location = New System.Drawing.Point(271, 40)
        Me.lblWork_order_details_TAK_quality.Name = "lblWork_order_details_TAK_quality"
        Me.lblWork_order_details_TAK_quality.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_TAK_quality.TabIndex = 77
        Me.lblWork_order_details_TAK_quality.Text = "100%"
        '
        'lblWork_order_details_TAK_quality_head
        '
        Me.lblWork_order_details_TAK_quality_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_quality_head.Location = New System.Drawing.Point(269, 19)
        Me.lblWork_order_details_TAK_quality_head.Name = "lblWork_order_details_TAK_quality_head"
        Me.lblWork_order_details_TAK_quality_head.Size = New System.Drawing.Size(106, 20)
        Me.lblWork_order_details_TAK_quality_head.TabIndex = 76
        Me.lblWork_order_details_TAK_quality_head.Text = "Kvalitet"
        '
        'lblWork_order_details_TAK_speed
        '
        Me.lblWork_order_details_TAK_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_speed.Location = New System.Drawing.Point(162, 40)
        Me.lblWork_order_details_TAK_speed.Name = "lblWork_order_details_TAK_speed"
        Me.lblWork_order_details_TAK_speed.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_TAK_speed.TabIndex = 75
        Me.lblWork_order_details_TAK_speed.Text = "100%"
        '
        'lblWork_order_details_TAK_speed_head
        '
        Me.lblWork_order_details_TAK_speed_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_speed_head.Location = New System.Drawing.Point(161, 19)
        Me.lblWork_order_details_TAK_speed_head.Name = "lblWork_order_details_TAK_speed_head"
        Me.lblWork_order_details_TAK_speed_head.Size = New System.Drawing.Size(104, 20)
        Me.lblWork_order_details_TAK_speed_head.TabIndex = 74
        Me.lblWork_order_details_TAK_speed_head.Text = "Hastighet"
        '
        'lblWork_order_details_TAK_machine_eff
        '
        Me.lblWork_order_details_TAK_machine_eff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_machine_eff.Location = New System.Drawing.Point(5, 40)
        Me.lblWork_order_details_TAK_machine_eff.Name = "lblWork_order_details_TAK_machine_eff"
        Me.lblWork_order_details_TAK_machine_eff.Size = New System.Drawing.Size(83, 20)
        Me.lblWork_order_details_TAK_machine_eff.TabIndex = 73
        Me.lblWork_order_details_TAK_machine_eff.Text = "100%"
        '
        'lblWork_order_details_TAK_machine_eff_head
        '
        Me.lblWork_order_details_TAK_machine_eff_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_TAK_machine_eff_head.Location = New System.Drawing.Point(6, 19)
        Me.lblWork_order_details_TAK_machine_eff_head.Name = "lblWork_order_details_TAK_machine_eff_head"
        Me.lblWork_order_details_TAK_machine_eff_head.Size = New System.Drawing.Size(150, 20)
        Me.lblWork_order_details_TAK_machine_eff_head.TabIndex = 72
        Me.lblWork_order_details_TAK_machine_eff_head.Text = "Maskinutnyttjande"
        '
        'gpbWork_order_details_quantity
        '
        Me.gpbWork_order_details_quantity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpWorkorder_details.SetColumnSpan(Me.gpbWork_order_details_quantity, 2)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_plan_qty_head)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_plan_qty)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_man_qty)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_good_qty_order_head)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_man_qty_head)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_good_qty_order)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_rest_qty_head)
        Me.gpbWork_order_details_quantity.Controls.Add(Me.lblWork_orders_details_rest_qty)
        Me.gpbWork_order_details_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_quantity.Location = New System.Drawing.Point(421, 3)
        Me.gpbWork_order_details_quantity.Name = "gpbWork_order_details_quantity"
        Me.gpbWork_order_details_quantity.Size = New System.Drawing.Size(413, 116)
        Me.gpbWork_order_details_quantity.TabIndex = 78
        Me.gpbWork_order_details_quantity.TabStop = False
        Me.gpbWork_order_details_quantity.Text = "Quantity"
        '
        'lblWork_orders_details_plan_qty_head
        '
        Me.lblWork_orders_details_plan_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_plan_qty_head.Location = New System.Drawing.Point(5, 19)
        Me.lblWork_orders_details_plan_qty_head.Name = "lblWork_orders_details_plan_qty_head"
        Me.lblWork_orders_details_plan_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_plan_qty_head.TabIndex = 12
        Me.lblWork_orders_details_plan_qty_head.Text = "Planned quantity"
        '
        'lblWork_orders_details_plan_qty
        '
        Me.lblWork_orders_details_plan_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_plan_qty.Location = New System.Drawing.Point(5, 39)
        Me.lblWork_orders_details_plan_qty.Name = "lblWork_orders_details_plan_qty"
        Me.lblWork_orders_details_plan_qty.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_plan_qty.TabIndex = 13
        Me.lblWork_orders_details_plan_qty.Text = "500000"
        '
        'lblWork_orders_details_man_qty
        '
        Me.lblWork_orders_details_man_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_man_qty.Location = New System.Drawing.Point(201, 85)
        Me.lblWork_orders_details_man_qty.Name = "lblWork_orders_details_man_qty"
        Me.lblWork_orders_details_man_qty.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_man_qty.TabIndex = 38
        Me.lblWork_orders_details_man_qty.Text = "100000"
        '
        'lblWork_orders_details_good_qty_order_head
        '
        Me.lblWork_orders_details_good_qty_order_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_good_qty_order_head.Location = New System.Drawing.Point(201, 19)
        Me.lblWork_orders_details_good_qty_order_head.Name = "lblWork_orders_details_good_qty_order_head"
        Me.lblWork_orders_details_good_qty_order_head.Size = New System.Drawing.Size(166, 20)
        Me.lblWork_orders_details_good_qty_order_head.TabIndex = 14
        Me.lblWork_orders_details_good_qty_order_head.Text = "Good quantity"
        '
        'lblWork_orders_details_man_qty_head
        '
        Me.lblWork_orders_details_man_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_man_qty_head.Location = New System.Drawing.Point(201, 65)
        Me.lblWork_orders_details_man_qty_head.Name = "lblWork_orders_details_man_qty_head"
        Me.lblWork_orders_details_man_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_man_qty_head.TabIndex = 37
        Me.lblWork_orders_details_man_qty_head.Text = "Manuell quantity"
        '
        'lblWork_orders_details_good_qty_order
        '
        Me.lblWork_orders_details_good_qty_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_good_qty_order.Location = New System.Drawing.Point(201, 39)
        Me.lblWork_orders_details_good_qty_order.Name = "lblWork_orders_details_good_qty_order"
        Me.lblWork_orders_details_good_qty_order.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_good_qty_order.TabIndex = 15
        Me.lblWork_orders_details_good_qty_order.Text = "400000"
        '
        'lblWork_orders_details_rest_qty_head
        '
        Me.lblWork_orders_details_rest_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_rest_qty_head.Location = New System.Drawing.Point(5, 65)
        Me.lblWork_orders_details_rest_qty_head.Name = "lblWork_orders_details_rest_qty_head"
        Me.lblWork_orders_details_rest_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_rest_qty_head.TabIndex = 18
        Me.lblWork_orders_details_rest_qty_head.Text = "Rest quantity"
        '
        'lblWork_orders_details_rest_qty
        '
        Me.lblWork_orders_details_rest_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_rest_qty.Location = New System.Drawing.Point(5, 85)
        Me.lblWork_orders_details_rest_qty.Name = "lblWork_orders_details_rest_qty"
        Me.lblWork_orders_details_rest_qty.Size = New System.Drawing.Size(163, 20)
        Me.lblWork_orders_details_rest_qty.TabIndex = 19
        Me.lblWork_orders_details_rest_qty.Text = "100000"
        '
        'gpbwork_order_details
        '
        Me.gpbwork_order_details.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbwork_order_details.BackColor = System.Drawing.Color.Transparent
        Me.gpbwork_order_details.Controls.Add(Me.picWork_order_detail)
        Me.gpbwork_order_details.Controls.Add(Me.lblWork_order_details_head)
        Me.gpbwork_order_details.Location = New System.Drawing.Point(1, 1)
        Me.gpbwork_order_details.Name = "gpbwork_order_details"
        Me.gpbwork_order_details.Size = New System.Drawing.Size(1002, 35)
        Me.gpbwork_order_details.TabIndex = 77
        Me.gpbwork_order_details.TabStop = False
        '
        'picWork_order_detail
        '
        Me.picWork_order_detail.Image = CType(resources.GetObject("picWork_order_detail.Image"), System.Drawing.Image)
        Me.picWork_order_detail.Location = New System.Drawing.Point(8, 8)
        Me.picWork_order_detail.Name = "picWork_order_detail"
        Me.picWork_order_detail.Size = New System.Drawing.Size(24, 25)
        Me.picWork_order_detail.TabIndex = 1
        Me.picWork_order_detail.TabStop = False
        '
        'lblWork_order_details_head
        '
        Me.lblWork_order_details_head.AutoSize = True
        Me.lblWork_order_details_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_head.Location = New System.Drawing.Point(34, 10)
        Me.lblWork_order_details_head.Name = "lblWork_order_details_head"
        Me.lblWork_order_details_head.Size = New System.Drawing.Size(150, 20)
        Me.lblWork_order_details_head.TabIndex = 0
        Me.lblWork_order_details_head.Text = "Workorder details"
        '
        'tabpWork_order_p_r_f
        '
        Me.tabpWork_order_p_r_f.Controls.Add(Me.tblpWorkorder)
        Me.tabpWork_order_p_r_f.Controls.Add(Me.gpbWork_order_p_r_f_head)
        Me.tabpWork_order_p_r_f.Location = New System.Drawing.Point(4, 22)
        Me.tabpWork_order_p_r_f.Name = "tabpWork_order_p_r_f"
        Me.tabpWork_order_p_r_f.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWork_order_p_r_f.Size = New System.Drawing.Size(1000, 656)
        Me.tabpWork_order_p_r_f.TabIndex = 26
        Me.tabpWork_order_p_r_f.Text = "Work order"
        Me.tabpWork_order_p_r_f.UseVisualStyleBackColor = True
        '
        'tblpWorkorder
        '
        Me.tblpWorkorder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpWorkorder.BackColor = System.Drawing.Color.Transparent
        Me.tblpWorkorder.ColumnCount = 1
        Me.tblpWorkorder.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpWorkorder.Controls.Add(Me.gpbWork_order_p_r_f_finished, 0, 2)
        Me.tblpWorkorder.Controls.Add(Me.gpbWork_order_p_r_f_running, 0, 1)
        Me.tblpWorkorder.Controls.Add(Me.gpbWork_order_p_r_f_planned, 0, 0)
        Me.tblpWorkorder.Location = New System.Drawing.Point(166, 42)
        Me.tblpWorkorder.Name = "tblpWorkorder"
        Me.tblpWorkorder.RowCount = 3
        Me.tblpWorkorder.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.tblpWorkorder.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.tblpWorkorder.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.tblpWorkorder.Size = New System.Drawing.Size(828, 603)
        Me.tblpWorkorder.TabIndex = 89
        '
        'gpbWork_order_p_r_f_finished
        '
        Me.gpbWork_order_p_r_f_finished.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order_p_r_f_finished.Controls.Add(Me.lblWork_order_p_r_f_finished_head)
        Me.gpbWork_order_p_r_f_finished.Controls.Add(Me.dgvWork_order_p_r_f_finished)
        Me.gpbWork_order_p_r_f_finished.Location = New System.Drawing.Point(3, 399)
        Me.gpbWork_order_p_r_f_finished.Name = "gpbWork_order_p_r_f_finished"
        Me.gpbWork_order_p_r_f_finished.Size = New System.Drawing.Size(822, 201)
        Me.gpbWork_order_p_r_f_finished.TabIndex = 88
        Me.gpbWork_order_p_r_f_finished.TabStop = False
        Me.gpbWork_order_p_r_f_finished.Visible = False
        '
        'lblWork_order_p_r_f_finished_head
        '
        Me.lblWork_order_p_r_f_finished_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblWork_order_p_r_f_finished_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_p_r_f_finished_head.Location = New System.Drawing.Point(6, 14)
        Me.lblWork_order_p_r_f_finished_head.Name = "lblWork_order_p_r_f_finished_head"
        Me.lblWork_order_p_r_f_finished_head.Size = New System.Drawing.Size(808, 20)
        Me.lblWork_order_p_r_f_finished_head.TabIndex = 135
        Me.lblWork_order_p_r_f_finished_head.Text = "Finished order"
        Me.lblWork_order_p_r_f_finished_head.Visible = False
        '
        'dgvWork_order_p_r_f_finished
        '
        Me.dgvWork_order_p_r_f_finished.AllowUserToAddRows = False
        Me.dgvWork_order_p_r_f_finished.AllowUserToDeleteRows = False
        Me.dgvWork_order_p_r_f_finished.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvWork_order_p_r_f_finished.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWork_order_p_r_f_finished.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWork_order_p_r_f_finished.Location = New System.Drawing.Point(10, 37)
        Me.dgvWork_order_p_r_f_finished.Name = "dgvWork_order_p_r_f_finished"
        Me.dgvWork_order_p_r_f_finished.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWork_order_p_r_f_finished.Size = New System.Drawing.Size(806, 150)
        Me.dgvWork_order_p_r_f_finished.TabIndex = 15
        Me.dgvWork_order_p_r_f_finished.Visible = False
        '
        'gpbWork_order_p_r_f_running
        '
        Me.gpbWork_order_p_r_f_running.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order_p_r_f_running.Controls.Add(Me.lblWork_order_p_r_f_running_head)
        Me.gpbWork_order_p_r_f_running.Controls.Add(Me.dgvWork_order_p_r_f_running)
        Me.gpbWork_order_p_r_f_running.Location = New System.Drawing.Point(3, 201)
        Me.gpbWork_order_p_r_f_running.Name = "gpbWork_order_p_r_f_running"
        Me.gpbWork_order_p_r_f_running.Size = New System.Drawing.Size(822, 192)
        Me.gpbWork_order_p_r_f_running.TabIndex = 87
        Me.gpbWork_order_p_r_f_running.TabStop = False
        Me.gpbWork_order_p_r_f_running.Visible = False
        '
        'lblWork_order_p_r_f_running_head
        '
        Me.lblWork_order_p_r_f_running_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblWork_order_p_r_f_running_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_p_r_f_running_head.Location = New System.Drawing.Point(6, 14)
        Me.lblWork_order_p_r_f_running_head.Name = "lblWork_order_p_r_f_running_head"
        Me.lblWork_order_p_r_f_running_head.Size = New System.Drawing.Size(810, 20)
        Me.lblWork_order_p_r_f_running_head.TabIndex = 135
        Me.lblWork_order_p_r_f_running_head.Text = "Running order"
        Me.lblWork_order_p_r_f_running_head.Visible = False
        '
        'dgvWork_order_p_r_f_running
        '
        Me.dgvWork_order_p_r_f_running.AllowUserToAddRows = False
        Me.dgvWork_order_p_r_f_running.AllowUserToDeleteRows = False
        Me.dgvWork_order_p_r_f_running.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvWork_order_p_r_f_running.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWork_order_p_r_f_running.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWork_order_p_r_f_running.Location = New System.Drawing.Point(10, 37)
        Me.dgvWork_order_p_r_f_running.Name = "dgvWork_order_p_r_f_running"
        Me.dgvWork_order_p_r_f_running.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWork_order_p_r_f_running.Size = New System.Drawing.Size(806, 150)
        Me.dgvWork_order_p_r_f_running.TabIndex = 15
        Me.dgvWork_order_p_r_f_running.Visible = False
        '
        'gpbWork_order_p_r_f_planned
        '
        Me.gpbWork_order_p_r_f_planned.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order_p_r_f_planned.Controls.Add(Me.lblWork_order_p_r_f_planned_head)
        Me.gpbWork_order_p_r_f_planned.Controls.Add(Me.dgvWork_order_p_r_f_planned)
        Me.gpbWork_order_p_r_f_planned.Location = New System.Drawing.Point(3, 3)
        Me.gpbWork_order_p_r_f_planned.Name = "gpbWork_order_p_r_f_planned"
        Me.gpbWork_order_p_r_f_planned.Size = New System.Drawing.Size(822, 192)
        Me.gpbWork_order_p_r_f_planned.TabIndex = 86
        Me.gpbWork_order_p_r_f_planned.TabStop = False
        Me.gpbWork_order_p_r_f_planned.Visible = False
        '
        'lblWork_order_p_r_f_planned_head
        '
        Me.lblWork_order_p_r_f_planned_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblWork_order_p_r_f_planned_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_p_r_f_planned_head.Location = New System.Drawing.Point(6, 14)
        Me.lblWork_order_p_r_f_planned_head.Name = "lblWork_order_p_r_f_planned_head"
        Me.lblWork_order_p_r_f_planned_head.Size = New System.Drawing.Size(728, 20)
        Me.lblWork_order_p_r_f_planned_head.TabIndex = 135
        Me.lblWork_order_p_r_f_planned_head.Text = "Planned order"
        Me.lblWork_order_p_r_f_planned_head.Visible = False
        '
        'dgvWork_order_p_r_f_planned
        '
        Me.dgvWork_order_p_r_f_planned.AllowUserToAddRows = False
        Me.dgvWork_order_p_r_f_planned.AllowUserToDeleteRows = False
        Me.dgvWork_order_p_r_f_planned.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvWork_order_p_r_f_planned.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWork_order_p_r_f_planned.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWork_order_p_r_f_planned.Location = New System.Drawing.Point(10, 37)
        Me.dgvWork_order_p_r_f_planned.Name = "dgvWork_order_p_r_f_planned"
        Me.dgvWork_order_p_r_f_planned.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWork_order_p_r_f_planned.Size = New System.Drawing.Size(806, 150)
        Me.dgvWork_order_p_r_f_planned.TabIndex = 15
        Me.dgvWork_order_p_r_f_planned.Visible = False
        '
        'gpbWork_order_p_r_f_head
        '
        Me.gpbWork_order_p_r_f_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order_p_r_f_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbWork_order_p_r_f_head.Controls.Add(Me.picWork_order_p_r_f)
        Me.gpbWork_order_p_r_f_head.Controls.Add(Me.lblWork_order_p_r_f)
        Me.gpbWork_order_p_r_f_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbWork_order_p_r_f_head.Name = "gpbWork_order_p_r_f_head"
        Me.gpbWork_order_p_r_f_head.Size = New System.Drawing.Size(999, 35)
        Me.gpbWork_order_p_r_f_head.TabIndex = 78
        Me.gpbWork_order_p_r_f_head.TabStop = False
        '
        'picWork_order_p_r_f
        '
        Me.picWork_order_p_r_f.Image = CType(resources.GetObject("picWork_order_p_r_f.Image"), System.Drawing.Image)
        Me.picWork_order_p_r_f.Location = New System.Drawing.Point(8, 8)
        Me.picWork_order_p_r_f.Name = "picWork_order_p_r_f"
        Me.picWork_order_p_r_f.Size = New System.Drawing.Size(24, 25)
        Me.picWork_order_p_r_f.TabIndex = 1
        Me.picWork_order_p_r_f.TabStop = False
        '
        'lblWork_order_p_r_f
        '
        Me.lblWork_order_p_r_f.AutoSize = True
        Me.lblWork_order_p_r_f.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_p_r_f.Location = New System.Drawing.Point(34, 10)
        Me.lblWork_order_p_r_f.Name = "lblWork_order_p_r_f"
        Me.lblWork_order_p_r_f.Size = New System.Drawing.Size(92, 20)
        Me.lblWork_order_p_r_f.TabIndex = 0
        Me.lblWork_order_p_r_f.Text = "Workorder"
        '
        'tabpMachine_settings
        '
        Me.tabpMachine_settings.Controls.Add(Me.TableLayoutPanel5)
        Me.tabpMachine_settings.Controls.Add(Me.gbxMachine_calendar)
        Me.tabpMachine_settings.Controls.Add(Me.gpbMachine_s_change)
        Me.tabpMachine_settings.Controls.Add(Me.btnMachine_s_cancel)
        Me.tabpMachine_settings.Controls.Add(Me.btnMachine_s_save)
        Me.tabpMachine_settings.Controls.Add(Me.gpbMachine_settings_head)
        Me.tabpMachine_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_settings.Name = "tabpMachine_settings"
        Me.tabpMachine_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_settings.Size = New System.Drawing.Size(1000, 656)
        Me.tabpMachine_settings.TabIndex = 12
        Me.tabpMachine_settings.Text = "Machine settings"
        Me.tabpMachine_settings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 6
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_alarm_on_drec, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_alarm_on_stop, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_pager, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_order_ready, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_machine_block, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_alarm_email, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbMachine_s_alarm_sms, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.gbxMachine_settings_escalation, 0, 4)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(167, 34)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(826, 378)
        Me.TableLayoutPanel5.TabIndex = 90
        '
        'gpbMachine_s_alarm_on_drec
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_alarm_on_drec, 2)
        Me.gpbMachine_s_alarm_on_drec.Controls.Add(Me.cbxMachine_s_alarm_on_drec)
        Me.gpbMachine_s_alarm_on_drec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_alarm_on_drec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_alarm_on_drec.Location = New System.Drawing.Point(3, 3)
        Me.gpbMachine_s_alarm_on_drec.Name = "gpbMachine_s_alarm_on_drec"
        Me.gpbMachine_s_alarm_on_drec.Size = New System.Drawing.Size(268, 39)
        Me.gpbMachine_s_alarm_on_drec.TabIndex = 1
        Me.gpbMachine_s_alarm_on_drec.TabStop = False
        Me.gpbMachine_s_alarm_on_drec.Text = "Alarm on no data from machine"
        '
        'cbxMachine_s_alarm_on_drec
        '
        Me.cbxMachine_s_alarm_on_drec.AutoSize = True
        Me.cbxMachine_s_alarm_on_drec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_s_alarm_on_drec.Location = New System.Drawing.Point(15, 19)
        Me.cbxMachine_s_alarm_on_drec.Name = "cbxMachine_s_alarm_on_drec"
        Me.cbxMachine_s_alarm_on_drec.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_s_alarm_on_drec.TabIndex = 101
        Me.cbxMachine_s_alarm_on_drec.Text = "on/off"
        Me.cbxMachine_s_alarm_on_drec.UseVisualStyleBackColor = True
        '
        'gpbMachine_s_alarm_on_stop
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_alarm_on_stop, 2)
        Me.gpbMachine_s_alarm_on_stop.Controls.Add(Me.cbxMachine_s_alarm_on_stop)
        Me.gpbMachine_s_alarm_on_stop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_alarm_on_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_alarm_on_stop.Location = New System.Drawing.Point(277, 3)
        Me.gpbMachine_s_alarm_on_stop.Name = "gpbMachine_s_alarm_on_stop"
        Me.gpbMachine_s_alarm_on_stop.Size = New System.Drawing.Size(268, 39)
        Me.gpbMachine_s_alarm_on_stop.TabIndex = 200
        Me.gpbMachine_s_alarm_on_stop.TabStop = False
        Me.gpbMachine_s_alarm_on_stop.Text = "Alarm on stop"
        '
        'cbxMachine_s_alarm_on_stop
        '
        Me.cbxMachine_s_alarm_on_stop.AutoSize = True
        Me.cbxMachine_s_alarm_on_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_s_alarm_on_stop.Location = New System.Drawing.Point(20, 19)
        Me.cbxMachine_s_alarm_on_stop.Name = "cbxMachine_s_alarm_on_stop"
        Me.cbxMachine_s_alarm_on_stop.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_s_alarm_on_stop.TabIndex = 201
        Me.cbxMachine_s_alarm_on_stop.Text = "on/off"
        Me.cbxMachine_s_alarm_on_stop.UseVisualStyleBackColor = True
        '
        'gpbMachine_s_pager
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_pager, 6)
        Me.gpbMachine_s_pager.Controls.Add(Me.cmbMachine_s_pager_group)
        Me.gpbMachine_s_pager.Controls.Add(Me.cmbMachine_s_pager_id)
        Me.gpbMachine_s_pager.Controls.Add(Me.lblMachine_s_pager_group)
        Me.gpbMachine_s_pager.Controls.Add(Me.lblMachine_s_pager_id)
        Me.gpbMachine_s_pager.Controls.Add(Me.cbxMachine_s_pager_on_off)
        Me.gpbMachine_s_pager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_pager.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_pager.Location = New System.Drawing.Point(3, 223)
        Me.gpbMachine_s_pager.Name = "gpbMachine_s_pager"
        Me.gpbMachine_s_pager.Size = New System.Drawing.Size(820, 47)
        Me.gpbMachine_s_pager.TabIndex = 700
        Me.gpbMachine_s_pager.TabStop = False
        Me.gpbMachine_s_pager.Text = "Pager"
        '
        'cmbMachine_s_pager_group
        '
        Me.cmbMachine_s_pager_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_s_pager_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMachine_s_pager_group.FormattingEnabled = True
        Me.cmbMachine_s_pager_group.Location = New System.Drawing.Point(248, 17)
        Me.cmbMachine_s_pager_group.Name = "cmbMachine_s_pager_group"
        Me.cmbMachine_s_pager_group.Size = New System.Drawing.Size(189, 21)
        Me.cmbMachine_s_pager_group.TabIndex = 702
        '
        'cmbMachine_s_pager_id
        '
        Me.cmbMachine_s_pager_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_s_pager_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMachine_s_pager_id.FormattingEnabled = True
        Me.cmbMachine_s_pager_id.Location = New System.Drawing.Point(617, 16)
        Me.cmbMachine_s_pager_id.Name = "cmbMachine_s_pager_id"
        Me.cmbMachine_s_pager_id.Size = New System.Drawing.Size(160, 21)
        Me.cmbMachine_s_pager_id.TabIndex = 703
        '
        'lblMachine_s_pager_group
        '
        Me.lblMachine_s_pager_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_pager_group.Location = New System.Drawing.Point(80, 19)
        Me.lblMachine_s_pager_group.Name = "lblMachine_s_pager_group"
        Me.lblMachine_s_pager_group.Size = New System.Drawing.Size(162, 19)
        Me.lblMachine_s_pager_group.TabIndex = 6
        Me.lblMachine_s_pager_group.Text = "Pager group"
        '
        'lblMachine_s_pager_id
        '
        Me.lblMachine_s_pager_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_pager_id.Location = New System.Drawing.Point(446, 19)
        Me.lblMachine_s_pager_id.Name = "lblMachine_s_pager_id"
        Me.lblMachine_s_pager_id.Size = New System.Drawing.Size(162, 19)
        Me.lblMachine_s_pager_id.TabIndex = 4
        Me.lblMachine_s_pager_id.Text = "Pager id"
        '
        'cbxMachine_s_pager_on_off
        '
        Me.cbxMachine_s_pager_on_off.AutoSize = True
        Me.cbxMachine_s_pager_on_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_s_pager_on_off.Location = New System.Drawing.Point(16, 18)
        Me.cbxMachine_s_pager_on_off.Name = "cbxMachine_s_pager_on_off"
        Me.cbxMachine_s_pager_on_off.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_s_pager_on_off.TabIndex = 701
        Me.cbxMachine_s_pager_on_off.Text = "on/off"
        Me.cbxMachine_s_pager_on_off.UseVisualStyleBackColor = True
        '
        'gpbMachine_s_order_ready
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_order_ready, 6)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.txtMachine_s_order_ready_min)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.lblMachine_s_order_ready_min)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.cmbMachine_s_order_ready_pager_id)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.cmbMachine_s_order_ready_pager_group)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.lblMachine_s_order_ready_pager_id)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.lblMachine_s_order_ready_pager_group)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.txtMachine_s_order_ready_email)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.lblMachine_s_order_ready_email)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.txtMachine_s_order_ready_sms)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.lblMachine_s_order_ready_sms)
        Me.gpbMachine_s_order_ready.Controls.Add(Me.cbxMachine_s_order_ready_on_off)
        Me.gpbMachine_s_order_ready.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_order_ready.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_order_ready.Location = New System.Drawing.Point(3, 148)
        Me.gpbMachine_s_order_ready.Name = "gpbMachine_s_order_ready"
        Me.gpbMachine_s_order_ready.Size = New System.Drawing.Size(820, 69)
        Me.gpbMachine_s_order_ready.TabIndex = 600
        Me.gpbMachine_s_order_ready.TabStop = False
        Me.gpbMachine_s_order_ready.Text = "Alarm on order ready"
        '
        'txtMachine_s_order_ready_min
        '
        Me.txtMachine_s_order_ready_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachine_s_order_ready_min.Location = New System.Drawing.Point(708, 45)
        Me.txtMachine_s_order_ready_min.Name = "txtMachine_s_order_ready_min"
        Me.txtMachine_s_order_ready_min.Size = New System.Drawing.Size(67, 20)
        Me.txtMachine_s_order_ready_min.TabIndex = 606
    End Sub

End Class
