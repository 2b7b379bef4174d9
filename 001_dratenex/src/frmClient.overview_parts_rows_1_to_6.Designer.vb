Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        '
        'lblOverview_parts_plan_ctime6
        '
        Me.lblOverview_parts_plan_ctime6.Name = "lblOverview_parts_plan_ctime6"
        Me.lblOverview_parts_plan_ctime6.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime6.TabIndex = 20
        Me.lblOverview_parts_plan_ctime6.Text = "1000"
        Me.lblOverview_parts_plan_ctime6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime6
        '
        Me.lblOverview_parts_ctime6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime6.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime6.Name = "lblOverview_parts_ctime6"
        Me.lblOverview_parts_ctime6.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime6.TabIndex = 15
        Me.lblOverview_parts_ctime6.Text = "1000"
        Me.lblOverview_parts_ctime6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time6
        '
        Me.lblOverview_parts_run_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time6.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time6.Name = "lblOverview_parts_run_time6"
        Me.lblOverview_parts_run_time6.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time6.TabIndex = 12
        Me.lblOverview_parts_run_time6.Text = "101"
        Me.lblOverview_parts_run_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff6
        '
        Me.lblOverview_parts_machine_eff6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff6.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff6.Name = "lblOverview_parts_machine_eff6"
        Me.lblOverview_parts_machine_eff6.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff6.TabIndex = 11
        Me.lblOverview_parts_machine_eff6.Text = "100"
        Me.lblOverview_parts_machine_eff6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts5
        '
        Me.pnlOverview_parts5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts5.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_op5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_scrap_qty5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_plan_qty5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_prod_manual_qty5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_prod_machine_qty5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_plan_time5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_tot_time5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_stoptime5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_starttime5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_workorder5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_plan_ctime5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_ctime5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_run_time5)
        Me.pnlOverview_parts5.Controls.Add(Me.lblOverview_parts_machine_eff5)
        Me.pnlOverview_parts5.Location = New System.Drawing.Point(166, 266)
        Me.pnlOverview_parts5.Name = "pnlOverview_parts5"
        Me.pnlOverview_parts5.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts5.TabIndex = 130
        '
        'lblOverview_parts_op5
        '
        Me.lblOverview_parts_op5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op5.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op5.Name = "lblOverview_parts_op5"
        Me.lblOverview_parts_op5.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op5.TabIndex = 43
        Me.lblOverview_parts_op5.Text = "10"
        Me.lblOverview_parts_op5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty5
        '
        Me.lblOverview_parts_scrap_qty5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty5.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty5.Name = "lblOverview_parts_scrap_qty5"
        Me.lblOverview_parts_scrap_qty5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty5.TabIndex = 41
        Me.lblOverview_parts_scrap_qty5.Text = "101"
        Me.lblOverview_parts_scrap_qty5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty5
        '
        Me.lblOverview_parts_plan_qty5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty5.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty5.Name = "lblOverview_parts_plan_qty5"
        Me.lblOverview_parts_plan_qty5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty5.TabIndex = 34
        Me.lblOverview_parts_plan_qty5.Text = "101"
        Me.lblOverview_parts_plan_qty5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty5
        '
        Me.lblOverview_parts_prod_manual_qty5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty5.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty5.Name = "lblOverview_parts_prod_manual_qty5"
        Me.lblOverview_parts_prod_manual_qty5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty5.TabIndex = 38
        Me.lblOverview_parts_prod_manual_qty5.Text = "101"
        Me.lblOverview_parts_prod_manual_qty5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty5
        '
        Me.lblOverview_parts_prod_machine_qty5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty5.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty5.Name = "lblOverview_parts_prod_machine_qty5"
        Me.lblOverview_parts_prod_machine_qty5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty5.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty5.Text = "101"
        Me.lblOverview_parts_prod_machine_qty5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time5
        '
        Me.lblOverview_parts_plan_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time5.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time5.Name = "lblOverview_parts_plan_time5"
        Me.lblOverview_parts_plan_time5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time5.TabIndex = 32
        Me.lblOverview_parts_plan_time5.Text = "101"
        Me.lblOverview_parts_plan_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time5
        '
        Me.lblOverview_parts_tot_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time5.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time5.Name = "lblOverview_parts_tot_time5"
        Me.lblOverview_parts_tot_time5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time5.TabIndex = 31
        Me.lblOverview_parts_tot_time5.Text = "101"
        Me.lblOverview_parts_tot_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime5
        '
        Me.lblOverview_parts_stoptime5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime5.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime5.Name = "lblOverview_parts_stoptime5"
        Me.lblOverview_parts_stoptime5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime5.TabIndex = 30
        Me.lblOverview_parts_stoptime5.Text = "101"
        Me.lblOverview_parts_stoptime5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime5
        '
        Me.lblOverview_parts_starttime5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime5.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime5.Name = "lblOverview_parts_starttime5"
        Me.lblOverview_parts_starttime5.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime5.TabIndex = 2
        Me.lblOverview_parts_starttime5.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder5
        '
        Me.lblOverview_parts_workorder5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder5.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder5.Name = "lblOverview_parts_workorder5"
        Me.lblOverview_parts_workorder5.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder5.TabIndex = 24
        Me.lblOverview_parts_workorder5.Text = "40000"
        '
        'lblOverview_parts_plan_ctime5
        '
        Me.lblOverview_parts_plan_ctime5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime5.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime5.Name = "lblOverview_parts_plan_ctime5"
        Me.lblOverview_parts_plan_ctime5.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime5.TabIndex = 20
        Me.lblOverview_parts_plan_ctime5.Text = "1000"
        Me.lblOverview_parts_plan_ctime5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime5
        '
        Me.lblOverview_parts_ctime5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime5.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime5.Name = "lblOverview_parts_ctime5"
        Me.lblOverview_parts_ctime5.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime5.TabIndex = 15
        Me.lblOverview_parts_ctime5.Text = "1000"
        Me.lblOverview_parts_ctime5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time5
        '
        Me.lblOverview_parts_run_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time5.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time5.Name = "lblOverview_parts_run_time5"
        Me.lblOverview_parts_run_time5.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time5.TabIndex = 12
        Me.lblOverview_parts_run_time5.Text = "101"
        Me.lblOverview_parts_run_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff5
        '
        Me.lblOverview_parts_machine_eff5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff5.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff5.Name = "lblOverview_parts_machine_eff5"
        Me.lblOverview_parts_machine_eff5.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff5.TabIndex = 11
        Me.lblOverview_parts_machine_eff5.Text = "100"
        Me.lblOverview_parts_machine_eff5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts4
        '
        Me.pnlOverview_parts4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts4.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_op4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_scrap_qty4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_plan_qty4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_prod_manual_qty4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_prod_machine_qty4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_plan_time4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_tot_time4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_stoptime4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_starttime4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_workorder4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_plan_ctime4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_ctime4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_run_time4)
        Me.pnlOverview_parts4.Controls.Add(Me.lblOverview_parts_machine_eff4)
        Me.pnlOverview_parts4.Location = New System.Drawing.Point(166, 237)
        Me.pnlOverview_parts4.Name = "pnlOverview_parts4"
        Me.pnlOverview_parts4.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts4.TabIndex = 130
        '
        'lblOverview_parts_op4
        '
        Me.lblOverview_parts_op4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op4.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op4.Name = "lblOverview_parts_op4"
        Me.lblOverview_parts_op4.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op4.TabIndex = 43
        Me.lblOverview_parts_op4.Text = "10"
        Me.lblOverview_parts_op4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty4
        '
        Me.lblOverview_parts_scrap_qty4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty4.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty4.Name = "lblOverview_parts_scrap_qty4"
        Me.lblOverview_parts_scrap_qty4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty4.TabIndex = 42
        Me.lblOverview_parts_scrap_qty4.Text = "101"
        Me.lblOverview_parts_scrap_qty4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty4
        '
        Me.lblOverview_parts_plan_qty4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty4.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty4.Name = "lblOverview_parts_plan_qty4"
        Me.lblOverview_parts_plan_qty4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty4.TabIndex = 34
        Me.lblOverview_parts_plan_qty4.Text = "101"
        Me.lblOverview_parts_plan_qty4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty4
        '
        Me.lblOverview_parts_prod_manual_qty4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty4.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty4.Name = "lblOverview_parts_prod_manual_qty4"
        Me.lblOverview_parts_prod_manual_qty4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty4.TabIndex = 41
        Me.lblOverview_parts_prod_manual_qty4.Text = "101"
        Me.lblOverview_parts_prod_manual_qty4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty4
        '
        Me.lblOverview_parts_prod_machine_qty4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty4.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty4.Name = "lblOverview_parts_prod_machine_qty4"
        Me.lblOverview_parts_prod_machine_qty4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty4.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty4.Text = "101"
        Me.lblOverview_parts_prod_machine_qty4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time4
        '
        Me.lblOverview_parts_plan_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time4.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time4.Name = "lblOverview_parts_plan_time4"
        Me.lblOverview_parts_plan_time4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time4.TabIndex = 32
        Me.lblOverview_parts_plan_time4.Text = "101"
        Me.lblOverview_parts_plan_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time4
        '
        Me.lblOverview_parts_tot_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time4.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time4.Name = "lblOverview_parts_tot_time4"
        Me.lblOverview_parts_tot_time4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time4.TabIndex = 31
        Me.lblOverview_parts_tot_time4.Text = "101"
        Me.lblOverview_parts_tot_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime4
        '
        Me.lblOverview_parts_stoptime4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime4.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime4.Name = "lblOverview_parts_stoptime4"
        Me.lblOverview_parts_stoptime4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime4.TabIndex = 30
        Me.lblOverview_parts_stoptime4.Text = "101"
        Me.lblOverview_parts_stoptime4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime4
        '
        Me.lblOverview_parts_starttime4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime4.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime4.Name = "lblOverview_parts_starttime4"
        Me.lblOverview_parts_starttime4.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime4.TabIndex = 2
        Me.lblOverview_parts_starttime4.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder4
        '
        Me.lblOverview_parts_workorder4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder4.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder4.Name = "lblOverview_parts_workorder4"
        Me.lblOverview_parts_workorder4.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder4.TabIndex = 24
        Me.lblOverview_parts_workorder4.Text = "40000"
        '
        'lblOverview_parts_plan_ctime4
        '
        Me.lblOverview_parts_plan_ctime4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime4.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime4.Name = "lblOverview_parts_plan_ctime4"
        Me.lblOverview_parts_plan_ctime4.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime4.TabIndex = 20
        Me.lblOverview_parts_plan_ctime4.Text = "1000"
        Me.lblOverview_parts_plan_ctime4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime4
        '
        Me.lblOverview_parts_ctime4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime4.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime4.Name = "lblOverview_parts_ctime4"
        Me.lblOverview_parts_ctime4.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime4.TabIndex = 15
        Me.lblOverview_parts_ctime4.Text = "1000"
        Me.lblOverview_parts_ctime4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time4
        '
        Me.lblOverview_parts_run_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time4.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time4.Name = "lblOverview_parts_run_time4"
        Me.lblOverview_parts_run_time4.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time4.TabIndex = 12
        Me.lblOverview_parts_run_time4.Text = "101"
        Me.lblOverview_parts_run_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff4
        '
        Me.lblOverview_parts_machine_eff4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff4.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff4.Name = "lblOverview_parts_machine_eff4"
        Me.lblOverview_parts_machine_eff4.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff4.TabIndex = 11
        Me.lblOverview_parts_machine_eff4.Text = "100"
        Me.lblOverview_parts_machine_eff4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts3
        '
        Me.pnlOverview_parts3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts3.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_op3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_scrap_qty3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_plan_qty3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_prod_manual_qty3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_prod_machine_qty3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_plan_time3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_tot_time3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_stoptime3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_starttime3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_workorder3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_plan_ctime3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_ctime3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_run_time3)
        Me.pnlOverview_parts3.Controls.Add(Me.lblOverview_parts_machine_eff3)
        Me.pnlOverview_parts3.Location = New System.Drawing.Point(166, 208)
        Me.pnlOverview_parts3.Name = "pnlOverview_parts3"
        Me.pnlOverview_parts3.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts3.TabIndex = 130
        '
        'lblOverview_parts_op3
        '
        Me.lblOverview_parts_op3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op3.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op3.Name = "lblOverview_parts_op3"
        Me.lblOverview_parts_op3.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op3.TabIndex = 44
        Me.lblOverview_parts_op3.Text = "10"
        Me.lblOverview_parts_op3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty3
        '
        Me.lblOverview_parts_scrap_qty3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty3.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty3.Name = "lblOverview_parts_scrap_qty3"
        Me.lblOverview_parts_scrap_qty3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty3.TabIndex = 43
        Me.lblOverview_parts_scrap_qty3.Text = "101"
        Me.lblOverview_parts_scrap_qty3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty3
        '
        Me.lblOverview_parts_plan_qty3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty3.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty3.Name = "lblOverview_parts_plan_qty3"
        Me.lblOverview_parts_plan_qty3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty3.TabIndex = 34
        Me.lblOverview_parts_plan_qty3.Text = "101"
        Me.lblOverview_parts_plan_qty3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty3
        '
        Me.lblOverview_parts_prod_manual_qty3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty3.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty3.Name = "lblOverview_parts_prod_manual_qty3"
        Me.lblOverview_parts_prod_manual_qty3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty3.TabIndex = 42
        Me.lblOverview_parts_prod_manual_qty3.Text = "101"
        Me.lblOverview_parts_prod_manual_qty3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty3
        '
        Me.lblOverview_parts_prod_machine_qty3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty3.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty3.Name = "lblOverview_parts_prod_machine_qty3"
        Me.lblOverview_parts_prod_machine_qty3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty3.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty3.Text = "101"
        Me.lblOverview_parts_prod_machine_qty3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time3
        '
        Me.lblOverview_parts_plan_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time3.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time3.Name = "lblOverview_parts_plan_time3"
        Me.lblOverview_parts_plan_time3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time3.TabIndex = 32
        Me.lblOverview_parts_plan_time3.Text = "101"
        Me.lblOverview_parts_plan_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time3
        '
        Me.lblOverview_parts_tot_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time3.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time3.Name = "lblOverview_parts_tot_time3"
        Me.lblOverview_parts_tot_time3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time3.TabIndex = 31
        Me.lblOverview_parts_tot_time3.Text = "101"
        Me.lblOverview_parts_tot_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime3
        '
        Me.lblOverview_parts_stoptime3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime3.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime3.Name = "lblOverview_parts_stoptime3"
        Me.lblOverview_parts_stoptime3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime3.TabIndex = 30
        Me.lblOverview_parts_stoptime3.Text = "101"
        Me.lblOverview_parts_stoptime3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime3
        '
        Me.lblOverview_parts_starttime3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime3.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime3.Name = "lblOverview_parts_starttime3"
        Me.lblOverview_parts_starttime3.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime3.TabIndex = 2
        Me.lblOverview_parts_starttime3.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder3
        '
        Me.lblOverview_parts_workorder3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder3.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder3.Name = "lblOverview_parts_workorder3"
        Me.lblOverview_parts_workorder3.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder3.TabIndex = 24
        Me.lblOverview_parts_workorder3.Text = "40000"
        '
        'lblOverview_parts_plan_ctime3
        '
        Me.lblOverview_parts_plan_ctime3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime3.Location = New System.Drawing.Point(667, 2)
        Me.lblOverview_parts_plan_ctime3.Name = "lblOverview_parts_plan_ctime3"
        Me.lblOverview_parts_plan_ctime3.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime3.TabIndex = 20
        Me.lblOverview_parts_plan_ctime3.Text = "1000"
        Me.lblOverview_parts_plan_ctime3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime3
        '
        Me.lblOverview_parts_ctime3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime3.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime3.Name = "lblOverview_parts_ctime3"
        Me.lblOverview_parts_ctime3.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime3.TabIndex = 15
        Me.lblOverview_parts_ctime3.Text = "1000"
        Me.lblOverview_parts_ctime3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time3
        '
        Me.lblOverview_parts_run_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time3.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time3.Name = "lblOverview_parts_run_time3"
        Me.lblOverview_parts_run_time3.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time3.TabIndex = 12
        Me.lblOverview_parts_run_time3.Text = "101"
        Me.lblOverview_parts_run_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff3
        '
        Me.lblOverview_parts_machine_eff3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff3.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff3.Name = "lblOverview_parts_machine_eff3"
        Me.lblOverview_parts_machine_eff3.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff3.TabIndex = 11
        Me.lblOverview_parts_machine_eff3.Text = "100"
        Me.lblOverview_parts_machine_eff3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts2
        '
        Me.pnlOverview_parts2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts2.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_op2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_scrap_qty2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_plan_qty2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_prod_manual_qty2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_prod_machine_qty2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_plan_time2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_tot_time2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_stoptime2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_starttime2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_workorder2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_plan_ctime2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_ctime2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_run_time2)
        Me.pnlOverview_parts2.Controls.Add(Me.lblOverview_parts_machine_eff2)
        Me.pnlOverview_parts2.Location = New System.Drawing.Point(166, 179)
        Me.pnlOverview_parts2.Name = "pnlOverview_parts2"
        Me.pnlOverview_parts2.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts2.TabIndex = 130
        '
        'lblOverview_parts_op2
        '
        Me.lblOverview_parts_op2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op2.Location = New System.Drawing.Point(774, 4)
        Me.lblOverview_parts_op2.Name = "lblOverview_parts_op2"
        Me.lblOverview_parts_op2.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op2.TabIndex = 43
        Me.lblOverview_parts_op2.Text = "10"
        Me.lblOverview_parts_op2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty2
        '
        Me.lblOverview_parts_scrap_qty2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty2.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty2.Name = "lblOverview_parts_scrap_qty2"
        Me.lblOverview_parts_scrap_qty2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty2.TabIndex = 41
        Me.lblOverview_parts_scrap_qty2.Text = "101"
        Me.lblOverview_parts_scrap_qty2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty2
        '
        Me.lblOverview_parts_plan_qty2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty2.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty2.Name = "lblOverview_parts_plan_qty2"
        Me.lblOverview_parts_plan_qty2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty2.TabIndex = 34
        Me.lblOverview_parts_plan_qty2.Text = "101"
        Me.lblOverview_parts_plan_qty2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty2
        '
        Me.lblOverview_parts_prod_manual_qty2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty2.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty2.Name = "lblOverview_parts_prod_manual_qty2"
        Me.lblOverview_parts_prod_manual_qty2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty2.TabIndex = 39
        Me.lblOverview_parts_prod_manual_qty2.Text = "101"
        Me.lblOverview_parts_prod_manual_qty2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty2
        '
        Me.lblOverview_parts_prod_machine_qty2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty2.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty2.Name = "lblOverview_parts_prod_machine_qty2"
        Me.lblOverview_parts_prod_machine_qty2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty2.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty2.Text = "101"
        Me.lblOverview_parts_prod_machine_qty2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time2
        '
        Me.lblOverview_parts_plan_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time2.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time2.Name = "lblOverview_parts_plan_time2"
        Me.lblOverview_parts_plan_time2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time2.TabIndex = 32
        Me.lblOverview_parts_plan_time2.Text = "101"
        Me.lblOverview_parts_plan_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time2
        '
        Me.lblOverview_parts_tot_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time2.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time2.Name = "lblOverview_parts_tot_time2"
        Me.lblOverview_parts_tot_time2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time2.TabIndex = 31
        Me.lblOverview_parts_tot_time2.Text = "101"
        Me.lblOverview_parts_tot_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime2
        '
        Me.lblOverview_parts_stoptime2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime2.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime2.Name = "lblOverview_parts_stoptime2"
        Me.lblOverview_parts_stoptime2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime2.TabIndex = 30
        Me.lblOverview_parts_stoptime2.Text = "101"
        Me.lblOverview_parts_stoptime2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime2
        '
        Me.lblOverview_parts_starttime2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime2.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime2.Name = "lblOverview_parts_starttime2"
        Me.lblOverview_parts_starttime2.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime2.TabIndex = 2
        Me.lblOverview_parts_starttime2.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder2
        '
        Me.lblOverview_parts_workorder2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder2.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder2.Name = "lblOverview_parts_workorder2"
        Me.lblOverview_parts_workorder2.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder2.TabIndex = 24
        Me.lblOverview_parts_workorder2.Text = "40000"
        '
        'lblOverview_parts_plan_ctime2
        '
        Me.lblOverview_parts_plan_ctime2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime2.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime2.Name = "lblOverview_parts_plan_ctime2"
        Me.lblOverview_parts_plan_ctime2.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime2.TabIndex = 20
        Me.lblOverview_parts_plan_ctime2.Text = "1000"
        Me.lblOverview_parts_plan_ctime2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime2
        '
        Me.lblOverview_parts_ctime2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime2.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime2.Name = "lblOverview_parts_ctime2"
        Me.lblOverview_parts_ctime2.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime2.TabIndex = 15
        Me.lblOverview_parts_ctime2.Text = "1000"
        Me.lblOverview_parts_ctime2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time2
        '
        Me.lblOverview_parts_run_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time2.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time2.Name = "lblOverview_parts_run_time2"
        Me.lblOverview_parts_run_time2.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time2.TabIndex = 12
        Me.lblOverview_parts_run_time2.Text = "101"
        Me.lblOverview_parts_run_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff2
        '
        Me.lblOverview_parts_machine_eff2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff2.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff2.Name = "lblOverview_parts_machine_eff2"
        Me.lblOverview_parts_machine_eff2.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff2.TabIndex = 11
        Me.lblOverview_parts_machine_eff2.Text = "100"
        Me.lblOverview_parts_machine_eff2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts1
        '
        Me.pnlOverview_parts1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts1.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_op1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_scrap_qty1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_plan_qty1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_prod_manual_qty1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_prod_machine_qty1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_plan_time1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_tot_time1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_stoptime1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_starttime1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_workorder1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_plan_ctime1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_ctime1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_run_time1)
        Me.pnlOverview_parts1.Controls.Add(Me.lblOverview_parts_machine_eff1)
        Me.pnlOverview_parts1.Location = New System.Drawing.Point(166, 150)
        Me.pnlOverview_parts1.Name = "pnlOverview_parts1"
        Me.pnlOverview_parts1.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts1.TabIndex = 129
        '
        'lblOverview_parts_op1
        '
        Me.lblOverview_parts_op1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op1.Location = New System.Drawing.Point(775, 3)
        Me.lblOverview_parts_op1.Name = "lblOverview_parts_op1"
        Me.lblOverview_parts_op1.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op1.TabIndex = 42
        Me.lblOverview_parts_op1.Text = "10"
        Me.lblOverview_parts_op1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty1
        '
        Me.lblOverview_parts_scrap_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty1.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty1.Name = "lblOverview_parts_scrap_qty1"
        Me.lblOverview_parts_scrap_qty1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty1.TabIndex = 41
        Me.lblOverview_parts_scrap_qty1.Text = "101"
        Me.lblOverview_parts_scrap_qty1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty1
        '
        Me.lblOverview_parts_plan_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty1.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty1.Name = "lblOverview_parts_plan_qty1"
        Me.lblOverview_parts_plan_qty1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty1.TabIndex = 34
        Me.lblOverview_parts_plan_qty1.Text = "101"
        Me.lblOverview_parts_plan_qty1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty1
        '
        Me.lblOverview_parts_prod_manual_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty1.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty1.Name = "lblOverview_parts_prod_manual_qty1"
        Me.lblOverview_parts_prod_manual_qty1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty1.TabIndex = 40
        Me.lblOverview_parts_prod_manual_qty1.Text = "101"
        Me.lblOverview_parts_prod_manual_qty1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty1
        '
        Me.lblOverview_parts_prod_machine_qty1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty1.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty1.Name = "lblOverview_parts_prod_machine_qty1"
        Me.lblOverview_parts_prod_machine_qty1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty1.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty1.Text = "101"
        Me.lblOverview_parts_prod_machine_qty1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time1
        '
        Me.lblOverview_parts_plan_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time1.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time1.Name = "lblOverview_parts_plan_time1"
        Me.lblOverview_parts_plan_time1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time1.TabIndex = 32
        Me.lblOverview_parts_plan_time1.Text = "101"
        Me.lblOverview_parts_plan_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time1
        '
        Me.lblOverview_parts_tot_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time1.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time1.Name = "lblOverview_parts_tot_time1"
        Me.lblOverview_parts_tot_time1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time1.TabIndex = 31
        Me.lblOverview_parts_tot_time1.Text = "101"
        Me.lblOverview_parts_tot_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime1
        '
        Me.lblOverview_parts_stoptime1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime1.Location = New System.Drawing.Point(493, 3)
        Me.lblOverview_parts_stoptime1.Name = "lblOverview_parts_stoptime1"
        Me.lblOverview_parts_stoptime1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime1.TabIndex = 30
        Me.lblOverview_parts_stoptime1.Text = "101"
        Me.lblOverview_parts_stoptime1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime1
        '
        Me.lblOverview_parts_starttime1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime1.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime1.Name = "lblOverview_parts_starttime1"
        Me.lblOverview_parts_starttime1.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime1.TabIndex = 2
        Me.lblOverview_parts_starttime1.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder1
        '
        Me.lblOverview_parts_workorder1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder1.Location = New System.Drawing.Point(5, 5)
        Me.lblOverview_parts_workorder1.Name = "lblOverview_parts_workorder1"
        Me.lblOverview_parts_workorder1.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder1.TabIndex = 24
        Me.lblOverview_parts_workorder1.Text = "40000"
        '
        'lblOverview_parts_plan_ctime1
        '
        Me.lblOverview_parts_plan_ctime1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime1.Location = New System.Drawing.Point(667, 3)
        Me.lblOverview_parts_plan_ctime1.Name = "lblOverview_parts_plan_ctime1"
        Me.lblOverview_parts_plan_ctime1.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime1.TabIndex = 20
        Me.lblOverview_parts_plan_ctime1.Text = "1000"
        Me.lblOverview_parts_plan_ctime1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime1
        '
        Me.lblOverview_parts_ctime1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime1.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime1.Name = "lblOverview_parts_ctime1"
        Me.lblOverview_parts_ctime1.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime1.TabIndex = 15
        Me.lblOverview_parts_ctime1.Text = "1000"
        Me.lblOverview_parts_ctime1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time1
        '
        Me.lblOverview_parts_run_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time1.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time1.Name = "lblOverview_parts_run_time1"
        Me.lblOverview_parts_run_time1.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time1.TabIndex = 12
        Me.lblOverview_parts_run_time1.Text = "101"
        Me.lblOverview_parts_run_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff1
        '
        Me.lblOverview_parts_machine_eff1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff1.Location = New System.Drawing.Point(612, 3)
        Me.lblOverview_parts_machine_eff1.Name = "lblOverview_parts_machine_eff1"
        Me.lblOverview_parts_machine_eff1.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff1.TabIndex = 11
        Me.lblOverview_parts_machine_eff1.Text = "100"
    End Sub

End Class
