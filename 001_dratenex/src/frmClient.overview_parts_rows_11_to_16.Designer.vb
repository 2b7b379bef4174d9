Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.lblOverview_parts_prod_machine_qty16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time16.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time16.Name = "lblOverview_parts_plan_time16"
        Me.lblOverview_parts_plan_time16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time16.TabIndex = 32
        Me.lblOverview_parts_plan_time16.Text = "101"
        Me.lblOverview_parts_plan_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_tot_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time16.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time16.Name = "lblOverview_parts_tot_time16"
        Me.lblOverview_parts_tot_time16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time16.TabIndex = 31
        Me.lblOverview_parts_tot_time16.Text = "101"
        Me.lblOverview_parts_tot_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_stoptime16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime16.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime16.Name = "lblOverview_parts_stoptime16"
        Me.lblOverview_parts_stoptime16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime16.TabIndex = 30
        Me.lblOverview_parts_stoptime16.Text = "101"
        Me.lblOverview_parts_stoptime16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_starttime16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime16.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime16.Name = "lblOverview_parts_starttime16"
        Me.lblOverview_parts_starttime16.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime16.TabIndex = 2
        Me.lblOverview_parts_starttime16.Text = "2007-01-01 12:00:00"
        Me.lblOverview_parts_workorder16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder16.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder16.Name = "lblOverview_parts_workorder16"
        Me.lblOverview_parts_workorder16.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder16.TabIndex = 24
        Me.lblOverview_parts_workorder16.Text = "40000"
        Me.lblOverview_parts_plan_ctime16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime16.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime16.Name = "lblOverview_parts_plan_ctime16"
        Me.lblOverview_parts_plan_ctime16.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime16.TabIndex = 20
        Me.lblOverview_parts_plan_ctime16.Text = "1000"
        Me.lblOverview_parts_plan_ctime16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_ctime16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime16.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime16.Name = "lblOverview_parts_ctime16"
        Me.lblOverview_parts_ctime16.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime16.TabIndex = 15
        Me.lblOverview_parts_ctime16.Text = "1000"
        Me.lblOverview_parts_ctime16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_run_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time16.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time16.Name = "lblOverview_parts_run_time16"
        Me.lblOverview_parts_run_time16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time16.TabIndex = 12
        Me.lblOverview_parts_run_time16.Text = "101"
        Me.lblOverview_parts_run_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_machine_eff16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff16.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff16.Name = "lblOverview_parts_machine_eff16"
        Me.lblOverview_parts_machine_eff16.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff16.TabIndex = 11
        Me.lblOverview_parts_machine_eff16.Text = "100"
        Me.lblOverview_parts_machine_eff16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_parts15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts15.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_op15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_scrap_qty15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_prod_manual_qty15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_plan_qty15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_prod_machine_qty15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_plan_time15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_tot_time15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_stoptime15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_starttime15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_workorder15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_plan_ctime15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_ctime15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_run_time15)
        Me.pnlOverview_parts15.Controls.Add(Me.lblOverview_parts_machine_eff15)
        Me.pnlOverview_parts15.Location = New System.Drawing.Point(166, 556)
        Me.pnlOverview_parts15.Name = "pnlOverview_parts15"
        Me.pnlOverview_parts15.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts15.TabIndex = 130
        Me.lblOverview_parts_op15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op15.Location = New System.Drawing.Point(774, 4)
        Me.lblOverview_parts_op15.Name = "lblOverview_parts_op15"
        Me.lblOverview_parts_op15.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op15.TabIndex = 53
        Me.lblOverview_parts_op15.Text = "10"
        Me.lblOverview_parts_op15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_scrap_qty15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty15.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty15.Name = "lblOverview_parts_scrap_qty15"
        Me.lblOverview_parts_scrap_qty15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty15.TabIndex = 46
        Me.lblOverview_parts_scrap_qty15.Text = "101"
        Me.lblOverview_parts_scrap_qty15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_manual_qty15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty15.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty15.Name = "lblOverview_parts_prod_manual_qty15"
        Me.lblOverview_parts_prod_manual_qty15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty15.TabIndex = 45
        Me.lblOverview_parts_prod_manual_qty15.Text = "101"
        Me.lblOverview_parts_prod_manual_qty15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_qty15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty15.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty15.Name = "lblOverview_parts_plan_qty15"
        Me.lblOverview_parts_plan_qty15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty15.TabIndex = 34
        Me.lblOverview_parts_plan_qty15.Text = "101"
        Me.lblOverview_parts_plan_qty15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_machine_qty15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty15.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty15.Name = "lblOverview_parts_prod_machine_qty15"
        Me.lblOverview_parts_prod_machine_qty15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty15.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty15.Text = "101"
        Me.lblOverview_parts_prod_machine_qty15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time15.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time15.Name = "lblOverview_parts_plan_time15"
        Me.lblOverview_parts_plan_time15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time15.TabIndex = 32
        Me.lblOverview_parts_plan_time15.Text = "101"
        Me.lblOverview_parts_plan_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_tot_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time15.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time15.Name = "lblOverview_parts_tot_time15"
        Me.lblOverview_parts_tot_time15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time15.TabIndex = 31
        Me.lblOverview_parts_tot_time15.Text = "101"
        Me.lblOverview_parts_tot_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_stoptime15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime15.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime15.Name = "lblOverview_parts_stoptime15"
        Me.lblOverview_parts_stoptime15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime15.TabIndex = 30
        Me.lblOverview_parts_stoptime15.Text = "101"
        Me.lblOverview_parts_stoptime15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_starttime15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime15.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime15.Name = "lblOverview_parts_starttime15"
        Me.lblOverview_parts_starttime15.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime15.TabIndex = 2
        Me.lblOverview_parts_starttime15.Text = "2007-01-01 12:00:00"
        Me.lblOverview_parts_workorder15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder15.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder15.Name = "lblOverview_parts_workorder15"
        Me.lblOverview_parts_workorder15.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder15.TabIndex = 24
        Me.lblOverview_parts_workorder15.Text = "40000"
        Me.lblOverview_parts_plan_ctime15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime15.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime15.Name = "lblOverview_parts_plan_ctime15"
        Me.lblOverview_parts_plan_ctime15.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime15.TabIndex = 20
        Me.lblOverview_parts_plan_ctime15.Text = "1000"
        Me.lblOverview_parts_plan_ctime15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_ctime15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime15.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime15.Name = "lblOverview_parts_ctime15"
        Me.lblOverview_parts_ctime15.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime15.TabIndex = 15
        Me.lblOverview_parts_ctime15.Text = "1000"
        Me.lblOverview_parts_ctime15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_run_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time15.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time15.Name = "lblOverview_parts_run_time15"
        Me.lblOverview_parts_run_time15.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time15.TabIndex = 12
        Me.lblOverview_parts_run_time15.Text = "101"
        Me.lblOverview_parts_run_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_machine_eff15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff15.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff15.Name = "lblOverview_parts_machine_eff15"
        Me.lblOverview_parts_machine_eff15.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff15.TabIndex = 11
        Me.lblOverview_parts_machine_eff15.Text = "100"
        Me.lblOverview_parts_machine_eff15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_parts14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts14.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_op14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_scrap_qty14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_prod_manual_qty14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_plan_qty14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_prod_machine_qty14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_plan_time14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_tot_time14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_stoptime14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_starttime14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_workorder14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_plan_ctime14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_ctime14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_run_time14)
        Me.pnlOverview_parts14.Controls.Add(Me.lblOverview_parts_machine_eff14)
        Me.pnlOverview_parts14.Location = New System.Drawing.Point(166, 527)
        Me.pnlOverview_parts14.Name = "pnlOverview_parts14"
        Me.pnlOverview_parts14.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts14.TabIndex = 130
        Me.lblOverview_parts_op14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op14.Location = New System.Drawing.Point(775, 4)
        Me.lblOverview_parts_op14.Name = "lblOverview_parts_op14"
        Me.lblOverview_parts_op14.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op14.TabIndex = 53
        Me.lblOverview_parts_op14.Text = "10"
        Me.lblOverview_parts_op14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_scrap_qty14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty14.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty14.Name = "lblOverview_parts_scrap_qty14"
        Me.lblOverview_parts_scrap_qty14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty14.TabIndex = 49
        Me.lblOverview_parts_scrap_qty14.Text = "101"
        Me.lblOverview_parts_scrap_qty14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_manual_qty14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty14.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty14.Name = "lblOverview_parts_prod_manual_qty14"
        Me.lblOverview_parts_prod_manual_qty14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty14.TabIndex = 48
        Me.lblOverview_parts_prod_manual_qty14.Text = "101"
        Me.lblOverview_parts_prod_manual_qty14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_qty14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty14.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty14.Name = "lblOverview_parts_plan_qty14"
        Me.lblOverview_parts_plan_qty14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty14.TabIndex = 34
        Me.lblOverview_parts_plan_qty14.Text = "101"
        Me.lblOverview_parts_plan_qty14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_machine_qty14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty14.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty14.Name = "lblOverview_parts_prod_machine_qty14"
        Me.lblOverview_parts_prod_machine_qty14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty14.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty14.Text = "101"
        Me.lblOverview_parts_prod_machine_qty14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time14.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time14.Name = "lblOverview_parts_plan_time14"
        Me.lblOverview_parts_plan_time14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time14.TabIndex = 32
        Me.lblOverview_parts_plan_time14.Text = "101"
        Me.lblOverview_parts_plan_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_tot_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time14.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time14.Name = "lblOverview_parts_tot_time14"
        Me.lblOverview_parts_tot_time14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time14.TabIndex = 31
        Me.lblOverview_parts_tot_time14.Text = "101"
        Me.lblOverview_parts_tot_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_stoptime14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime14.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime14.Name = "lblOverview_parts_stoptime14"
        Me.lblOverview_parts_stoptime14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime14.TabIndex = 30
        Me.lblOverview_parts_stoptime14.Text = "101"
        Me.lblOverview_parts_stoptime14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_starttime14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime14.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime14.Name = "lblOverview_parts_starttime14"
        Me.lblOverview_parts_starttime14.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime14.TabIndex = 2
        Me.lblOverview_parts_starttime14.Text = "2007-01-01 12:00:00"
        Me.lblOverview_parts_workorder14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder14.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder14.Name = "lblOverview_parts_workorder14"
        Me.lblOverview_parts_workorder14.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder14.TabIndex = 24
        Me.lblOverview_parts_workorder14.Text = "40000"
        Me.lblOverview_parts_plan_ctime14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime14.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime14.Name = "lblOverview_parts_plan_ctime14"
        Me.lblOverview_parts_plan_ctime14.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime14.TabIndex = 20
        Me.lblOverview_parts_plan_ctime14.Text = "1000"
        Me.lblOverview_parts_plan_ctime14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_ctime14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime14.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime14.Name = "lblOverview_parts_ctime14"
        Me.lblOverview_parts_ctime14.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime14.TabIndex = 15
        Me.lblOverview_parts_ctime14.Text = "1000"
        Me.lblOverview_parts_ctime14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_run_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time14.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time14.Name = "lblOverview_parts_run_time14"
        Me.lblOverview_parts_run_time14.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time14.TabIndex = 12
        Me.lblOverview_parts_run_time14.Text = "101"
        Me.lblOverview_parts_run_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_machine_eff14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff14.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff14.Name = "lblOverview_parts_machine_eff14"
        Me.lblOverview_parts_machine_eff14.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff14.TabIndex = 11
        Me.lblOverview_parts_machine_eff14.Text = "100"
        Me.lblOverview_parts_machine_eff14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_parts13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts13.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_op13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_scrap_qty13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_prod_manual_qty13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_plan_qty13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_prod_machine_qty13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_plan_time13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_tot_time13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_stoptime13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_starttime13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_workorder13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_plan_ctime13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_ctime13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_run_time13)
        Me.pnlOverview_parts13.Controls.Add(Me.lblOverview_parts_machine_eff13)
        Me.pnlOverview_parts13.Location = New System.Drawing.Point(166, 498)
        Me.pnlOverview_parts13.Name = "pnlOverview_parts13"
        Me.pnlOverview_parts13.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts13.TabIndex = 130
        Me.lblOverview_parts_op13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op13.Location = New System.Drawing.Point(774, 4)
        Me.lblOverview_parts_op13.Name = "lblOverview_parts_op13"
        Me.lblOverview_parts_op13.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op13.TabIndex = 53
        Me.lblOverview_parts_op13.Text = "10"
        Me.lblOverview_parts_op13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_scrap_qty13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty13.Location = New System.Drawing.Point(322, 4)
        Me.lblOverview_parts_scrap_qty13.Name = "lblOverview_parts_scrap_qty13"
        Me.lblOverview_parts_scrap_qty13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty13.TabIndex = 52
        Me.lblOverview_parts_scrap_qty13.Text = "101"
        Me.lblOverview_parts_scrap_qty13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_manual_qty13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty13.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty13.Name = "lblOverview_parts_prod_manual_qty13"
        Me.lblOverview_parts_prod_manual_qty13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty13.TabIndex = 51
        Me.lblOverview_parts_prod_manual_qty13.Text = "101"
        Me.lblOverview_parts_prod_manual_qty13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_qty13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty13.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty13.Name = "lblOverview_parts_plan_qty13"
        Me.lblOverview_parts_plan_qty13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty13.TabIndex = 34
        Me.lblOverview_parts_plan_qty13.Text = "101"
        Me.lblOverview_parts_plan_qty13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_machine_qty13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty13.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty13.Name = "lblOverview_parts_prod_machine_qty13"
        Me.lblOverview_parts_prod_machine_qty13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty13.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty13.Text = "101"
        Me.lblOverview_parts_prod_machine_qty13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time13.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time13.Name = "lblOverview_parts_plan_time13"
        Me.lblOverview_parts_plan_time13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time13.TabIndex = 32
        Me.lblOverview_parts_plan_time13.Text = "101"
        Me.lblOverview_parts_plan_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_tot_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time13.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time13.Name = "lblOverview_parts_tot_time13"
        Me.lblOverview_parts_tot_time13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time13.TabIndex = 31
        Me.lblOverview_parts_tot_time13.Text = "101"
        Me.lblOverview_parts_tot_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_stoptime13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime13.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime13.Name = "lblOverview_parts_stoptime13"
        Me.lblOverview_parts_stoptime13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime13.TabIndex = 30
        Me.lblOverview_parts_stoptime13.Text = "101"
        Me.lblOverview_parts_stoptime13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_starttime13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime13.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime13.Name = "lblOverview_parts_starttime13"
        Me.lblOverview_parts_starttime13.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime13.TabIndex = 2
        Me.lblOverview_parts_starttime13.Text = "2007-01-01 12:00:00"
        Me.lblOverview_parts_workorder13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder13.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder13.Name = "lblOverview_parts_workorder13"
        Me.lblOverview_parts_workorder13.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder13.TabIndex = 24
        Me.lblOverview_parts_workorder13.Text = "40000"
        Me.lblOverview_parts_plan_ctime13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime13.Location = New System.Drawing.Point(667, 2)
        Me.lblOverview_parts_plan_ctime13.Name = "lblOverview_parts_plan_ctime13"
        Me.lblOverview_parts_plan_ctime13.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime13.TabIndex = 20
        Me.lblOverview_parts_plan_ctime13.Text = "1000"
        Me.lblOverview_parts_plan_ctime13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_ctime13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime13.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime13.Name = "lblOverview_parts_ctime13"
        Me.lblOverview_parts_ctime13.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime13.TabIndex = 15
        Me.lblOverview_parts_ctime13.Text = "1000"
        Me.lblOverview_parts_ctime13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_run_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time13.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time13.Name = "lblOverview_parts_run_time13"
        Me.lblOverview_parts_run_time13.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time13.TabIndex = 12
        Me.lblOverview_parts_run_time13.Text = "101"
        Me.lblOverview_parts_run_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_machine_eff13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff13.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff13.Name = "lblOverview_parts_machine_eff13"
        Me.lblOverview_parts_machine_eff13.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff13.TabIndex = 11
        Me.lblOverview_parts_machine_eff13.Text = "100"
        Me.lblOverview_parts_machine_eff13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_parts12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts12.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_op12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_scrap_qty12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_prod_manual_qty12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_plan_qty12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_prod_machine_qty12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_plan_time12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_tot_time12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_stoptime12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_starttime12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_workorder12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_plan_ctime12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_ctime12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_run_time12)
        Me.pnlOverview_parts12.Controls.Add(Me.lblOverview_parts_machine_eff12)
        Me.pnlOverview_parts12.Location = New System.Drawing.Point(166, 469)
        Me.pnlOverview_parts12.Name = "pnlOverview_parts12"
        Me.pnlOverview_parts12.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts12.TabIndex = 130
        Me.lblOverview_parts_op12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op12.Location = New System.Drawing.Point(774, 4)
        Me.lblOverview_parts_op12.Name = "lblOverview_parts_op12"
        Me.lblOverview_parts_op12.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op12.TabIndex = 54
        Me.lblOverview_parts_op12.Text = "10"
        Me.lblOverview_parts_op12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_scrap_qty12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty12.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty12.Name = "lblOverview_parts_scrap_qty12"
        Me.lblOverview_parts_scrap_qty12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty12.TabIndex = 53
        Me.lblOverview_parts_scrap_qty12.Text = "101"
        Me.lblOverview_parts_scrap_qty12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_manual_qty12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty12.Location = New System.Drawing.Point(265, 3)
        Me.lblOverview_parts_prod_manual_qty12.Name = "lblOverview_parts_prod_manual_qty12"
        Me.lblOverview_parts_prod_manual_qty12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty12.TabIndex = 52
        Me.lblOverview_parts_prod_manual_qty12.Text = "101"
        Me.lblOverview_parts_prod_manual_qty12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_qty12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty12.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty12.Name = "lblOverview_parts_plan_qty12"
        Me.lblOverview_parts_plan_qty12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty12.TabIndex = 34
        Me.lblOverview_parts_plan_qty12.Text = "101"
        Me.lblOverview_parts_plan_qty12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_machine_qty12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty12.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty12.Name = "lblOverview_parts_prod_machine_qty12"
        Me.lblOverview_parts_prod_machine_qty12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty12.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty12.Text = "101"
        Me.lblOverview_parts_prod_machine_qty12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time12.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time12.Name = "lblOverview_parts_plan_time12"
        Me.lblOverview_parts_plan_time12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time12.TabIndex = 32
        Me.lblOverview_parts_plan_time12.Text = "101"
        Me.lblOverview_parts_plan_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_tot_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time12.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time12.Name = "lblOverview_parts_tot_time12"
        Me.lblOverview_parts_tot_time12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time12.TabIndex = 31
        Me.lblOverview_parts_tot_time12.Text = "101"
        Me.lblOverview_parts_tot_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_stoptime12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime12.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime12.Name = "lblOverview_parts_stoptime12"
        Me.lblOverview_parts_stoptime12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime12.TabIndex = 30
        Me.lblOverview_parts_stoptime12.Text = "101"
        Me.lblOverview_parts_stoptime12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_starttime12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime12.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime12.Name = "lblOverview_parts_starttime12"
        Me.lblOverview_parts_starttime12.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime12.TabIndex = 2
        Me.lblOverview_parts_starttime12.Text = "2007-01-01 12:00:00"
        Me.lblOverview_parts_workorder12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder12.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder12.Name = "lblOverview_parts_workorder12"
        Me.lblOverview_parts_workorder12.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder12.TabIndex = 24
        Me.lblOverview_parts_workorder12.Text = "40000"
        Me.lblOverview_parts_plan_ctime12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime12.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime12.Name = "lblOverview_parts_plan_ctime12"
        Me.lblOverview_parts_plan_ctime12.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime12.TabIndex = 20
        Me.lblOverview_parts_plan_ctime12.Text = "1000"
        Me.lblOverview_parts_plan_ctime12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_ctime12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime12.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime12.Name = "lblOverview_parts_ctime12"
        Me.lblOverview_parts_ctime12.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime12.TabIndex = 15
        Me.lblOverview_parts_ctime12.Text = "1000"
        Me.lblOverview_parts_ctime12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_run_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time12.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time12.Name = "lblOverview_parts_run_time12"
        Me.lblOverview_parts_run_time12.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time12.TabIndex = 12
        Me.lblOverview_parts_run_time12.Text = "101"
        Me.lblOverview_parts_run_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_machine_eff12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff12.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff12.Name = "lblOverview_parts_machine_eff12"
        Me.lblOverview_parts_machine_eff12.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff12.TabIndex = 11
        Me.lblOverview_parts_machine_eff12.Text = "100"
        Me.lblOverview_parts_machine_eff12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_parts11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts11.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_op11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_scrap_qty11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_prod_manual_qty11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_plan_qty11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_prod_machine_qty11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_plan_time11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_tot_time11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_stoptime11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_starttime11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_workorder11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_plan_ctime11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_ctime11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_run_time11)
        Me.pnlOverview_parts11.Controls.Add(Me.lblOverview_parts_machine_eff11)
        Me.pnlOverview_parts11.Location = New System.Drawing.Point(166, 440)
        Me.pnlOverview_parts11.Name = "pnlOverview_parts11"
        Me.pnlOverview_parts11.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts11.TabIndex = 130
        Me.lblOverview_parts_op11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op11.Location = New System.Drawing.Point(775, 4)
        Me.lblOverview_parts_op11.Name = "lblOverview_parts_op11"
        Me.lblOverview_parts_op11.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op11.TabIndex = 53
        Me.lblOverview_parts_op11.Text = "10"
        Me.lblOverview_parts_op11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_scrap_qty11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty11.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty11.Name = "lblOverview_parts_scrap_qty11"
        Me.lblOverview_parts_scrap_qty11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty11.TabIndex = 50
        Me.lblOverview_parts_scrap_qty11.Text = "101"
        Me.lblOverview_parts_scrap_qty11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_manual_qty11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty11.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty11.Name = "lblOverview_parts_prod_manual_qty11"
        Me.lblOverview_parts_prod_manual_qty11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty11.TabIndex = 49
        Me.lblOverview_parts_prod_manual_qty11.Text = "101"
        Me.lblOverview_parts_prod_manual_qty11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_qty11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty11.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty11.Name = "lblOverview_parts_plan_qty11"
        Me.lblOverview_parts_plan_qty11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty11.TabIndex = 34
        Me.lblOverview_parts_plan_qty11.Text = "101"
        Me.lblOverview_parts_plan_qty11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_prod_machine_qty11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty11.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty11.Name = "lblOverview_parts_prod_machine_qty11"
        Me.lblOverview_parts_prod_machine_qty11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty11.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty11.Text = "101"
        Me.lblOverview_parts_prod_machine_qty11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_plan_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time11.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time11.Name = "lblOverview_parts_plan_time11"
        Me.lblOverview_parts_plan_time11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time11.TabIndex = 32
        Me.lblOverview_parts_plan_time11.Text = "101"
        Me.lblOverview_parts_plan_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_tot_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time11.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time11.Name = "lblOverview_parts_tot_time11"
        Me.lblOverview_parts_tot_time11.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time11.TabIndex = 31
        Me.lblOverview_parts_tot_time11.Text = "101"
        Me.lblOverview_parts_tot_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_parts_stoptime11.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
