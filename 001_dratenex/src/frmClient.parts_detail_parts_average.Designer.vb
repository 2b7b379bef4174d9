Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblParts_detail_speed_head.Location = New System.Drawing.Point(75, 20)
        Me.lblParts_detail_speed_head.Name = "lblParts_detail_speed_head"
        Me.lblParts_detail_speed_head.Size = New System.Drawing.Size(63, 20)
        Me.lblParts_detail_speed_head.TabIndex = 74
        Me.lblParts_detail_speed_head.Text = "T[A]K"
        '
        'lblParts_detail_machine_eff
        '
        Me.lblParts_detail_machine_eff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_machine_eff.Location = New System.Drawing.Point(5, 40)
        Me.lblParts_detail_machine_eff.Name = "lblParts_detail_machine_eff"
        Me.lblParts_detail_machine_eff.Size = New System.Drawing.Size(64, 20)
        Me.lblParts_detail_machine_eff.TabIndex = 73
        Me.lblParts_detail_machine_eff.Text = "100%"
        '
        'lblParts_detail_machine_eff_head
        '
        Me.lblParts_detail_machine_eff_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_machine_eff_head.Location = New System.Drawing.Point(6, 20)
        Me.lblParts_detail_machine_eff_head.Name = "lblParts_detail_machine_eff_head"
        Me.lblParts_detail_machine_eff_head.Size = New System.Drawing.Size(63, 20)
        Me.lblParts_detail_machine_eff_head.TabIndex = 72
        Me.lblParts_detail_machine_eff_head.Text = "[T]AK"
        '
        'gpbParts_detail_scrap
        '
        Me.gpbParts_detail_scrap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_scrap.Controls.Add(Me.lblParts_detail_erp_scrap_qty_head)
        Me.gpbParts_detail_scrap.Controls.Add(Me.lblParts_detail_erp_scrap_qty)
        Me.gpbParts_detail_scrap.Controls.Add(Me.lblParts_detail_scrap_procent_head)
        Me.gpbParts_detail_scrap.Controls.Add(Me.lblParts_detail_scrap_procent)
        Me.gpbParts_detail_scrap.Controls.Add(Me.lblParts_detail_scrap_qty_head)
        Me.gpbParts_detail_scrap.Controls.Add(Me.lblParts_detail_scrap_qty)
        Me.gpbParts_detail_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_scrap.Location = New System.Drawing.Point(421, 267)
        Me.gpbParts_detail_scrap.Name = "gpbParts_detail_scrap"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_scrap, 2)
        Me.gpbParts_detail_scrap.Size = New System.Drawing.Size(413, 58)
        Me.gpbParts_detail_scrap.TabIndex = 135
        Me.gpbParts_detail_scrap.TabStop = False
        Me.gpbParts_detail_scrap.Text = "Scrap"
        '
        'lblParts_detail_erp_scrap_qty_head
        '
        Me.lblParts_detail_erp_scrap_qty_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_detail_erp_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_erp_scrap_qty_head.Location = New System.Drawing.Point(210, 17)
        Me.lblParts_detail_erp_scrap_qty_head.Name = "lblParts_detail_erp_scrap_qty_head"
        Me.lblParts_detail_erp_scrap_qty_head.Size = New System.Drawing.Size(202, 20)
        Me.lblParts_detail_erp_scrap_qty_head.TabIndex = 35
        Me.lblParts_detail_erp_scrap_qty_head.Text = "Erp quantity"
        '
        'lblParts_detail_erp_scrap_qty
        '
        Me.lblParts_detail_erp_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_erp_scrap_qty.Location = New System.Drawing.Point(210, 35)
        Me.lblParts_detail_erp_scrap_qty.Name = "lblParts_detail_erp_scrap_qty"
        Me.lblParts_detail_erp_scrap_qty.Size = New System.Drawing.Size(107, 20)
        Me.lblParts_detail_erp_scrap_qty.TabIndex = 34
        Me.lblParts_detail_erp_scrap_qty.Text = "100"
        '
        'lblParts_detail_scrap_procent_head
        '
        Me.lblParts_detail_scrap_procent_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_scrap_procent_head.Location = New System.Drawing.Point(116, 17)
        Me.lblParts_detail_scrap_procent_head.Name = "lblParts_detail_scrap_procent_head"
        Me.lblParts_detail_scrap_procent_head.Size = New System.Drawing.Size(74, 20)
        Me.lblParts_detail_scrap_procent_head.TabIndex = 33
        Me.lblParts_detail_scrap_procent_head.Text = "%"
        '
        'lblParts_detail_scrap_procent
        '
        Me.lblParts_detail_scrap_procent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_scrap_procent.Location = New System.Drawing.Point(116, 35)
        Me.lblParts_detail_scrap_procent.Name = "lblParts_detail_scrap_procent"
        Me.lblParts_detail_scrap_procent.Size = New System.Drawing.Size(74, 20)
        Me.lblParts_detail_scrap_procent.TabIndex = 32
        Me.lblParts_detail_scrap_procent.Text = "100"
        '
        'lblParts_detail_scrap_qty_head
        '
        Me.lblParts_detail_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_scrap_qty_head.Location = New System.Drawing.Point(6, 17)
        Me.lblParts_detail_scrap_qty_head.Name = "lblParts_detail_scrap_qty_head"
        Me.lblParts_detail_scrap_qty_head.Size = New System.Drawing.Size(140, 20)
        Me.lblParts_detail_scrap_qty_head.TabIndex = 31
        Me.lblParts_detail_scrap_qty_head.Text = "Quantity"
        '
        'lblParts_detail_scrap_qty
        '
        Me.lblParts_detail_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_scrap_qty.Location = New System.Drawing.Point(6, 35)
        Me.lblParts_detail_scrap_qty.Name = "lblParts_detail_scrap_qty"
        Me.lblParts_detail_scrap_qty.Size = New System.Drawing.Size(99, 20)
        Me.lblParts_detail_scrap_qty.TabIndex = 23
        Me.lblParts_detail_scrap_qty.Text = "100"
        '
        'gpbParts_detail_order_tool
        '
        Me.gpbParts_detail_order_tool.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_order_tool.Controls.Add(Me.lblParts_detail_mother_form)
        Me.gpbParts_detail_order_tool.Controls.Add(Me.lblParts_detail_mother_form_head)
        Me.gpbParts_detail_order_tool.Controls.Add(Me.lblParts_detail_tool_id)
        Me.gpbParts_detail_order_tool.Controls.Add(Me.lblParts_detail_tool_id_head)
        Me.gpbParts_detail_order_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_order_tool.Location = New System.Drawing.Point(3, 267)
        Me.gpbParts_detail_order_tool.Name = "gpbParts_detail_order_tool"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_order_tool, 2)
        Me.gpbParts_detail_order_tool.Size = New System.Drawing.Size(412, 58)
        Me.gpbParts_detail_order_tool.TabIndex = 137
        Me.gpbParts_detail_order_tool.TabStop = False
        Me.gpbParts_detail_order_tool.Text = "Tool"
        '
        'lblParts_detail_mother_form
        '
        Me.lblParts_detail_mother_form.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_mother_form.Location = New System.Drawing.Point(203, 34)
        Me.lblParts_detail_mother_form.Name = "lblParts_detail_mother_form"
        Me.lblParts_detail_mother_form.Size = New System.Drawing.Size(170, 20)
        Me.lblParts_detail_mother_form.TabIndex = 75
        Me.lblParts_detail_mother_form.Text = "Moder verktyg"
        '
        'lblParts_detail_mother_form_head
        '
        Me.lblParts_detail_mother_form_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_mother_form_head.Location = New System.Drawing.Point(199, 14)
        Me.lblParts_detail_mother_form_head.Name = "lblParts_detail_mother_form_head"
        Me.lblParts_detail_mother_form_head.Size = New System.Drawing.Size(171, 20)
        Me.lblParts_detail_mother_form_head.TabIndex = 74
        Me.lblParts_detail_mother_form_head.Text = "Moderform"
        '
        'lblParts_detail_tool_id
        '
        Me.lblParts_detail_tool_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_tool_id.Location = New System.Drawing.Point(5, 34)
        Me.lblParts_detail_tool_id.Name = "lblParts_detail_tool_id"
        Me.lblParts_detail_tool_id.Size = New System.Drawing.Size(172, 20)
        Me.lblParts_detail_tool_id.TabIndex = 73
        Me.lblParts_detail_tool_id.Text = "Verktyg 1"
        '
        'lblParts_detail_tool_id_head
        '
        Me.lblParts_detail_tool_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_tool_id_head.Location = New System.Drawing.Point(6, 14)
        Me.lblParts_detail_tool_id_head.Name = "lblParts_detail_tool_id_head"
        Me.lblParts_detail_tool_id_head.Size = New System.Drawing.Size(150, 20)
        Me.lblParts_detail_tool_id_head.TabIndex = 72
        Me.lblParts_detail_tool_id_head.Text = "Verktyg"
        '
        'gpbParts_detail_time
        '
        Me.gpbParts_detail_time.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_time.Controls.Add(Me.txtParts_detail_stoptime_during_prod_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_stoptime_during_prod_time_head)
        Me.gpbParts_detail_time.Controls.Add(Me.txtParts_detail_runtime_machine)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_runtime_machine_head)
        Me.gpbParts_detail_time.Controls.Add(Me.txtParts_detail_planned_cycle_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_planned_cycle_time_head)
        Me.gpbParts_detail_time.Controls.Add(Me.txtParts_detail_real_cycle_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_real_cycle_time_head)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_real_unit_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_plan_unit_time_head)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_real_unit_time_head)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_plan_unit_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_plan_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_plan_time_head)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_tot_time)
        Me.gpbParts_detail_time.Controls.Add(Me.lblParts_detail_tot_time_head)
        Me.gpbParts_detail_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_time.Location = New System.Drawing.Point(421, 108)
        Me.gpbParts_detail_time.Name = "gpbParts_detail_time"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_time, 2)
        Me.gpbParts_detail_time.Size = New System.Drawing.Size(413, 153)
        Me.gpbParts_detail_time.TabIndex = 133
        Me.gpbParts_detail_time.TabStop = False
        Me.gpbParts_detail_time.Text = "Time"
        '
        'txtParts_detail_stoptime_during_prod_time
        '
        Me.txtParts_detail_stoptime_during_prod_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_stoptime_during_prod_time.Location = New System.Drawing.Point(195, 123)
        Me.txtParts_detail_stoptime_during_prod_time.Name = "txtParts_detail_stoptime_during_prod_time"
        Me.txtParts_detail_stoptime_during_prod_time.Size = New System.Drawing.Size(71, 20)
        Me.txtParts_detail_stoptime_during_prod_time.TabIndex = 87
        Me.txtParts_detail_stoptime_during_prod_time.Text = "8,572"
        '
        'lblParts_detail_stoptime_during_prod_time_head
        '
        Me.lblParts_detail_stoptime_during_prod_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_stoptime_during_prod_time_head.Location = New System.Drawing.Point(8, 124)
        Me.lblParts_detail_stoptime_during_prod_time_head.Name = "lblParts_detail_stoptime_during_prod_time_head"
        Me.lblParts_detail_stoptime_during_prod_time_head.Size = New System.Drawing.Size(177, 20)
        Me.lblParts_detail_stoptime_during_prod_time_head.TabIndex = 86
        Me.lblParts_detail_stoptime_during_prod_time_head.Text = "Stoptime during prod. time"
        '
        'txtParts_detail_runtime_machine
        '
        Me.txtParts_detail_runtime_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_runtime_machine.Location = New System.Drawing.Point(195, 103)
        Me.txtParts_detail_runtime_machine.Name = "txtParts_detail_runtime_machine"
        Me.txtParts_detail_runtime_machine.Size = New System.Drawing.Size(71, 20)
        Me.txtParts_detail_runtime_machine.TabIndex = 85
        Me.txtParts_detail_runtime_machine.Text = "8,572"
        '
        'lblParts_detail_runtime_machine_head
        '
        Me.lblParts_detail_runtime_machine_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_runtime_machine_head.Location = New System.Drawing.Point(7, 104)
        Me.lblParts_detail_runtime_machine_head.Name = "lblParts_detail_runtime_machine_head"
        Me.lblParts_detail_runtime_machine_head.Size = New System.Drawing.Size(121, 20)
        Me.lblParts_detail_runtime_machine_head.TabIndex = 84
        Me.lblParts_detail_runtime_machine_head.Text = "Runtime machine"
        '
        'txtParts_detail_planned_cycle_time
        '
        Me.txtParts_detail_planned_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_planned_cycle_time.Location = New System.Drawing.Point(283, 37)
        Me.txtParts_detail_planned_cycle_time.Name = "txtParts_detail_planned_cycle_time"
        Me.txtParts_detail_planned_cycle_time.Size = New System.Drawing.Size(109, 20)
        Me.txtParts_detail_planned_cycle_time.TabIndex = 83
        Me.txtParts_detail_planned_cycle_time.Text = "1200"
        '
        'lblParts_detail_planned_cycle_time_head
        '
        Me.lblParts_detail_planned_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_planned_cycle_time_head.Location = New System.Drawing.Point(283, 17)
        Me.lblParts_detail_planned_cycle_time_head.Name = "lblParts_detail_planned_cycle_time_head"
        Me.lblParts_detail_planned_cycle_time_head.Size = New System.Drawing.Size(126, 20)
        Me.lblParts_detail_planned_cycle_time_head.TabIndex = 82
        Me.lblParts_detail_planned_cycle_time_head.Text = "Planned cycle time"
        '
        'txtParts_detail_real_cycle_time
        '
        Me.txtParts_detail_real_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_real_cycle_time.Location = New System.Drawing.Point(283, 75)
        Me.txtParts_detail_real_cycle_time.Name = "txtParts_detail_real_cycle_time"
        Me.txtParts_detail_real_cycle_time.Size = New System.Drawing.Size(77, 20)
        Me.txtParts_detail_real_cycle_time.TabIndex = 81
        Me.txtParts_detail_real_cycle_time.Text = "3"
        '
        'lblParts_detail_real_cycle_time_head
        '
        Me.lblParts_detail_real_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_real_cycle_time_head.Location = New System.Drawing.Point(283, 57)
        Me.lblParts_detail_real_cycle_time_head.Name = "lblParts_detail_real_cycle_time_head"
        Me.lblParts_detail_real_cycle_time_head.Size = New System.Drawing.Size(109, 20)
        Me.lblParts_detail_real_cycle_time_head.TabIndex = 80
        Me.lblParts_detail_real_cycle_time_head.Text = "Real cycle time"
        '
        'lblParts_detail_real_unit_time
        '
        Me.lblParts_detail_real_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_real_unit_time.Location = New System.Drawing.Point(154, 75)
        Me.lblParts_detail_real_unit_time.Name = "lblParts_detail_real_unit_time"
        Me.lblParts_detail_real_unit_time.Size = New System.Drawing.Size(71, 20)
        Me.lblParts_detail_real_unit_time.TabIndex = 21
        Me.lblParts_detail_real_unit_time.Text = "8,572"
        '
        'lblParts_detail_plan_unit_time_head
        '
        Me.lblParts_detail_plan_unit_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_plan_unit_time_head.Location = New System.Drawing.Point(154, 19)
        Me.lblParts_detail_plan_unit_time_head.Name = "lblParts_detail_plan_unit_time_head"
        Me.lblParts_detail_plan_unit_time_head.Size = New System.Drawing.Size(123, 18)
        Me.lblParts_detail_plan_unit_time_head.TabIndex = 31
        Me.lblParts_detail_plan_unit_time_head.Text = "Planned unit time"
        '
        'lblParts_detail_real_unit_time_head
        '
        Me.lblParts_detail_real_unit_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_real_unit_time_head.Location = New System.Drawing.Point(154, 57)
        Me.lblParts_detail_real_unit_time_head.Name = "lblParts_detail_real_unit_time_head"
        Me.lblParts_detail_real_unit_time_head.Size = New System.Drawing.Size(131, 20)
        Me.lblParts_detail_real_unit_time_head.TabIndex = 20
        Me.lblParts_detail_real_unit_time_head.Text = "Real unit time"
        '
        'lblParts_detail_plan_unit_time
        '
        Me.lblParts_detail_plan_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_plan_unit_time.Location = New System.Drawing.Point(154, 37)
        Me.lblParts_detail_plan_unit_time.Name = "lblParts_detail_plan_unit_time"
        Me.lblParts_detail_plan_unit_time.Size = New System.Drawing.Size(82, 20)
        Me.lblParts_detail_plan_unit_time.TabIndex = 23
        Me.lblParts_detail_plan_unit_time.Text = "8,572"
        '
        'lblParts_detail_plan_time
        '
        Me.lblParts_detail_plan_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_plan_time.Location = New System.Drawing.Point(7, 39)
        Me.lblParts_detail_plan_time.Name = "lblParts_detail_plan_time"
        Me.lblParts_detail_plan_time.Size = New System.Drawing.Size(83, 20)
        Me.lblParts_detail_plan_time.TabIndex = 79
        Me.lblParts_detail_plan_time.Text = "3600"
        '
        'lblParts_detail_plan_time_head
        '
        Me.lblParts_detail_plan_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_plan_time_head.Location = New System.Drawing.Point(5, 19)
        Me.lblParts_detail_plan_time_head.Name = "lblParts_detail_plan_time_head"
        Me.lblParts_detail_plan_time_head.Size = New System.Drawing.Size(145, 20)
        Me.lblParts_detail_plan_time_head.TabIndex = 78
        Me.lblParts_detail_plan_time_head.Text = "Plan time"
        '
        'lblParts_detail_tot_time
        '
        Me.lblParts_detail_tot_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_tot_time.Location = New System.Drawing.Point(6, 77)
        Me.lblParts_detail_tot_time.Name = "lblParts_detail_tot_time"
        Me.lblParts_detail_tot_time.Size = New System.Drawing.Size(83, 20)
        Me.lblParts_detail_tot_time.TabIndex = 73
        Me.lblParts_detail_tot_time.Text = "3600"
        '
        'lblParts_detail_tot_time_head
        '
        Me.lblParts_detail_tot_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_tot_time_head.Location = New System.Drawing.Point(5, 57)
        Me.lblParts_detail_tot_time_head.Name = "lblParts_detail_tot_time_head"
        Me.lblParts_detail_tot_time_head.Size = New System.Drawing.Size(156, 20)
        Me.lblParts_detail_tot_time_head.TabIndex = 72
        Me.lblParts_detail_tot_time_head.Text = "Total time"
        '
        'gpbParts_detail_quantity
        '
        Me.gpbParts_detail_quantity.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_quantity.Controls.Add(Me.txtParts_detail_machine_qty)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_machine_qty_head)
        Me.gpbParts_detail_quantity.Controls.Add(Me.txtParts_detail_machine_cycles)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_machine_cycles_head)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_planned_qty_head)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_planned_qty)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_good_qty_head)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_erp_qty)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_good_qty)
        Me.gpbParts_detail_quantity.Controls.Add(Me.lblParts_detail_erp_qty_head)
        Me.gpbParts_detail_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_quantity.Location = New System.Drawing.Point(421, 3)
        Me.gpbParts_detail_quantity.Name = "gpbParts_detail_quantity"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_quantity, 2)
        Me.gpbParts_detail_quantity.Size = New System.Drawing.Size(413, 99)
        Me.gpbParts_detail_quantity.TabIndex = 132
        Me.gpbParts_detail_quantity.TabStop = False
        Me.gpbParts_detail_quantity.Text = "Quantity"
        '
        'txtParts_detail_machine_qty
        '
        Me.txtParts_detail_machine_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_machine_qty.Location = New System.Drawing.Point(136, 76)
        Me.txtParts_detail_machine_qty.Name = "txtParts_detail_machine_qty"
        Me.txtParts_detail_machine_qty.Size = New System.Drawing.Size(163, 20)
        Me.txtParts_detail_machine_qty.TabIndex = 42
        Me.txtParts_detail_machine_qty.Text = "999999"
        '
        'lblParts_detail_machine_qty_head
        '
        Me.lblParts_detail_machine_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_machine_qty_head.Location = New System.Drawing.Point(134, 56)
        Me.lblParts_detail_machine_qty_head.Name = "lblParts_detail_machine_qty_head"
        Me.lblParts_detail_machine_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblParts_detail_machine_qty_head.TabIndex = 41
        Me.lblParts_detail_machine_qty_head.Text = "Machine produced qty"
        '
        'txtParts_detail_machine_cycles
        '
        Me.txtParts_detail_machine_cycles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_machine_cycles.Location = New System.Drawing.Point(5, 76)
        Me.txtParts_detail_machine_cycles.Name = "txtParts_detail_machine_cycles"
        Me.txtParts_detail_machine_cycles.Size = New System.Drawing.Size(163, 20)
        Me.txtParts_detail_machine_cycles.TabIndex = 40
        Me.txtParts_detail_machine_cycles.Text = "999999"
        '
        'lblParts_detail_machine_cycles_head
        '
        Me.lblParts_detail_machine_cycles_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_machine_cycles_head.Location = New System.Drawing.Point(6, 56)
        Me.lblParts_detail_machine_cycles_head.Name = "lblParts_detail_machine_cycles_head"
        Me.lblParts_detail_machine_cycles_head.Size = New System.Drawing.Size(163, 20)
        Me.lblParts_detail_machine_cycles_head.TabIndex = 39
        Me.lblParts_detail_machine_cycles_head.Text = "Machine cycles"
        '
        'lblParts_detail_planned_qty_head
        '
        Me.lblParts_detail_planned_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_planned_qty_head.Location = New System.Drawing.Point(5, 19)
        Me.lblParts_detail_planned_qty_head.Name = "lblParts_detail_planned_qty_head"
        Me.lblParts_detail_planned_qty_head.Size = New System.Drawing.Size(123, 20)
        Me.lblParts_detail_planned_qty_head.TabIndex = 12
        Me.lblParts_detail_planned_qty_head.Text = "Planned quantity"
        '
        'lblParts_detail_planned_qty
        '
        Me.lblParts_detail_planned_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_planned_qty.Location = New System.Drawing.Point(5, 36)
        Me.lblParts_detail_planned_qty.Name = "lblParts_detail_planned_qty"
        Me.lblParts_detail_planned_qty.Size = New System.Drawing.Size(125, 20)
        Me.lblParts_detail_planned_qty.TabIndex = 13
        Me.lblParts_detail_planned_qty.Text = "500000"
        '
        'lblParts_detail_good_qty_head
        '
        Me.lblParts_detail_good_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_good_qty_head.Location = New System.Drawing.Point(134, 19)
        Me.lblParts_detail_good_qty_head.Name = "lblParts_detail_good_qty_head"
        Me.lblParts_detail_good_qty_head.Size = New System.Drawing.Size(103, 20)
        Me.lblParts_detail_good_qty_head.TabIndex = 14
        Me.lblParts_detail_good_qty_head.Text = "Good quantity"
        '
        'lblParts_detail_erp_qty
        '
        Me.lblParts_detail_erp_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_erp_qty.Location = New System.Drawing.Point(243, 36)
        Me.lblParts_detail_erp_qty.Name = "lblParts_detail_erp_qty"
        Me.lblParts_detail_erp_qty.Size = New System.Drawing.Size(110, 20)
        Me.lblParts_detail_erp_qty.TabIndex = 38
        Me.lblParts_detail_erp_qty.Text = "100000"
        '
        'lblParts_detail_good_qty
        '
        Me.lblParts_detail_good_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_good_qty.Location = New System.Drawing.Point(136, 36)
        Me.lblParts_detail_good_qty.Name = "lblParts_detail_good_qty"
        Me.lblParts_detail_good_qty.Size = New System.Drawing.Size(92, 20)
        Me.lblParts_detail_good_qty.TabIndex = 15
        Me.lblParts_detail_good_qty.Text = "400000"
        '
        'lblParts_detail_erp_qty_head
        '
        Me.lblParts_detail_erp_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_erp_qty_head.Location = New System.Drawing.Point(243, 19)
        Me.lblParts_detail_erp_qty_head.Name = "lblParts_detail_erp_qty_head"
        Me.lblParts_detail_erp_qty_head.Size = New System.Drawing.Size(88, 20)
        Me.lblParts_detail_erp_qty_head.TabIndex = 37
        Me.lblParts_detail_erp_qty_head.Text = "Erp quantity"
        '
        'gpbParts_detail_setup
        '
        Me.gpbParts_detail_setup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_emp_first_piece_wo_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_emp_first_piece_wo)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_note_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_note)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_type_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_type)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_order_ended_by_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_order_ended_by)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_first_piece_time_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_first_piece_time)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_order_started_by_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_order_started_by)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_planned_head)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_planned)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_real)
        Me.gpbParts_detail_setup.Controls.Add(Me.lblParts_detail_setup_real_head)
        Me.gpbParts_detail_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_setup.Location = New System.Drawing.Point(421, 331)
        Me.gpbParts_detail_setup.Name = "gpbParts_detail_setup"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_setup, 4)
        Me.gpbParts_detail_setup.Size = New System.Drawing.Size(413, 269)
        Me.gpbParts_detail_setup.TabIndex = 136
        Me.gpbParts_detail_setup.TabStop = False
        Me.gpbParts_detail_setup.Text = "Setup"
        '
        'lblParts_detail_setup_emp_first_piece_wo_head
        '
        Me.lblParts_detail_setup_emp_first_piece_wo_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_emp_first_piece_wo_head.Location = New System.Drawing.Point(202, 97)
        Me.lblParts_detail_setup_emp_first_piece_wo_head.Name = "lblParts_detail_setup_emp_first_piece_wo_head"
        Me.lblParts_detail_setup_emp_first_piece_wo_head.Size = New System.Drawing.Size(196, 20)
        Me.lblParts_detail_setup_emp_first_piece_wo_head.TabIndex = 42
        Me.lblParts_detail_setup_emp_first_piece_wo_head.Text = "Order ended by"
        '
        'lblParts_detail_setup_emp_first_piece_wo
        '
        Me.lblParts_detail_setup_emp_first_piece_wo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_emp_first_piece_wo.Location = New System.Drawing.Point(202, 115)
        Me.lblParts_detail_setup_emp_first_piece_wo.Name = "lblParts_detail_setup_emp_first_piece_wo"
        Me.lblParts_detail_setup_emp_first_piece_wo.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_setup_emp_first_piece_wo.TabIndex = 43
        Me.lblParts_detail_setup_emp_first_piece_wo.Text = "cal"
        '
        'lblParts_detail_setup_note_head
        '
        Me.lblParts_detail_setup_note_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_note_head.Location = New System.Drawing.Point(7, 171)
        Me.lblParts_detail_setup_note_head.Name = "lblParts_detail_setup_note_head"
        Me.lblParts_detail_setup_note_head.Size = New System.Drawing.Size(200, 20)
        Me.lblParts_detail_setup_note_head.TabIndex = 40
        Me.lblParts_detail_setup_note_head.Text = "Setup note"
        '
        'lblParts_detail_setup_note
        '
        Me.lblParts_detail_setup_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_note.Location = New System.Drawing.Point(7, 189)
        Me.lblParts_detail_setup_note.Name = "lblParts_detail_setup_note"
        Me.lblParts_detail_setup_note.Size = New System.Drawing.Size(369, 47)
        Me.lblParts_detail_setup_note.TabIndex = 41
        Me.lblParts_detail_setup_note.Text = "Note" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note"
        '
        'lblParts_detail_setup_type_head
        '
        Me.lblParts_detail_setup_type_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_type_head.Location = New System.Drawing.Point(7, 134)
        Me.lblParts_detail_setup_type_head.Name = "lblParts_detail_setup_type_head"
        Me.lblParts_detail_setup_type_head.Size = New System.Drawing.Size(98, 20)
        Me.lblParts_detail_setup_type_head.TabIndex = 38
        Me.lblParts_detail_setup_type_head.Text = "Setup type"
        '
        'lblParts_detail_setup_type
        '
        Me.lblParts_detail_setup_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_type.Location = New System.Drawing.Point(7, 152)
        Me.lblParts_detail_setup_type.Name = "lblParts_detail_setup_type"
        Me.lblParts_detail_setup_type.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_setup_type.TabIndex = 39
        Me.lblParts_detail_setup_type.Text = "Setup type"
        '
        'lblParts_detail_setup_order_ended_by_head
        '
        Me.lblParts_detail_setup_order_ended_by_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_order_ended_by_head.Location = New System.Drawing.Point(8, 97)
        Me.lblParts_detail_setup_order_ended_by_head.Name = "lblParts_detail_setup_order_ended_by_head"
        Me.lblParts_detail_setup_order_ended_by_head.Size = New System.Drawing.Size(98, 20)
        Me.lblParts_detail_setup_order_ended_by_head.TabIndex = 36
        Me.lblParts_detail_setup_order_ended_by_head.Text = "Order ended by"
        '
        'lblParts_detail_setup_order_ended_by
        '
        Me.lblParts_detail_setup_order_ended_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_order_ended_by.Location = New System.Drawing.Point(8, 115)
        Me.lblParts_detail_setup_order_ended_by.Name = "lblParts_detail_setup_order_ended_by"
        Me.lblParts_detail_setup_order_ended_by.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_setup_order_ended_by.TabIndex = 37
        Me.lblParts_detail_setup_order_ended_by.Text = "cal"
        '
        'lblParts_detail_setup_first_piece_time_head
        '
        Me.lblParts_detail_setup_first_piece_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_first_piece_time_head.Location = New System.Drawing.Point(201, 60)
        Me.lblParts_detail_setup_first_piece_time_head.Name = "lblParts_detail_setup_first_piece_time_head"
        Me.lblParts_detail_setup_first_piece_time_head.Size = New System.Drawing.Size(195, 20)
        Me.lblParts_detail_setup_first_piece_time_head.TabIndex = 34
        Me.lblParts_detail_setup_first_piece_time_head.Text = "Time approved FB to best"
        '
        'lblParts_detail_setup_first_piece_time
        '
        Me.lblParts_detail_setup_first_piece_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_first_piece_time.Location = New System.Drawing.Point(201, 78)
        Me.lblParts_detail_setup_first_piece_time.Name = "lblParts_detail_setup_first_piece_time"
        Me.lblParts_detail_setup_first_piece_time.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_setup_first_piece_time.TabIndex = 35
        Me.lblParts_detail_setup_first_piece_time.Text = "2007-01-01 12:00"
        '
        'lblParts_detail_setup_order_started_by_head
        '
        Me.lblParts_detail_setup_order_started_by_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_order_started_by_head.Location = New System.Drawing.Point(6, 60)
        Me.lblParts_detail_setup_order_started_by_head.Name = "lblParts_detail_setup_order_started_by_head"
        Me.lblParts_detail_setup_order_started_by_head.Size = New System.Drawing.Size(155, 20)
        Me.lblParts_detail_setup_order_started_by_head.TabIndex = 32
        Me.lblParts_detail_setup_order_started_by_head.Text = "Order started by"
        '
        'lblParts_detail_setup_order_started_by
        '
        Me.lblParts_detail_setup_order_started_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_order_started_by.Location = New System.Drawing.Point(6, 78)
        Me.lblParts_detail_setup_order_started_by.Name = "lblParts_detail_setup_order_started_by"
        Me.lblParts_detail_setup_order_started_by.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_setup_order_started_by.TabIndex = 33
        Me.lblParts_detail_setup_order_started_by.Text = "cal"
        '
        'lblParts_detail_setup_planned_head
        '
        Me.lblParts_detail_setup_planned_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_planned_head.Location = New System.Drawing.Point(6, 17)
        Me.lblParts_detail_setup_planned_head.Name = "lblParts_detail_setup_planned_head"
        Me.lblParts_detail_setup_planned_head.Size = New System.Drawing.Size(87, 18)
        Me.lblParts_detail_setup_planned_head.TabIndex = 31
        Me.lblParts_detail_setup_planned_head.Text = "Planned"
        '
        'lblParts_detail_setup_planned
        '
        Me.lblParts_detail_setup_planned.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_planned.Location = New System.Drawing.Point(9, 35)
        Me.lblParts_detail_setup_planned.Name = "lblParts_detail_setup_planned"
        Me.lblParts_detail_setup_planned.Size = New System.Drawing.Size(82, 20)
        Me.lblParts_detail_setup_planned.TabIndex = 23
        Me.lblParts_detail_setup_planned.Text = "8,572"
        '
        'lblParts_detail_setup_real
        '
        Me.lblParts_detail_setup_real.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_real.Location = New System.Drawing.Point(204, 37)
        Me.lblParts_detail_setup_real.Name = "lblParts_detail_setup_real"
        Me.lblParts_detail_setup_real.Size = New System.Drawing.Size(73, 20)
        Me.lblParts_detail_setup_real.TabIndex = 21
        Me.lblParts_detail_setup_real.Text = "8,572"
        '
        'lblParts_detail_setup_real_head
        '
        Me.lblParts_detail_setup_real_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_setup_real_head.Location = New System.Drawing.Point(201, 15)
        Me.lblParts_detail_setup_real_head.Name = "lblParts_detail_setup_real_head"
        Me.lblParts_detail_setup_real_head.Size = New System.Drawing.Size(65, 20)
        Me.lblParts_detail_setup_real_head.TabIndex = 20
        Me.lblParts_detail_setup_real_head.Text = "Real"
        '
        'gpbParts_detail_head
        '
        Me.gpbParts_detail_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbParts_detail_head.Controls.Add(Me.picParts_detail)
        Me.gpbParts_detail_head.Controls.Add(Me.lblParts_detail_head)
        Me.gpbParts_detail_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbParts_detail_head.Name = "gpbParts_detail_head"
        Me.gpbParts_detail_head.Size = New System.Drawing.Size(931, 35)
        Me.gpbParts_detail_head.TabIndex = 130
        Me.gpbParts_detail_head.TabStop = False
        '
        'picParts_detail
        '
        Me.picParts_detail.Image = CType(resources.GetObject("picParts_detail.Image"), System.Drawing.Image)
        Me.picParts_detail.Location = New System.Drawing.Point(8, 8)
        Me.picParts_detail.Name = "picParts_detail"
        Me.picParts_detail.Size = New System.Drawing.Size(24, 24)
        Me.picParts_detail.TabIndex = 1
        Me.picParts_detail.TabStop = False
        '
        'lblParts_detail_head
        '
        Me.lblParts_detail_head.AutoSize = True
        Me.lblParts_detail_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_head.Location = New System.Drawing.Point(34, 10)
        Me.lblParts_detail_head.Name = "lblParts_detail_head"
        Me.lblParts_detail_head.Size = New System.Drawing.Size(114, 20)
        Me.lblParts_detail_head.TabIndex = 0
        Me.lblParts_detail_head.Text = "Detail - Parts"
        '
        'tabpParts_average
        '
        Me.tabpParts_average.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpParts_average.Controls.Add(Me.gpbParts_average_head)
        Me.tabpParts_average.Location = New System.Drawing.Point(4, 22)
        Me.tabpParts_average.Name = "tabpParts_average"
        Me.tabpParts_average.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpParts_average.Size = New System.Drawing.Size(1000, 656)
        Me.tabpParts_average.TabIndex = 30
        Me.tabpParts_average.Text = "Parts average"
        Me.tabpParts_average.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gpbParts_average_chosen_orders, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbParts_average_qty, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbParts_average_time, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbParts_average_setup, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbParts_average_scrap, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbParts_average_TAK, 0, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(166, 42)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.23715!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.44279!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.58872!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.44279!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.54892!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.44828!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(836, 603)
        Me.TableLayoutPanel1.TabIndex = 139
        '
        'gpbParts_average_chosen_orders
        '
        Me.gpbParts_average_chosen_orders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_chosen_orders.Controls.Add(Me.lblParts_average_work_order_no_head)
        Me.gpbParts_average_chosen_orders.Controls.Add(Me.lblParts_average_work_order_no)
        Me.gpbParts_average_chosen_orders.Controls.Add(Me.lblParts_average_part_no_head)
        Me.gpbParts_average_chosen_orders.Controls.Add(Me.lblParts_average_part_no)
        Me.gpbParts_average_chosen_orders.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_average_chosen_orders.Location = New System.Drawing.Point(3, 3)
        Me.gpbParts_average_chosen_orders.Name = "gpbParts_average_chosen_orders"
        Me.TableLayoutPanel1.SetRowSpan(Me.gpbParts_average_chosen_orders, 3)
        Me.gpbParts_average_chosen_orders.Size = New System.Drawing.Size(412, 273)
        Me.gpbParts_average_chosen_orders.TabIndex = 132
        Me.gpbParts_average_chosen_orders.TabStop = False
        Me.gpbParts_average_chosen_orders.Text = "Order"
        '
        'lblParts_average_work_order_no_head
        '
        Me.lblParts_average_work_order_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_work_order_no_head.Location = New System.Drawing.Point(6, 19)
        Me.lblParts_average_work_order_no_head.Name = "lblParts_average_work_order_no_head"
        Me.lblParts_average_work_order_no_head.Size = New System.Drawing.Size(155, 20)
        Me.lblParts_average_work_order_no_head.TabIndex = 5
        Me.lblParts_average_work_order_no_head.Text = "Work order no"
        '
        'lblParts_average_work_order_no
        '
        Me.lblParts_average_work_order_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_work_order_no.Location = New System.Drawing.Point(6, 40)
        Me.lblParts_average_work_order_no.Name = "lblParts_average_work_order_no"
        Me.lblParts_average_work_order_no.Size = New System.Drawing.Size(400, 56)
        Me.lblParts_average_work_order_no.TabIndex = 6
        Me.lblParts_average_work_order_no.Text = "34378"
        '
        'lblParts_average_part_no_head
        '
        Me.lblParts_average_part_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_part_no_head.Location = New System.Drawing.Point(6, 96)
        Me.lblParts_average_part_no_head.Name = "lblParts_average_part_no_head"
        Me.lblParts_average_part_no_head.Size = New System.Drawing.Size(102, 20)
        Me.lblParts_average_part_no_head.TabIndex = 8
        Me.lblParts_average_part_no_head.Text = "Part no"
        '
        'lblParts_average_part_no
        '
        Me.lblParts_average_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_part_no.Location = New System.Drawing.Point(6, 116)
        Me.lblParts_average_part_no.Name = "lblParts_average_part_no"
        Me.lblParts_average_part_no.Size = New System.Drawing.Size(406, 29)
        Me.lblParts_average_part_no.TabIndex = 9
        Me.lblParts_average_part_no.Text = "787-77"
        '
        'gpbParts_average_qty
        '
        Me.gpbParts_average_qty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_qty.Controls.Add(Me.txtParts_average_total_prod_qty)
        Me.gpbParts_average_qty.Controls.Add(Me.lblParts_average_total_produced_qty_head)
        Me.gpbParts_average_qty.Controls.Add(Me.lblParts_average_total_planned_qty_head)
        Me.gpbParts_average_qty.Controls.Add(Me.lblParts_average_total_planned_qty)
        Me.gpbParts_average_qty.Controls.Add(Me.lblParts_average_total_good_qty_head)
        Me.gpbParts_average_qty.Controls.Add(Me.txtParts_average_total_erp_qty)
        Me.gpbParts_average_qty.Controls.Add(Me.txtParts_average_total_good_qty)
        Me.gpbParts_average_qty.Controls.Add(Me.lblParts_average_total_erp_qty_head)
        Me.gpbParts_average_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_average_qty.Location = New System.Drawing.Point(421, 3)
        Me.gpbParts_average_qty.Name = "gpbParts_average_qty"
        Me.gpbParts_average_qty.Size = New System.Drawing.Size(412, 110)
        Me.gpbParts_average_qty.TabIndex = 133
        Me.gpbParts_average_qty.TabStop = False
        Me.gpbParts_average_qty.Text = "Quantity"
        '
        'txtParts_average_total_prod_qty
        '
        Me.txtParts_average_total_prod_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtParts_average_total_prod_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_total_prod_qty.Location = New System.Drawing.Point(201, 85)
        Me.txtParts_average_total_prod_qty.Name = "txtParts_average_total_prod_qty"
        Me.txtParts_average_total_prod_qty.Size = New System.Drawing.Size(163, 20)
        Me.txtParts_average_total_prod_qty.TabIndex = 40
        Me.txtParts_average_total_prod_qty.Text = "100000"
        '
        'lblParts_average_total_produced_qty_head
        '
        Me.lblParts_average_total_produced_qty_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_total_produced_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_produced_qty_head.Location = New System.Drawing.Point(201, 65)
        Me.lblParts_average_total_produced_qty_head.Name = "lblParts_average_total_produced_qty_head"
        Me.lblParts_average_total_produced_qty_head.Size = New System.Drawing.Size(205, 20)
        Me.lblParts_average_total_produced_qty_head.TabIndex = 39
        Me.lblParts_average_total_produced_qty_head.Text = "Total produced quantity"
        '
        'lblParts_average_total_planned_qty_head
        '
        Me.lblParts_average_total_planned_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_planned_qty_head.Location = New System.Drawing.Point(5, 19)
        Me.lblParts_average_total_planned_qty_head.Name = "lblParts_average_total_planned_qty_head"
        Me.lblParts_average_total_planned_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblParts_average_total_planned_qty_head.TabIndex = 12
        Me.lblParts_average_total_planned_qty_head.Text = "Total planned quantity"
        '
        'lblParts_average_total_planned_qty
        '
        Me.lblParts_average_total_planned_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_planned_qty.Location = New System.Drawing.Point(5, 36)
        Me.lblParts_average_total_planned_qty.Name = "lblParts_average_total_planned_qty"
        Me.lblParts_average_total_planned_qty.Size = New System.Drawing.Size(163, 20)
        Me.lblParts_average_total_planned_qty.TabIndex = 13
        Me.lblParts_average_total_planned_qty.Text = "500000"
        '
        'lblParts_average_total_good_qty_head
        '
        Me.lblParts_average_total_good_qty_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_total_good_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_good_qty_head.Location = New System.Drawing.Point(201, 19)
        Me.lblParts_average_total_good_qty_head.Name = "lblParts_average_total_good_qty_head"
        Me.lblParts_average_total_good_qty_head.Size = New System.Drawing.Size(205, 20)
        Me.lblParts_average_total_good_qty_head.TabIndex = 14
        Me.lblParts_average_total_good_qty_head.Text = "Total good quantity"
        '
        'txtParts_average_total_erp_qty
        '
        Me.txtParts_average_total_erp_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_total_erp_qty.Location = New System.Drawing.Point(5, 85)
        Me.txtParts_average_total_erp_qty.Name = "txtParts_average_total_erp_qty"
        Me.txtParts_average_total_erp_qty.Size = New System.Drawing.Size(163, 20)
        Me.txtParts_average_total_erp_qty.TabIndex = 38
        Me.txtParts_average_total_erp_qty.Text = "100000"
        '
        'txtParts_average_total_good_qty
        '
        Me.txtParts_average_total_good_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtParts_average_total_good_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_total_good_qty.Location = New System.Drawing.Point(201, 40)
        Me.txtParts_average_total_good_qty.Name = "txtParts_average_total_good_qty"
        Me.txtParts_average_total_good_qty.Size = New System.Drawing.Size(163, 20)
        Me.txtParts_average_total_good_qty.TabIndex = 15
        Me.txtParts_average_total_good_qty.Text = "400000"
        '
        'lblParts_average_total_erp_qty_head
        '
        Me.lblParts_average_total_erp_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_erp_qty_head.Location = New System.Drawing.Point(5, 65)
        Me.lblParts_average_total_erp_qty_head.Name = "lblParts_average_total_erp_qty_head"
        Me.lblParts_average_total_erp_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblParts_average_total_erp_qty_head.TabIndex = 37
        Me.lblParts_average_total_erp_qty_head.Text = "Total erp quantity"
        '
        'gpbParts_average_time
        '
        Me.gpbParts_average_time.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_time.Controls.Add(Me.txtParts_average_average_real_cycle_time)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_average_real_cycle_time)
        Me.gpbParts_average_time.Controls.Add(Me.txtParts_average_average_planned_cycle_time)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_average_planned_cycle_time_head)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_average_real_unit_time)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_average_planned_unit_time_head)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_average_real_unit_time_head)
        Me.gpbParts_average_time.Controls.Add(Me.txtParts_average_average_planned_unit_time)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_total_planned_time)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_total_planned_time_head)
        Me.gpbParts_average_time.Controls.Add(Me.txtParts_average_total_time)
        Me.gpbParts_average_time.Controls.Add(Me.lblParts_average_total_time_head)
        Me.gpbParts_average_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_average_time.Location = New System.Drawing.Point(421, 119)
        Me.gpbParts_average_time.Name = "gpbParts_average_time"
        Me.TableLayoutPanel1.SetRowSpan(Me.gpbParts_average_time, 2)
        Me.gpbParts_average_time.Size = New System.Drawing.Size(412, 157)
        Me.gpbParts_average_time.TabIndex = 137
        Me.gpbParts_average_time.TabStop = False
        Me.gpbParts_average_time.Text = "Time"
        '
        'txtParts_average_average_real_cycle_time
        '
        Me.txtParts_average_average_real_cycle_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtParts_average_average_real_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_average_real_cycle_time.Location = New System.Drawing.Point(201, 115)
        Me.txtParts_average_average_real_cycle_time.Name = "txtParts_average_average_real_cycle_time"
        Me.txtParts_average_average_real_cycle_time.Size = New System.Drawing.Size(205, 20)
        Me.txtParts_average_average_real_cycle_time.TabIndex = 83
        Me.txtParts_average_average_real_cycle_time.Text = "8,572"
        Me.txtParts_average_average_real_cycle_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblParts_average_average_real_cycle_time
        '
        Me.lblParts_average_average_real_cycle_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_average_real_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_real_cycle_time.Location = New System.Drawing.Point(200, 97)
        Me.lblParts_average_average_real_cycle_time.Name = "lblParts_average_average_real_cycle_time"
        Me.lblParts_average_average_real_cycle_time.Size = New System.Drawing.Size(183, 18)
        Me.lblParts_average_average_real_cycle_time.TabIndex = 82
        Me.lblParts_average_average_real_cycle_time.Text = "Average real cycle time"
        '
        'txtParts_average_average_planned_cycle_time
        '
        Me.txtParts_average_average_planned_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_average_planned_cycle_time.Location = New System.Drawing.Point(9, 115)
        Me.txtParts_average_average_planned_cycle_time.Name = "txtParts_average_average_planned_cycle_time"
        Me.txtParts_average_average_planned_cycle_time.Size = New System.Drawing.Size(185, 20)
        Me.txtParts_average_average_planned_cycle_time.TabIndex = 81
        Me.txtParts_average_average_planned_cycle_time.Text = "8,572"
        Me.txtParts_average_average_planned_cycle_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblParts_average_average_planned_cycle_time_head
        '
        Me.lblParts_average_average_planned_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_planned_cycle_time_head.Location = New System.Drawing.Point(9, 97)
    End Sub
End Class
