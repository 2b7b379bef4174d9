Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblParts_average_average_planned_cycle_time_head.Name = "lblParts_average_average_planned_cycle_time_head"
        Me.lblParts_average_average_planned_cycle_time_head.Size = New System.Drawing.Size(183, 18)
        Me.lblParts_average_average_planned_cycle_time_head.TabIndex = 80
        Me.lblParts_average_average_planned_cycle_time_head.Text = "Average planned cycle time"
        '
        'lblParts_average_average_real_unit_time
        '
        Me.lblParts_average_average_real_unit_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_average_real_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_real_unit_time.Location = New System.Drawing.Point(201, 77)
        Me.lblParts_average_average_real_unit_time.Name = "lblParts_average_average_real_unit_time"
        Me.lblParts_average_average_real_unit_time.Size = New System.Drawing.Size(205, 20)
        Me.lblParts_average_average_real_unit_time.TabIndex = 21
        Me.lblParts_average_average_real_unit_time.Text = "8,572"
        Me.lblParts_average_average_real_unit_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblParts_average_average_planned_unit_time_head
        '
        Me.lblParts_average_average_planned_unit_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_planned_unit_time_head.Location = New System.Drawing.Point(5, 59)
        Me.lblParts_average_average_planned_unit_time_head.Name = "lblParts_average_average_planned_unit_time_head"
        Me.lblParts_average_average_planned_unit_time_head.Size = New System.Drawing.Size(183, 18)
        Me.lblParts_average_average_planned_unit_time_head.TabIndex = 31
        Me.lblParts_average_average_planned_unit_time_head.Text = "Average planned unit time"
        '
        'lblParts_average_average_real_unit_time_head
        '
        Me.lblParts_average_average_real_unit_time_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_average_real_unit_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_real_unit_time_head.Location = New System.Drawing.Point(201, 59)
        Me.lblParts_average_average_real_unit_time_head.Name = "lblParts_average_average_real_unit_time_head"
        Me.lblParts_average_average_real_unit_time_head.Size = New System.Drawing.Size(169, 20)
        Me.lblParts_average_average_real_unit_time_head.TabIndex = 20
        Me.lblParts_average_average_real_unit_time_head.Text = "Average real unit time"
        '
        'txtParts_average_average_planned_unit_time
        '
        Me.txtParts_average_average_planned_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_average_planned_unit_time.Location = New System.Drawing.Point(8, 77)
        Me.txtParts_average_average_planned_unit_time.Name = "txtParts_average_average_planned_unit_time"
        Me.txtParts_average_average_planned_unit_time.Size = New System.Drawing.Size(184, 20)
        Me.txtParts_average_average_planned_unit_time.TabIndex = 23
        Me.txtParts_average_average_planned_unit_time.Text = "8,572"
        Me.txtParts_average_average_planned_unit_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblParts_average_total_planned_time
        '
        Me.lblParts_average_total_planned_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_planned_time.Location = New System.Drawing.Point(7, 39)
        Me.lblParts_average_total_planned_time.Name = "lblParts_average_total_planned_time"
        Me.lblParts_average_total_planned_time.Size = New System.Drawing.Size(187, 20)
        Me.lblParts_average_total_planned_time.TabIndex = 79
        Me.lblParts_average_total_planned_time.Text = "3600"
        Me.lblParts_average_total_planned_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblParts_average_total_planned_time_head
        '
        Me.lblParts_average_total_planned_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_planned_time_head.Location = New System.Drawing.Point(5, 19)
        Me.lblParts_average_total_planned_time_head.Name = "lblParts_average_total_planned_time_head"
        Me.lblParts_average_total_planned_time_head.Size = New System.Drawing.Size(123, 20)
        Me.lblParts_average_total_planned_time_head.TabIndex = 78
        Me.lblParts_average_total_planned_time_head.Text = "Total plan time"
        '
        'txtParts_average_total_time
        '
        Me.txtParts_average_total_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtParts_average_total_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_total_time.Location = New System.Drawing.Point(200, 39)
        Me.txtParts_average_total_time.Name = "txtParts_average_total_time"
        Me.txtParts_average_total_time.Size = New System.Drawing.Size(206, 20)
        Me.txtParts_average_total_time.TabIndex = 73
        Me.txtParts_average_total_time.Text = "3600"
        Me.txtParts_average_total_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblParts_average_total_time_head
        '
        Me.lblParts_average_total_time_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_total_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_time_head.Location = New System.Drawing.Point(201, 19)
        Me.lblParts_average_total_time_head.Name = "lblParts_average_total_time_head"
        Me.lblParts_average_total_time_head.Size = New System.Drawing.Size(205, 20)
        Me.lblParts_average_total_time_head.TabIndex = 72
        Me.lblParts_average_total_time_head.Text = "Total time"
        '
        'gpbParts_average_setup
        '
        Me.gpbParts_average_setup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_setup.Controls.Add(Me.lblParts_average_average_planned_setup_head)
        Me.gpbParts_average_setup.Controls.Add(Me.lblParts_average_average_planned_setup)
        Me.gpbParts_average_setup.Controls.Add(Me.lblParts_average_average_real_setup)
        Me.gpbParts_average_setup.Controls.Add(Me.lblParts_average_average_real_setup_head)
        Me.gpbParts_average_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_average_setup.Location = New System.Drawing.Point(421, 351)
        Me.gpbParts_average_setup.Name = "gpbParts_average_setup"
        Me.gpbParts_average_setup.Size = New System.Drawing.Size(412, 136)
        Me.gpbParts_average_setup.TabIndex = 138
        Me.gpbParts_average_setup.TabStop = False
        Me.gpbParts_average_setup.Text = "Setup"
        '
        'lblParts_average_average_planned_setup_head
        '
        Me.lblParts_average_average_planned_setup_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_planned_setup_head.Location = New System.Drawing.Point(6, 17)
        Me.lblParts_average_average_planned_setup_head.Name = "lblParts_average_average_planned_setup_head"
        Me.lblParts_average_average_planned_setup_head.Size = New System.Drawing.Size(189, 18)
        Me.lblParts_average_average_planned_setup_head.TabIndex = 31
        Me.lblParts_average_average_planned_setup_head.Text = "Average planned setup time"
        '
        'lblParts_average_average_planned_setup
        '
        Me.lblParts_average_average_planned_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_planned_setup.Location = New System.Drawing.Point(9, 35)
        Me.lblParts_average_average_planned_setup.Name = "lblParts_average_average_planned_setup"
        Me.lblParts_average_average_planned_setup.Size = New System.Drawing.Size(189, 20)
        Me.lblParts_average_average_planned_setup.TabIndex = 23
        Me.lblParts_average_average_planned_setup.Text = "8,572"
        '
        'lblParts_average_average_real_setup
        '
        Me.lblParts_average_average_real_setup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_average_real_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_real_setup.Location = New System.Drawing.Point(204, 37)
        Me.lblParts_average_average_real_setup.Name = "lblParts_average_average_real_setup"
        Me.lblParts_average_average_real_setup.Size = New System.Drawing.Size(202, 20)
        Me.lblParts_average_average_real_setup.TabIndex = 21
        Me.lblParts_average_average_real_setup.Text = "8,572"
        '
        'lblParts_average_average_real_setup_head
        '
        Me.lblParts_average_average_real_setup_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblParts_average_average_real_setup_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_average_real_setup_head.Location = New System.Drawing.Point(201, 15)
        Me.lblParts_average_average_real_setup_head.Name = "lblParts_average_average_real_setup_head"
        Me.lblParts_average_average_real_setup_head.Size = New System.Drawing.Size(195, 20)
        Me.lblParts_average_average_real_setup_head.TabIndex = 20
        Me.lblParts_average_average_real_setup_head.Text = "Average real setup time"
        '
        'gpbParts_average_scrap
        '
        Me.gpbParts_average_scrap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_scrap.Controls.Add(Me.txtParts_average_total_scrap_percent)
        Me.gpbParts_average_scrap.Controls.Add(Me.lblParts_average_total_scrap_percent_head)
        Me.gpbParts_average_scrap.Controls.Add(Me.lblParts_average_total_erp_scrap_qty_head)
        Me.gpbParts_average_scrap.Controls.Add(Me.lblParts_average_total_erp_scrap_qty)
        Me.gpbParts_average_scrap.Controls.Add(Me.lblParts_average_total_scrap_qty_head)
        Me.gpbParts_average_scrap.Controls.Add(Me.lblParts_average_total_scrap_qty)
        Me.gpbParts_average_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_average_scrap.Location = New System.Drawing.Point(421, 282)
        Me.gpbParts_average_scrap.Name = "gpbParts_average_scrap"
        Me.gpbParts_average_scrap.Size = New System.Drawing.Size(412, 63)
        Me.gpbParts_average_scrap.TabIndex = 136
        Me.gpbParts_average_scrap.TabStop = False
        Me.gpbParts_average_scrap.Text = "Scrap"
        '
        'txtParts_average_total_scrap_percent
        '
        Me.txtParts_average_total_scrap_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_total_scrap_percent.Location = New System.Drawing.Point(136, 38)
        Me.txtParts_average_total_scrap_percent.Name = "txtParts_average_total_scrap_percent"
        Me.txtParts_average_total_scrap_percent.Size = New System.Drawing.Size(52, 16)
        Me.txtParts_average_total_scrap_percent.TabIndex = 37
        Me.txtParts_average_total_scrap_percent.Text = "100%"
        '
        'lblParts_average_total_scrap_percent_head
        '
        Me.lblParts_average_total_scrap_percent_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_scrap_percent_head.Location = New System.Drawing.Point(136, 17)
        Me.lblParts_average_total_scrap_percent_head.Name = "lblParts_average_total_scrap_percent_head"
        Me.lblParts_average_total_scrap_percent_head.Size = New System.Drawing.Size(134, 16)
        Me.lblParts_average_total_scrap_percent_head.TabIndex = 36
        Me.lblParts_average_total_scrap_percent_head.Text = "Average scrap percentage"
        '
        'lblParts_average_total_erp_scrap_qty_head
        '
        Me.lblParts_average_total_erp_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_erp_scrap_qty_head.Location = New System.Drawing.Point(276, 17)
        Me.lblParts_average_total_erp_scrap_qty_head.Name = "lblParts_average_total_erp_scrap_qty_head"
        Me.lblParts_average_total_erp_scrap_qty_head.Size = New System.Drawing.Size(136, 16)
        Me.lblParts_average_total_erp_scrap_qty_head.TabIndex = 35
        Me.lblParts_average_total_erp_scrap_qty_head.Text = "Total erp scrap quantity"
        '
        'lblParts_average_total_erp_scrap_qty
        '
        Me.lblParts_average_total_erp_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_erp_scrap_qty.Location = New System.Drawing.Point(276, 38)
        Me.lblParts_average_total_erp_scrap_qty.Name = "lblParts_average_total_erp_scrap_qty"
        Me.lblParts_average_total_erp_scrap_qty.Size = New System.Drawing.Size(99, 16)
        Me.lblParts_average_total_erp_scrap_qty.TabIndex = 34
        Me.lblParts_average_total_erp_scrap_qty.Text = "100"
        '
        'lblParts_average_total_scrap_qty_head
        '
        Me.lblParts_average_total_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_scrap_qty_head.Location = New System.Drawing.Point(6, 17)
        Me.lblParts_average_total_scrap_qty_head.Name = "lblParts_average_total_scrap_qty_head"
        Me.lblParts_average_total_scrap_qty_head.Size = New System.Drawing.Size(132, 16)
        Me.lblParts_average_total_scrap_qty_head.TabIndex = 31
        Me.lblParts_average_total_scrap_qty_head.Text = "Average scrap"
        '
        'lblParts_average_total_scrap_qty
        '
        Me.lblParts_average_total_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_total_scrap_qty.Location = New System.Drawing.Point(5, 38)
        Me.lblParts_average_total_scrap_qty.Name = "lblParts_average_total_scrap_qty"
        Me.lblParts_average_total_scrap_qty.Size = New System.Drawing.Size(99, 16)
        Me.lblParts_average_total_scrap_qty.TabIndex = 23
        Me.lblParts_average_total_scrap_qty.Text = "100"
        '
        'gpbParts_average_TAK
        '
        Me.gpbParts_average_TAK.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_TAK.Controls.Add(Me.txtParts_average_TAK)
        Me.gpbParts_average_TAK.Controls.Add(Me.lblParts_average_TAK_head)
        Me.gpbParts_average_TAK.Controls.Add(Me.txtParts_average_quality)
        Me.gpbParts_average_TAK.Controls.Add(Me.txtParts_average_machine_speed)
        Me.gpbParts_average_TAK.Controls.Add(Me.lblParts_average_quality_head)
        Me.gpbParts_average_TAK.Controls.Add(Me.lblParts_average_machine_speed_head)
        Me.gpbParts_average_TAK.Controls.Add(Me.lblParts_average_machine_eff_head)
        Me.gpbParts_average_TAK.Controls.Add(Me.txtParts_average_machine_eff)
        Me.gpbParts_average_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_average_TAK.Location = New System.Drawing.Point(3, 282)
        Me.gpbParts_average_TAK.Name = "gpbParts_average_TAK"
        Me.gpbParts_average_TAK.Size = New System.Drawing.Size(412, 63)
        Me.gpbParts_average_TAK.TabIndex = 139
        Me.gpbParts_average_TAK.TabStop = False
        Me.gpbParts_average_TAK.Text = "TAK"
        '
        'txtParts_average_TAK
        '
        Me.txtParts_average_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_TAK.Location = New System.Drawing.Point(346, 37)
        Me.txtParts_average_TAK.Name = "txtParts_average_TAK"
        Me.txtParts_average_TAK.Size = New System.Drawing.Size(60, 16)
        Me.txtParts_average_TAK.TabIndex = 12
        Me.txtParts_average_TAK.Text = "34378"
        '
        'lblParts_average_TAK_head
        '
        Me.lblParts_average_TAK_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_TAK_head.Location = New System.Drawing.Point(346, 16)
        Me.lblParts_average_TAK_head.Name = "lblParts_average_TAK_head"
        Me.lblParts_average_TAK_head.Size = New System.Drawing.Size(60, 17)
        Me.lblParts_average_TAK_head.TabIndex = 11
        Me.lblParts_average_TAK_head.Text = "TAK"
        '
        'txtParts_average_quality
        '
        Me.txtParts_average_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_quality.Location = New System.Drawing.Point(227, 37)
        Me.txtParts_average_quality.Name = "txtParts_average_quality"
        Me.txtParts_average_quality.Size = New System.Drawing.Size(60, 16)
        Me.txtParts_average_quality.TabIndex = 10
        Me.txtParts_average_quality.Text = "34378"
        '
        'txtParts_average_machine_speed
        '
        Me.txtParts_average_machine_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_machine_speed.Location = New System.Drawing.Point(114, 38)
        Me.txtParts_average_machine_speed.Name = "txtParts_average_machine_speed"
        Me.txtParts_average_machine_speed.Size = New System.Drawing.Size(60, 16)
        Me.txtParts_average_machine_speed.TabIndex = 9
        Me.txtParts_average_machine_speed.Text = "34378"
        '
        'lblParts_average_quality_head
        '
        Me.lblParts_average_quality_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_quality_head.Location = New System.Drawing.Point(227, 17)
        Me.lblParts_average_quality_head.Name = "lblParts_average_quality_head"
        Me.lblParts_average_quality_head.Size = New System.Drawing.Size(113, 20)
        Me.lblParts_average_quality_head.TabIndex = 8
        Me.lblParts_average_quality_head.Text = "TA[K]"
        '
        'lblParts_average_machine_speed_head
        '
        Me.lblParts_average_machine_speed_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_machine_speed_head.Location = New System.Drawing.Point(114, 17)
        Me.lblParts_average_machine_speed_head.Name = "lblParts_average_machine_speed_head"
        Me.lblParts_average_machine_speed_head.Size = New System.Drawing.Size(149, 20)
        Me.lblParts_average_machine_speed_head.TabIndex = 7
        Me.lblParts_average_machine_speed_head.Text = "T[A]K"
        '
        'lblParts_average_machine_eff_head
        '
        Me.lblParts_average_machine_eff_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_machine_eff_head.Location = New System.Drawing.Point(6, 17)
        Me.lblParts_average_machine_eff_head.Name = "lblParts_average_machine_eff_head"
        Me.lblParts_average_machine_eff_head.Size = New System.Drawing.Size(122, 20)
        Me.lblParts_average_machine_eff_head.TabIndex = 5
        Me.lblParts_average_machine_eff_head.Text = "[T]AK"
        '
        'txtParts_average_machine_eff
        '
        Me.txtParts_average_machine_eff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_average_machine_eff.Location = New System.Drawing.Point(6, 38)
        Me.txtParts_average_machine_eff.Name = "txtParts_average_machine_eff"
        Me.txtParts_average_machine_eff.Size = New System.Drawing.Size(60, 16)
        Me.txtParts_average_machine_eff.TabIndex = 6
        Me.txtParts_average_machine_eff.Text = "34378"
        '
        'gpbParts_average_head
        '
        Me.gpbParts_average_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_average_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbParts_average_head.Controls.Add(Me.picParts_average)
        Me.gpbParts_average_head.Controls.Add(Me.lblParts_average_head)
        Me.gpbParts_average_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbParts_average_head.Name = "gpbParts_average_head"
        Me.gpbParts_average_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbParts_average_head.TabIndex = 131
        Me.gpbParts_average_head.TabStop = False
        '
        'picParts_average
        '
        Me.picParts_average.Image = CType(resources.GetObject("picParts_average.Image"), System.Drawing.Image)
        Me.picParts_average.Location = New System.Drawing.Point(8, 8)
        Me.picParts_average.Name = "picParts_average"
        Me.picParts_average.Size = New System.Drawing.Size(24, 24)
        Me.picParts_average.TabIndex = 1
        Me.picParts_average.TabStop = False
        '
        'lblParts_average_head
        '
        Me.lblParts_average_head.AutoSize = True
        Me.lblParts_average_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_average_head.Location = New System.Drawing.Point(34, 10)
        Me.lblParts_average_head.Name = "lblParts_average_head"
        Me.lblParts_average_head.Size = New System.Drawing.Size(133, 20)
        Me.lblParts_average_head.TabIndex = 0
        Me.lblParts_average_head.Text = "Average - Parts"
        '
        'tabpHistory_per_day
        '
        Me.tabpHistory_per_day.Controls.Add(Me.btnHist_scroll_first)
        Me.tabpHistory_per_day.Controls.Add(Me.btnHist_scroll_last)
        Me.tabpHistory_per_day.Controls.Add(Me.btnHist_scroll_down)
        Me.tabpHistory_per_day.Controls.Add(Me.btnHist_scroll_up)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day20)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day19)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day18)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day17)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day16)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day15)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day14)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day13)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day12)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day11)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day2)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day3)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day4)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day5)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day6)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day7)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day8)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day10)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day9)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day1)
        Me.tabpHistory_per_day.Controls.Add(Me.pnlHist_per_day_head)
        Me.tabpHistory_per_day.Controls.Add(Me.gpbHistory_per_day)
        Me.tabpHistory_per_day.Location = New System.Drawing.Point(4, 22)
        Me.tabpHistory_per_day.Name = "tabpHistory_per_day"
        Me.tabpHistory_per_day.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpHistory_per_day.Size = New System.Drawing.Size(1000, 656)
        Me.tabpHistory_per_day.TabIndex = 5
        Me.tabpHistory_per_day.Text = "History per day/week"
        Me.tabpHistory_per_day.UseVisualStyleBackColor = True
        '
        'btnHist_scroll_first
        '
        Me.btnHist_scroll_first.Image = CType(resources.GetObject("btnHist_scroll_first.Image"), System.Drawing.Image)
        Me.btnHist_scroll_first.Location = New System.Drawing.Point(971, 41)
        Me.btnHist_scroll_first.Name = "btnHist_scroll_first"
        Me.btnHist_scroll_first.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_scroll_first.TabIndex = 124
        Me.btnHist_scroll_first.UseVisualStyleBackColor = True
        '
        'btnHist_scroll_last
        '
        Me.btnHist_scroll_last.Image = CType(resources.GetObject("btnHist_scroll_last.Image"), System.Drawing.Image)
        Me.btnHist_scroll_last.Location = New System.Drawing.Point(972, 610)
        Me.btnHist_scroll_last.Name = "btnHist_scroll_last"
        Me.btnHist_scroll_last.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_scroll_last.TabIndex = 123
        Me.btnHist_scroll_last.UseVisualStyleBackColor = True
        '
        'btnHist_scroll_down
        '
        Me.btnHist_scroll_down.Image = CType(resources.GetObject("btnHist_scroll_down.Image"), System.Drawing.Image)
        Me.btnHist_scroll_down.Location = New System.Drawing.Point(972, 573)
        Me.btnHist_scroll_down.Name = "btnHist_scroll_down"
        Me.btnHist_scroll_down.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_scroll_down.TabIndex = 95
        Me.btnHist_scroll_down.UseVisualStyleBackColor = True
        '
        'btnHist_scroll_up
        '
        Me.btnHist_scroll_up.Image = CType(resources.GetObject("btnHist_scroll_up.Image"), System.Drawing.Image)
        Me.btnHist_scroll_up.Location = New System.Drawing.Point(972, 75)
        Me.btnHist_scroll_up.Name = "btnHist_scroll_up"
        Me.btnHist_scroll_up.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_scroll_up.TabIndex = 94
        Me.btnHist_scroll_up.UseVisualStyleBackColor = True
        '
        'pnlHist_per_day20
        '
        Me.pnlHist_per_day20.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_c2_20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_cal_h20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_machine_eff20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_r_time20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_nu_stop20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_ctime20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_s_time20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_mk20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_cycle20)
        Me.pnlHist_per_day20.Controls.Add(Me.lblHist_per_day_date20)
        Me.pnlHist_per_day20.Location = New System.Drawing.Point(166, 620)
        Me.pnlHist_per_day20.Name = "pnlHist_per_day20"
        Me.pnlHist_per_day20.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day20.TabIndex = 93
        '
        'lblHist_per_day_c2_20
        '
        Me.lblHist_per_day_c2_20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_20.Location = New System.Drawing.Point(753, 4)
        Me.lblHist_per_day_c2_20.Name = "lblHist_per_day_c2_20"
        Me.lblHist_per_day_c2_20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_20.TabIndex = 17
        Me.lblHist_per_day_c2_20.Text = "0"
        '
        'lblHist_per_day_cal_h20
        '
        Me.lblHist_per_day_cal_h20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h20.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h20.Name = "lblHist_per_day_cal_h20"
        Me.lblHist_per_day_cal_h20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h20.TabIndex = 16
        Me.lblHist_per_day_cal_h20.Text = "0"
        '
        'lblHist_per_day_machine_eff20
        '
        Me.lblHist_per_day_machine_eff20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff20.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff20.Name = "lblHist_per_day_machine_eff20"
        Me.lblHist_per_day_machine_eff20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff20.TabIndex = 15
        Me.lblHist_per_day_machine_eff20.Text = "55,55"
        '
        'lblHist_per_day_r_time20
        '
        Me.lblHist_per_day_r_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time20.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time20.Name = "lblHist_per_day_r_time20"
        Me.lblHist_per_day_r_time20.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time20.TabIndex = 14
        Me.lblHist_per_day_r_time20.Text = "500000"
        Me.lblHist_per_day_r_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop20
        '
        Me.lblHist_per_day_nu_stop20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop20.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop20.Name = "lblHist_per_day_nu_stop20"
        Me.lblHist_per_day_nu_stop20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop20.TabIndex = 13
        Me.lblHist_per_day_nu_stop20.Text = "1000"
        '
        'lblHist_per_day_ctime20
        '
        Me.lblHist_per_day_ctime20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime20.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime20.Name = "lblHist_per_day_ctime20"
        Me.lblHist_per_day_ctime20.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime20.TabIndex = 12
        Me.lblHist_per_day_ctime20.Text = "10,10"
        '
        'lblHist_per_day_s_time20
        '
        Me.lblHist_per_day_s_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time20.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time20.Name = "lblHist_per_day_s_time20"
        Me.lblHist_per_day_s_time20.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time20.TabIndex = 11
        Me.lblHist_per_day_s_time20.Text = "500000"
        Me.lblHist_per_day_s_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk20
        '
        Me.lblHist_per_day_mk20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk20.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk20.Name = "lblHist_per_day_mk20"
        Me.lblHist_per_day_mk20.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk20.TabIndex = 8
        Me.lblHist_per_day_mk20.Text = "55,55"
        '
        'lblHist_per_day_cycle20
        '
        Me.lblHist_per_day_cycle20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle20.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle20.Name = "lblHist_per_day_cycle20"
        Me.lblHist_per_day_cycle20.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle20.TabIndex = 5
        Me.lblHist_per_day_cycle20.Text = "20000"
        Me.lblHist_per_day_cycle20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date20
        '
        Me.lblHist_per_day_date20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date20.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date20.Name = "lblHist_per_day_date20"
        Me.lblHist_per_day_date20.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date20.TabIndex = 2
        Me.lblHist_per_day_date20.Text = "2007-01-01"
        '
        'pnlHist_per_day19
        '
        Me.pnlHist_per_day19.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_c2_19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_cal_h19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_machine_eff19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_r_time19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_nu_stop19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_ctime19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_s_time19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_mk19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_cycle19)
        Me.pnlHist_per_day19.Controls.Add(Me.lblHist_per_day_date19)
        Me.pnlHist_per_day19.Location = New System.Drawing.Point(166, 591)
        Me.pnlHist_per_day19.Name = "pnlHist_per_day19"
        Me.pnlHist_per_day19.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day19.TabIndex = 92
        '
        'lblHist_per_day_c2_19
        '
        Me.lblHist_per_day_c2_19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_19.Location = New System.Drawing.Point(753, 4)
        Me.lblHist_per_day_c2_19.Name = "lblHist_per_day_c2_19"
        Me.lblHist_per_day_c2_19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_19.TabIndex = 17
        Me.lblHist_per_day_c2_19.Text = "0"
        '
        'lblHist_per_day_cal_h19
        '
        Me.lblHist_per_day_cal_h19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h19.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h19.Name = "lblHist_per_day_cal_h19"
        Me.lblHist_per_day_cal_h19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h19.TabIndex = 16
        Me.lblHist_per_day_cal_h19.Text = "0"
        '
        'lblHist_per_day_machine_eff19
        '
        Me.lblHist_per_day_machine_eff19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff19.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff19.Name = "lblHist_per_day_machine_eff19"
        Me.lblHist_per_day_machine_eff19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff19.TabIndex = 15
        Me.lblHist_per_day_machine_eff19.Text = "55,55"
        '
        'lblHist_per_day_r_time19
        '
        Me.lblHist_per_day_r_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time19.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time19.Name = "lblHist_per_day_r_time19"
        Me.lblHist_per_day_r_time19.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time19.TabIndex = 14
        Me.lblHist_per_day_r_time19.Text = "500000"
        Me.lblHist_per_day_r_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop19
        '
        Me.lblHist_per_day_nu_stop19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop19.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop19.Name = "lblHist_per_day_nu_stop19"
        Me.lblHist_per_day_nu_stop19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop19.TabIndex = 13
        Me.lblHist_per_day_nu_stop19.Text = "1000"
        '
        'lblHist_per_day_ctime19
        '
        Me.lblHist_per_day_ctime19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime19.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime19.Name = "lblHist_per_day_ctime19"
        Me.lblHist_per_day_ctime19.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime19.TabIndex = 12
        Me.lblHist_per_day_ctime19.Text = "10,10"
        '
        'lblHist_per_day_s_time19
        '
        Me.lblHist_per_day_s_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time19.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time19.Name = "lblHist_per_day_s_time19"
        Me.lblHist_per_day_s_time19.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time19.TabIndex = 11
        Me.lblHist_per_day_s_time19.Text = "500000"
        Me.lblHist_per_day_s_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk19
        '
        Me.lblHist_per_day_mk19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk19.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk19.Name = "lblHist_per_day_mk19"
        Me.lblHist_per_day_mk19.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk19.TabIndex = 8
        Me.lblHist_per_day_mk19.Text = "55,55"
        '
        'lblHist_per_day_cycle19
        '
        Me.lblHist_per_day_cycle19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle19.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle19.Name = "lblHist_per_day_cycle19"
        Me.lblHist_per_day_cycle19.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle19.TabIndex = 5
        Me.lblHist_per_day_cycle19.Text = "20000"
        Me.lblHist_per_day_cycle19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date19
        '
        Me.lblHist_per_day_date19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date19.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date19.Name = "lblHist_per_day_date19"
        Me.lblHist_per_day_date19.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date19.TabIndex = 2
        Me.lblHist_per_day_date19.Text = "2007-01-01"
        '
        'pnlHist_per_day18
        '
        Me.pnlHist_per_day18.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_c2_18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_cal_h18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_machine_eff18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_r_time18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_nu_stop18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_ctime18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_s_time18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_mk18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_cycle18)
        Me.pnlHist_per_day18.Controls.Add(Me.lblHist_per_day_date18)
        Me.pnlHist_per_day18.Location = New System.Drawing.Point(166, 562)
        Me.pnlHist_per_day18.Name = "pnlHist_per_day18"
        Me.pnlHist_per_day18.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day18.TabIndex = 91
        '
        'lblHist_per_day_c2_18
        '
        Me.lblHist_per_day_c2_18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_18.Location = New System.Drawing.Point(753, 4)
        Me.lblHist_per_day_c2_18.Name = "lblHist_per_day_c2_18"
        Me.lblHist_per_day_c2_18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_18.TabIndex = 17
        Me.lblHist_per_day_c2_18.Text = "0"
        '
        'lblHist_per_day_cal_h18
        '
        Me.lblHist_per_day_cal_h18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h18.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h18.Name = "lblHist_per_day_cal_h18"
        Me.lblHist_per_day_cal_h18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h18.TabIndex = 16
        Me.lblHist_per_day_cal_h18.Text = "0"
        '
        'lblHist_per_day_machine_eff18
        '
        Me.lblHist_per_day_machine_eff18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff18.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff18.Name = "lblHist_per_day_machine_eff18"
        Me.lblHist_per_day_machine_eff18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff18.TabIndex = 15
        Me.lblHist_per_day_machine_eff18.Text = "55,55"
        '
        'lblHist_per_day_r_time18
        '
        Me.lblHist_per_day_r_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time18.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time18.Name = "lblHist_per_day_r_time18"
        Me.lblHist_per_day_r_time18.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time18.TabIndex = 14
        Me.lblHist_per_day_r_time18.Text = "500000"
        Me.lblHist_per_day_r_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop18
        '
        Me.lblHist_per_day_nu_stop18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop18.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop18.Name = "lblHist_per_day_nu_stop18"
        Me.lblHist_per_day_nu_stop18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop18.TabIndex = 13
        Me.lblHist_per_day_nu_stop18.Text = "1000"
        '
        'lblHist_per_day_ctime18
        '
        Me.lblHist_per_day_ctime18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime18.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime18.Name = "lblHist_per_day_ctime18"
        Me.lblHist_per_day_ctime18.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime18.TabIndex = 12
        Me.lblHist_per_day_ctime18.Text = "10,10"
        '
        'lblHist_per_day_s_time18
        '
        Me.lblHist_per_day_s_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time18.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time18.Name = "lblHist_per_day_s_time18"
        Me.lblHist_per_day_s_time18.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time18.TabIndex = 11
        Me.lblHist_per_day_s_time18.Text = "500000"
        Me.lblHist_per_day_s_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk18
        '
        Me.lblHist_per_day_mk18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk18.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk18.Name = "lblHist_per_day_mk18"
        Me.lblHist_per_day_mk18.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk18.TabIndex = 8
        Me.lblHist_per_day_mk18.Text = "55,55"
        '
        'lblHist_per_day_cycle18
        '
        Me.lblHist_per_day_cycle18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle18.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle18.Name = "lblHist_per_day_cycle18"
        Me.lblHist_per_day_cycle18.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle18.TabIndex = 5
        Me.lblHist_per_day_cycle18.Text = "20000"
        Me.lblHist_per_day_cycle18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date18
        '
        Me.lblHist_per_day_date18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date18.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date18.Name = "lblHist_per_day_date18"
        Me.lblHist_per_day_date18.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date18.TabIndex = 2
        Me.lblHist_per_day_date18.Text = "2007-01-01"
        '
        'pnlHist_per_day17
        '
        Me.pnlHist_per_day17.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_c2_17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_cal_h17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_machine_eff17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_r_time17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_nu_stop17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_ctime17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_s_time17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_mk17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_cycle17)
        Me.pnlHist_per_day17.Controls.Add(Me.lblHist_per_day_date17)
        Me.pnlHist_per_day17.Location = New System.Drawing.Point(166, 533)
        Me.pnlHist_per_day17.Name = "pnlHist_per_day17"
        Me.pnlHist_per_day17.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day17.TabIndex = 90
        '
        'lblHist_per_day_c2_17
        '
        Me.lblHist_per_day_c2_17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_17.Location = New System.Drawing.Point(753, 4)
        Me.lblHist_per_day_c2_17.Name = "lblHist_per_day_c2_17"
        Me.lblHist_per_day_c2_17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_17.TabIndex = 17
        Me.lblHist_per_day_c2_17.Text = "0"
        '
        'lblHist_per_day_cal_h17
        '
        Me.lblHist_per_day_cal_h17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h17.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h17.Name = "lblHist_per_day_cal_h17"
        Me.lblHist_per_day_cal_h17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h17.TabIndex = 16
        Me.lblHist_per_day_cal_h17.Text = "0"
        '
        'lblHist_per_day_machine_eff17
        '
        Me.lblHist_per_day_machine_eff17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff17.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff17.Name = "lblHist_per_day_machine_eff17"
        Me.lblHist_per_day_machine_eff17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff17.TabIndex = 15
        Me.lblHist_per_day_machine_eff17.Text = "55,55"
        '
        'lblHist_per_day_r_time17
        '
        Me.lblHist_per_day_r_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time17.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time17.Name = "lblHist_per_day_r_time17"
        Me.lblHist_per_day_r_time17.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time17.TabIndex = 14
        Me.lblHist_per_day_r_time17.Text = "500000"
        Me.lblHist_per_day_r_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop17
        '
        Me.lblHist_per_day_nu_stop17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop17.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop17.Name = "lblHist_per_day_nu_stop17"
        Me.lblHist_per_day_nu_stop17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop17.TabIndex = 13
        Me.lblHist_per_day_nu_stop17.Text = "1000"
        '
        'lblHist_per_day_ctime17
        '
        Me.lblHist_per_day_ctime17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime17.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime17.Name = "lblHist_per_day_ctime17"
        Me.lblHist_per_day_ctime17.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime17.TabIndex = 12
        Me.lblHist_per_day_ctime17.Text = "10,10"
        '
        'lblHist_per_day_s_time17
        '
        Me.lblHist_per_day_s_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time17.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time17.Name = "lblHist_per_day_s_time17"
        Me.lblHist_per_day_s_time17.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time17.TabIndex = 11
        Me.lblHist_per_day_s_time17.Text = "500000"
        Me.lblHist_per_day_s_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk17
        '
        Me.lblHist_per_day_mk17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk17.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk17.Name = "lblHist_per_day_mk17"
        Me.lblHist_per_day_mk17.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk17.TabIndex = 8
        Me.lblHist_per_day_mk17.Text = "55,55"
        '
        'lblHist_per_day_cycle17
        '
        Me.lblHist_per_day_cycle17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle17.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle17.Name = "lblHist_per_day_cycle17"
        Me.lblHist_per_day_cycle17.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle17.TabIndex = 5
        Me.lblHist_per_day_cycle17.Text = "20000"
        Me.lblHist_per_day_cycle17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date17
        '
        Me.lblHist_per_day_date17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date17.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date17.Name = "lblHist_per_day_date17"
        Me.lblHist_per_day_date17.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date17.TabIndex = 2
        Me.lblHist_per_day_date17.Text = "2007-01-01"
        '
        'pnlHist_per_day16
        '
        Me.pnlHist_per_day16.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_c2_16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_cal_h16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_machine_eff16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_r_time16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_nu_stop16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_ctime16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_s_time16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_mk16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_cycle16)
        Me.pnlHist_per_day16.Controls.Add(Me.lblHist_per_day_date16)
        Me.pnlHist_per_day16.Location = New System.Drawing.Point(166, 504)
        Me.pnlHist_per_day16.Name = "pnlHist_per_day16"
        Me.pnlHist_per_day16.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day16.TabIndex = 89
        '
        'lblHist_per_day_c2_16
        '
        Me.lblHist_per_day_c2_16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_16.Location = New System.Drawing.Point(753, 5)
        Me.lblHist_per_day_c2_16.Name = "lblHist_per_day_c2_16"
        Me.lblHist_per_day_c2_16.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_16.TabIndex = 17
        Me.lblHist_per_day_c2_16.Text = "0"
        '
        'lblHist_per_day_cal_h16
        '
        Me.lblHist_per_day_cal_h16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h16.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h16.Name = "lblHist_per_day_cal_h16"
        Me.lblHist_per_day_cal_h16.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h16.TabIndex = 16
        Me.lblHist_per_day_cal_h16.Text = "0"
        '
        'lblHist_per_day_machine_eff16
        '
        Me.lblHist_per_day_machine_eff16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff16.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff16.Name = "lblHist_per_day_machine_eff16"
        Me.lblHist_per_day_machine_eff16.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff16.TabIndex = 15
        Me.lblHist_per_day_machine_eff16.Text = "55,55"
        '
        'lblHist_per_day_r_time16
        '
        Me.lblHist_per_day_r_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time16.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time16.Name = "lblHist_per_day_r_time16"
        Me.lblHist_per_day_r_time16.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time16.TabIndex = 14
        Me.lblHist_per_day_r_time16.Text = "500000"
        Me.lblHist_per_day_r_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop16
        '
        Me.lblHist_per_day_nu_stop16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop16.Location = New System.Drawing.Point(655, 4)
    End Sub

End Class
