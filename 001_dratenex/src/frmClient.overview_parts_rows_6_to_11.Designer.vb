Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.lblOverview_parts_stoptime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime11.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime11.Name = "lblOverview_parts_stoptime11"
        Me.lblOverview_parts_stoptime11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime11.TabIndex = 30
        Me.lblOverview_parts_stoptime11.Text = "101"
        Me.lblOverview_parts_stoptime11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime11
        '
        Me.lblOverview_parts_starttime11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime11.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime11.Name = "lblOverview_parts_starttime11"
        Me.lblOverview_parts_starttime11.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime11.TabIndex = 2
        Me.lblOverview_parts_starttime11.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder11
        '
        Me.lblOverview_parts_workorder11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder11.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder11.Name = "lblOverview_parts_workorder11"
        Me.lblOverview_parts_workorder11.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder11.TabIndex = 24
        Me.lblOverview_parts_workorder11.Text = "40000"
        '
        'lblOverview_parts_plan_ctime11
        '
        Me.lblOverview_parts_plan_ctime11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime11.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime11.Name = "lblOverview_parts_plan_ctime11"
        Me.lblOverview_parts_plan_ctime11.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime11.TabIndex = 20
        Me.lblOverview_parts_plan_ctime11.Text = "1000"
        Me.lblOverview_parts_plan_ctime11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime11
        '
        Me.lblOverview_parts_ctime11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime11.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime11.Name = "lblOverview_parts_ctime11"
        Me.lblOverview_parts_ctime11.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime11.TabIndex = 15
        Me.lblOverview_parts_ctime11.Text = "1000"
        Me.lblOverview_parts_ctime11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time11
        '
        Me.lblOverview_parts_run_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time11.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time11.Name = "lblOverview_parts_run_time11"
        Me.lblOverview_parts_run_time11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time11.TabIndex = 12
        Me.lblOverview_parts_run_time11.Text = "101"
        Me.lblOverview_parts_run_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff11
        '
        Me.lblOverview_parts_machine_eff11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff11.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff11.Name = "lblOverview_parts_machine_eff11"
        Me.lblOverview_parts_machine_eff11.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff11.TabIndex = 11
        Me.lblOverview_parts_machine_eff11.Text = "100"
        Me.lblOverview_parts_machine_eff11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts10
        '
        Me.pnlOverview_parts10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts10.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_op10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_scrap_qty10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_prod_manual_qty10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_plan_qty10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_prod_machine_qty10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_plan_time10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_tot_time10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_stoptime10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_starttime10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_workorder10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_plan_ctime10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_ctime10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_run_time10)
        Me.pnlOverview_parts10.Controls.Add(Me.lblOverview_parts_machine_eff10)
        Me.pnlOverview_parts10.Location = New System.Drawing.Point(166, 411)
        Me.pnlOverview_parts10.Name = "pnlOverview_parts10"
        Me.pnlOverview_parts10.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts10.TabIndex = 130
        '
        'lblOverview_parts_op10
        '
        Me.lblOverview_parts_op10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op10.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op10.Name = "lblOverview_parts_op10"
        Me.lblOverview_parts_op10.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op10.TabIndex = 52
        Me.lblOverview_parts_op10.Text = "10"
        Me.lblOverview_parts_op10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty10
        '
        Me.lblOverview_parts_scrap_qty10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty10.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty10.Name = "lblOverview_parts_scrap_qty10"
        Me.lblOverview_parts_scrap_qty10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty10.TabIndex = 51
        Me.lblOverview_parts_scrap_qty10.Text = "101"
        Me.lblOverview_parts_scrap_qty10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty10
        '
        Me.lblOverview_parts_prod_manual_qty10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty10.Location = New System.Drawing.Point(265, 3)
        Me.lblOverview_parts_prod_manual_qty10.Name = "lblOverview_parts_prod_manual_qty10"
        Me.lblOverview_parts_prod_manual_qty10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty10.TabIndex = 50
        Me.lblOverview_parts_prod_manual_qty10.Text = "101"
        Me.lblOverview_parts_prod_manual_qty10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty10
        '
        Me.lblOverview_parts_plan_qty10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty10.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty10.Name = "lblOverview_parts_plan_qty10"
        Me.lblOverview_parts_plan_qty10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty10.TabIndex = 34
        Me.lblOverview_parts_plan_qty10.Text = "101"
        Me.lblOverview_parts_plan_qty10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty10
        '
        Me.lblOverview_parts_prod_machine_qty10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty10.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty10.Name = "lblOverview_parts_prod_machine_qty10"
        Me.lblOverview_parts_prod_machine_qty10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty10.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty10.Text = "101"
        Me.lblOverview_parts_prod_machine_qty10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time10
        '
        Me.lblOverview_parts_plan_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time10.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time10.Name = "lblOverview_parts_plan_time10"
        Me.lblOverview_parts_plan_time10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time10.TabIndex = 32
        Me.lblOverview_parts_plan_time10.Text = "101"
        Me.lblOverview_parts_plan_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time10
        '
        Me.lblOverview_parts_tot_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time10.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time10.Name = "lblOverview_parts_tot_time10"
        Me.lblOverview_parts_tot_time10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time10.TabIndex = 31
        Me.lblOverview_parts_tot_time10.Text = "101"
        Me.lblOverview_parts_tot_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime10
        '
        Me.lblOverview_parts_stoptime10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime10.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime10.Name = "lblOverview_parts_stoptime10"
        Me.lblOverview_parts_stoptime10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime10.TabIndex = 30
        Me.lblOverview_parts_stoptime10.Text = "101"
        Me.lblOverview_parts_stoptime10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime10
        '
        Me.lblOverview_parts_starttime10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime10.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime10.Name = "lblOverview_parts_starttime10"
        Me.lblOverview_parts_starttime10.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime10.TabIndex = 2
        Me.lblOverview_parts_starttime10.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder10
        '
        Me.lblOverview_parts_workorder10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder10.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder10.Name = "lblOverview_parts_workorder10"
        Me.lblOverview_parts_workorder10.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder10.TabIndex = 24
        Me.lblOverview_parts_workorder10.Text = "40000"
        '
        'lblOverview_parts_plan_ctime10
        '
        Me.lblOverview_parts_plan_ctime10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime10.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime10.Name = "lblOverview_parts_plan_ctime10"
        Me.lblOverview_parts_plan_ctime10.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime10.TabIndex = 20
        Me.lblOverview_parts_plan_ctime10.Text = "1000"
        Me.lblOverview_parts_plan_ctime10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime10
        '
        Me.lblOverview_parts_ctime10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime10.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime10.Name = "lblOverview_parts_ctime10"
        Me.lblOverview_parts_ctime10.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime10.TabIndex = 15
        Me.lblOverview_parts_ctime10.Text = "1000"
        Me.lblOverview_parts_ctime10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time10
        '
        Me.lblOverview_parts_run_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time10.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time10.Name = "lblOverview_parts_run_time10"
        Me.lblOverview_parts_run_time10.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time10.TabIndex = 12
        Me.lblOverview_parts_run_time10.Text = "101"
        Me.lblOverview_parts_run_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff10
        '
        Me.lblOverview_parts_machine_eff10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff10.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff10.Name = "lblOverview_parts_machine_eff10"
        Me.lblOverview_parts_machine_eff10.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff10.TabIndex = 11
        Me.lblOverview_parts_machine_eff10.Text = "100"
        Me.lblOverview_parts_machine_eff10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts9
        '
        Me.pnlOverview_parts9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts9.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_op9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_scrap_qty9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_prod_manual_qty9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_plan_qty9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_prod_machine_qty9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_plan_time9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_tot_time9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_stoptime9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_starttime9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_workorder9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_plan_ctime9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_ctime9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_run_time9)
        Me.pnlOverview_parts9.Controls.Add(Me.lblOverview_parts_machine_eff9)
        Me.pnlOverview_parts9.Location = New System.Drawing.Point(166, 382)
        Me.pnlOverview_parts9.Name = "pnlOverview_parts9"
        Me.pnlOverview_parts9.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts9.TabIndex = 130
        '
        'lblOverview_parts_op9
        '
        Me.lblOverview_parts_op9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op9.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op9.Name = "lblOverview_parts_op9"
        Me.lblOverview_parts_op9.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op9.TabIndex = 45
        Me.lblOverview_parts_op9.Text = "10"
        Me.lblOverview_parts_op9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty9
        '
        Me.lblOverview_parts_scrap_qty9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty9.Location = New System.Drawing.Point(324, 3)
        Me.lblOverview_parts_scrap_qty9.Name = "lblOverview_parts_scrap_qty9"
        Me.lblOverview_parts_scrap_qty9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty9.TabIndex = 44
        Me.lblOverview_parts_scrap_qty9.Text = "101"
        Me.lblOverview_parts_scrap_qty9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty9
        '
        Me.lblOverview_parts_prod_manual_qty9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty9.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty9.Name = "lblOverview_parts_prod_manual_qty9"
        Me.lblOverview_parts_prod_manual_qty9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty9.TabIndex = 43
        Me.lblOverview_parts_prod_manual_qty9.Text = "101"
        Me.lblOverview_parts_prod_manual_qty9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty9
        '
        Me.lblOverview_parts_plan_qty9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty9.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty9.Name = "lblOverview_parts_plan_qty9"
        Me.lblOverview_parts_plan_qty9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty9.TabIndex = 34
        Me.lblOverview_parts_plan_qty9.Text = "101"
        Me.lblOverview_parts_plan_qty9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty9
        '
        Me.lblOverview_parts_prod_machine_qty9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty9.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty9.Name = "lblOverview_parts_prod_machine_qty9"
        Me.lblOverview_parts_prod_machine_qty9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty9.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty9.Text = "101"
        Me.lblOverview_parts_prod_machine_qty9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time9
        '
        Me.lblOverview_parts_plan_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time9.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time9.Name = "lblOverview_parts_plan_time9"
        Me.lblOverview_parts_plan_time9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time9.TabIndex = 32
        Me.lblOverview_parts_plan_time9.Text = "101"
        Me.lblOverview_parts_plan_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time9
        '
        Me.lblOverview_parts_tot_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time9.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time9.Name = "lblOverview_parts_tot_time9"
        Me.lblOverview_parts_tot_time9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time9.TabIndex = 31
        Me.lblOverview_parts_tot_time9.Text = "101"
        Me.lblOverview_parts_tot_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime9
        '
        Me.lblOverview_parts_stoptime9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime9.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime9.Name = "lblOverview_parts_stoptime9"
        Me.lblOverview_parts_stoptime9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime9.TabIndex = 30
        Me.lblOverview_parts_stoptime9.Text = "101"
        Me.lblOverview_parts_stoptime9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime9
        '
        Me.lblOverview_parts_starttime9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime9.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime9.Name = "lblOverview_parts_starttime9"
        Me.lblOverview_parts_starttime9.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime9.TabIndex = 2
        Me.lblOverview_parts_starttime9.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder9
        '
        Me.lblOverview_parts_workorder9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder9.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder9.Name = "lblOverview_parts_workorder9"
        Me.lblOverview_parts_workorder9.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder9.TabIndex = 24
        Me.lblOverview_parts_workorder9.Text = "40000"
        '
        'lblOverview_parts_plan_ctime9
        '
        Me.lblOverview_parts_plan_ctime9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime9.Location = New System.Drawing.Point(667, 2)
        Me.lblOverview_parts_plan_ctime9.Name = "lblOverview_parts_plan_ctime9"
        Me.lblOverview_parts_plan_ctime9.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime9.TabIndex = 20
        Me.lblOverview_parts_plan_ctime9.Text = "1000"
        Me.lblOverview_parts_plan_ctime9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime9
        '
        Me.lblOverview_parts_ctime9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime9.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime9.Name = "lblOverview_parts_ctime9"
        Me.lblOverview_parts_ctime9.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime9.TabIndex = 15
        Me.lblOverview_parts_ctime9.Text = "1000"
        Me.lblOverview_parts_ctime9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time9
        '
        Me.lblOverview_parts_run_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time9.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time9.Name = "lblOverview_parts_run_time9"
        Me.lblOverview_parts_run_time9.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time9.TabIndex = 12
        Me.lblOverview_parts_run_time9.Text = "101"
        Me.lblOverview_parts_run_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff9
        '
        Me.lblOverview_parts_machine_eff9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff9.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff9.Name = "lblOverview_parts_machine_eff9"
        Me.lblOverview_parts_machine_eff9.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff9.TabIndex = 11
        Me.lblOverview_parts_machine_eff9.Text = "100"
        Me.lblOverview_parts_machine_eff9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts8
        '
        Me.pnlOverview_parts8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts8.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_op8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_scrap_qty8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_prod_manual_qty8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_plan_qty8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_prod_machine_qty8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_plan_time8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_tot_time8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_stoptime8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_starttime8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_workorder8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_plan_ctime8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_ctime8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_run_time8)
        Me.pnlOverview_parts8.Controls.Add(Me.lblOverview_parts_machine_eff8)
        Me.pnlOverview_parts8.Location = New System.Drawing.Point(166, 353)
        Me.pnlOverview_parts8.Name = "pnlOverview_parts8"
        Me.pnlOverview_parts8.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts8.TabIndex = 130
        '
        'lblOverview_parts_op8
        '
        Me.lblOverview_parts_op8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op8.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op8.Name = "lblOverview_parts_op8"
        Me.lblOverview_parts_op8.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op8.TabIndex = 43
        Me.lblOverview_parts_op8.Text = "10"
        Me.lblOverview_parts_op8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty8
        '
        Me.lblOverview_parts_scrap_qty8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty8.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty8.Name = "lblOverview_parts_scrap_qty8"
        Me.lblOverview_parts_scrap_qty8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty8.TabIndex = 41
        Me.lblOverview_parts_scrap_qty8.Text = "101"
        Me.lblOverview_parts_scrap_qty8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty8
        '
        Me.lblOverview_parts_prod_manual_qty8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty8.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty8.Name = "lblOverview_parts_prod_manual_qty8"
        Me.lblOverview_parts_prod_manual_qty8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty8.TabIndex = 36
        Me.lblOverview_parts_prod_manual_qty8.Text = "101"
        Me.lblOverview_parts_prod_manual_qty8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty8
        '
        Me.lblOverview_parts_plan_qty8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty8.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty8.Name = "lblOverview_parts_plan_qty8"
        Me.lblOverview_parts_plan_qty8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty8.TabIndex = 34
        Me.lblOverview_parts_plan_qty8.Text = "101"
        Me.lblOverview_parts_plan_qty8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty8
        '
        Me.lblOverview_parts_prod_machine_qty8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty8.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty8.Name = "lblOverview_parts_prod_machine_qty8"
        Me.lblOverview_parts_prod_machine_qty8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty8.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty8.Text = "101"
        Me.lblOverview_parts_prod_machine_qty8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time8
        '
        Me.lblOverview_parts_plan_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time8.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time8.Name = "lblOverview_parts_plan_time8"
        Me.lblOverview_parts_plan_time8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time8.TabIndex = 32
        Me.lblOverview_parts_plan_time8.Text = "101"
        Me.lblOverview_parts_plan_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time8
        '
        Me.lblOverview_parts_tot_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time8.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time8.Name = "lblOverview_parts_tot_time8"
        Me.lblOverview_parts_tot_time8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time8.TabIndex = 31
        Me.lblOverview_parts_tot_time8.Text = "101"
        Me.lblOverview_parts_tot_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime8
        '
        Me.lblOverview_parts_stoptime8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime8.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime8.Name = "lblOverview_parts_stoptime8"
        Me.lblOverview_parts_stoptime8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime8.TabIndex = 30
        Me.lblOverview_parts_stoptime8.Text = "101"
        Me.lblOverview_parts_stoptime8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime8
        '
        Me.lblOverview_parts_starttime8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime8.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime8.Name = "lblOverview_parts_starttime8"
        Me.lblOverview_parts_starttime8.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime8.TabIndex = 2
        Me.lblOverview_parts_starttime8.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder8
        '
        Me.lblOverview_parts_workorder8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder8.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder8.Name = "lblOverview_parts_workorder8"
        Me.lblOverview_parts_workorder8.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder8.TabIndex = 24
        Me.lblOverview_parts_workorder8.Text = "40000"
        '
        'lblOverview_parts_plan_ctime8
        '
        Me.lblOverview_parts_plan_ctime8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime8.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime8.Name = "lblOverview_parts_plan_ctime8"
        Me.lblOverview_parts_plan_ctime8.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime8.TabIndex = 20
        Me.lblOverview_parts_plan_ctime8.Text = "1000"
        Me.lblOverview_parts_plan_ctime8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime8
        '
        Me.lblOverview_parts_ctime8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime8.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime8.Name = "lblOverview_parts_ctime8"
        Me.lblOverview_parts_ctime8.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime8.TabIndex = 15
        Me.lblOverview_parts_ctime8.Text = "1000"
        Me.lblOverview_parts_ctime8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time8
        '
        Me.lblOverview_parts_run_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time8.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time8.Name = "lblOverview_parts_run_time8"
        Me.lblOverview_parts_run_time8.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time8.TabIndex = 12
        Me.lblOverview_parts_run_time8.Text = "101"
        Me.lblOverview_parts_run_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff8
        '
        Me.lblOverview_parts_machine_eff8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff8.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff8.Name = "lblOverview_parts_machine_eff8"
        Me.lblOverview_parts_machine_eff8.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff8.TabIndex = 11
        Me.lblOverview_parts_machine_eff8.Text = "100"
        Me.lblOverview_parts_machine_eff8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts7
        '
        Me.pnlOverview_parts7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts7.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_op7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_scrap_qty7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_prod_manual_qty7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_plan_qty7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_prod_machine_qty7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_plan_time7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_tot_time7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_stoptime7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_starttime7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_workorder7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_plan_ctime7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_ctime7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_run_time7)
        Me.pnlOverview_parts7.Controls.Add(Me.lblOverview_parts_machine_eff7)
        Me.pnlOverview_parts7.Location = New System.Drawing.Point(166, 324)
        Me.pnlOverview_parts7.Name = "pnlOverview_parts7"
        Me.pnlOverview_parts7.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts7.TabIndex = 130
        '
        'lblOverview_parts_op7
        '
        Me.lblOverview_parts_op7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op7.Location = New System.Drawing.Point(774, 2)
        Me.lblOverview_parts_op7.Name = "lblOverview_parts_op7"
        Me.lblOverview_parts_op7.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op7.TabIndex = 43
        Me.lblOverview_parts_op7.Text = "10"
        Me.lblOverview_parts_op7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty7
        '
        Me.lblOverview_parts_scrap_qty7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty7.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty7.Name = "lblOverview_parts_scrap_qty7"
        Me.lblOverview_parts_scrap_qty7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty7.TabIndex = 41
        Me.lblOverview_parts_scrap_qty7.Text = "101"
        Me.lblOverview_parts_scrap_qty7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty7
        '
        Me.lblOverview_parts_prod_manual_qty7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty7.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty7.Name = "lblOverview_parts_prod_manual_qty7"
        Me.lblOverview_parts_prod_manual_qty7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty7.TabIndex = 37
        Me.lblOverview_parts_prod_manual_qty7.Text = "101"
        Me.lblOverview_parts_prod_manual_qty7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty7
        '
        Me.lblOverview_parts_plan_qty7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty7.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty7.Name = "lblOverview_parts_plan_qty7"
        Me.lblOverview_parts_plan_qty7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty7.TabIndex = 34
        Me.lblOverview_parts_plan_qty7.Text = "101"
        Me.lblOverview_parts_plan_qty7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty7
        '
        Me.lblOverview_parts_prod_machine_qty7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty7.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty7.Name = "lblOverview_parts_prod_machine_qty7"
        Me.lblOverview_parts_prod_machine_qty7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty7.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty7.Text = "101"
        Me.lblOverview_parts_prod_machine_qty7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time7
        '
        Me.lblOverview_parts_plan_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time7.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time7.Name = "lblOverview_parts_plan_time7"
        Me.lblOverview_parts_plan_time7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time7.TabIndex = 32
        Me.lblOverview_parts_plan_time7.Text = "101"
        Me.lblOverview_parts_plan_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time7
        '
        Me.lblOverview_parts_tot_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time7.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time7.Name = "lblOverview_parts_tot_time7"
        Me.lblOverview_parts_tot_time7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time7.TabIndex = 31
        Me.lblOverview_parts_tot_time7.Text = "101"
        Me.lblOverview_parts_tot_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime7
        '
        Me.lblOverview_parts_stoptime7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime7.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime7.Name = "lblOverview_parts_stoptime7"
        Me.lblOverview_parts_stoptime7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime7.TabIndex = 30
        Me.lblOverview_parts_stoptime7.Text = "101"
        Me.lblOverview_parts_stoptime7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime7
        '
        Me.lblOverview_parts_starttime7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime7.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime7.Name = "lblOverview_parts_starttime7"
        Me.lblOverview_parts_starttime7.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime7.TabIndex = 2
        Me.lblOverview_parts_starttime7.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder7
        '
        Me.lblOverview_parts_workorder7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder7.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder7.Name = "lblOverview_parts_workorder7"
        Me.lblOverview_parts_workorder7.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder7.TabIndex = 24
        Me.lblOverview_parts_workorder7.Text = "40000"
        '
        'lblOverview_parts_plan_ctime7
        '
        Me.lblOverview_parts_plan_ctime7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime7.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime7.Name = "lblOverview_parts_plan_ctime7"
        Me.lblOverview_parts_plan_ctime7.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime7.TabIndex = 20
        Me.lblOverview_parts_plan_ctime7.Text = "1000"
        Me.lblOverview_parts_plan_ctime7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime7
        '
        Me.lblOverview_parts_ctime7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime7.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime7.Name = "lblOverview_parts_ctime7"
        Me.lblOverview_parts_ctime7.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime7.TabIndex = 15
        Me.lblOverview_parts_ctime7.Text = "1000"
        Me.lblOverview_parts_ctime7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time7
        '
        Me.lblOverview_parts_run_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time7.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time7.Name = "lblOverview_parts_run_time7"
        Me.lblOverview_parts_run_time7.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time7.TabIndex = 12
        Me.lblOverview_parts_run_time7.Text = "101"
        Me.lblOverview_parts_run_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff7
        '
        Me.lblOverview_parts_machine_eff7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff7.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff7.Name = "lblOverview_parts_machine_eff7"
        Me.lblOverview_parts_machine_eff7.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff7.TabIndex = 11
        Me.lblOverview_parts_machine_eff7.Text = "100"
        Me.lblOverview_parts_machine_eff7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts6
        '
        Me.pnlOverview_parts6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts6.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_op6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_scrap_qty6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_plan_qty6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_prod_manual_qty6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_prod_machine_qty6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_plan_time6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_tot_time6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_stoptime6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_starttime6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_workorder6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_plan_ctime6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_ctime6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_run_time6)
        Me.pnlOverview_parts6.Controls.Add(Me.lblOverview_parts_machine_eff6)
        Me.pnlOverview_parts6.Location = New System.Drawing.Point(166, 295)
        Me.pnlOverview_parts6.Name = "pnlOverview_parts6"
        Me.pnlOverview_parts6.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts6.TabIndex = 130
        '
        'lblOverview_parts_op6
        '
        Me.lblOverview_parts_op6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op6.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op6.Name = "lblOverview_parts_op6"
        Me.lblOverview_parts_op6.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op6.TabIndex = 43
        Me.lblOverview_parts_op6.Text = "10"
        Me.lblOverview_parts_op6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty6
        '
        Me.lblOverview_parts_scrap_qty6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty6.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty6.Name = "lblOverview_parts_scrap_qty6"
        Me.lblOverview_parts_scrap_qty6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty6.TabIndex = 41
        Me.lblOverview_parts_scrap_qty6.Text = "101"
        Me.lblOverview_parts_scrap_qty6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty6
        '
        Me.lblOverview_parts_plan_qty6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty6.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty6.Name = "lblOverview_parts_plan_qty6"
        Me.lblOverview_parts_plan_qty6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty6.TabIndex = 34
        Me.lblOverview_parts_plan_qty6.Text = "101"
        Me.lblOverview_parts_plan_qty6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty6
        '
        Me.lblOverview_parts_prod_manual_qty6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty6.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty6.Name = "lblOverview_parts_prod_manual_qty6"
        Me.lblOverview_parts_prod_manual_qty6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty6.TabIndex = 35
        Me.lblOverview_parts_prod_manual_qty6.Text = "101"
        Me.lblOverview_parts_prod_manual_qty6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty6
        '
        Me.lblOverview_parts_prod_machine_qty6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty6.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty6.Name = "lblOverview_parts_prod_machine_qty6"
        Me.lblOverview_parts_prod_machine_qty6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty6.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty6.Text = "101"
        Me.lblOverview_parts_prod_machine_qty6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time6
        '
        Me.lblOverview_parts_plan_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time6.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time6.Name = "lblOverview_parts_plan_time6"
        Me.lblOverview_parts_plan_time6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time6.TabIndex = 32
        Me.lblOverview_parts_plan_time6.Text = "101"
        Me.lblOverview_parts_plan_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time6
        '
        Me.lblOverview_parts_tot_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time6.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time6.Name = "lblOverview_parts_tot_time6"
        Me.lblOverview_parts_tot_time6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time6.TabIndex = 31
        Me.lblOverview_parts_tot_time6.Text = "101"
        Me.lblOverview_parts_tot_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime6
        '
        Me.lblOverview_parts_stoptime6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime6.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime6.Name = "lblOverview_parts_stoptime6"
        Me.lblOverview_parts_stoptime6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime6.TabIndex = 30
        Me.lblOverview_parts_stoptime6.Text = "101"
        Me.lblOverview_parts_stoptime6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime6
        '
        Me.lblOverview_parts_starttime6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime6.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime6.Name = "lblOverview_parts_starttime6"
        Me.lblOverview_parts_starttime6.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime6.TabIndex = 2
        Me.lblOverview_parts_starttime6.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder6
        '
        Me.lblOverview_parts_workorder6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder6.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder6.Name = "lblOverview_parts_workorder6"
        Me.lblOverview_parts_workorder6.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder6.TabIndex = 24
        Me.lblOverview_parts_workorder6.Text = "40000"
        '
        'lblOverview_parts_plan_ctime6
        '
        Me.lblOverview_parts_plan_ctime6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime6.Location = New System.Drawing.Point(667, 3)
    End Sub

End Class
