Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Dim boxHeaderOptions1 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim view3D1 As dotnetCHARTING.WinForms.View3D = New dotnetCHARTING.WinForms.View3D()
        Me.chMachine_eff2.ChartArea.TitleBox.Background.Color = System.Drawing.Color.FromArgb(255, 255, 219)
        boxHeaderOptions1.Background.Color = System.Drawing.Color.White
        boxHeaderOptions1.Label.Alignment = System.Drawing.StringAlignment.Center
        boxHeaderOptions1.Line.Color = System.Drawing.Color.Gray
        boxHeaderOptions1.Shadow.Color = System.Drawing.Color.Transparent
        Me.chMachine_eff2.ChartArea.TitleBox.Header = boxHeaderOptions1
        Me.chMachine_eff2.ChartArea.TitleBox.InteriorLine.Color = System.Drawing.Color.FromArgb(70, 128, 128, 128)
        Me.chMachine_eff2.ChartArea.TitleBox.Label.Color = System.Drawing.Color.FromArgb(97, 45, 38)
        Me.chMachine_eff2.ChartArea.TitleBox.Label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chMachine_eff2.ChartArea.TitleBox.Label.LineAlignment = System.Drawing.StringAlignment.Center
        Me.chMachine_eff2.ChartArea.TitleBox.Line.Color = System.Drawing.Color.Gray
        Me.chMachine_eff2.ChartArea.TitleBox.Shadow.ExpandBy = 2.0!
        Me.chMachine_eff2.ChartArea.TitleBox.Visible = True
        Me.chMachine_eff2.ChartArea.XAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(230, 230, 230)
        Me.chMachine_eff2.ChartArea.XAxis.DefaultTick.Line.Length = 3
        Me.chMachine_eff2.ChartArea.XAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chMachine_eff2.ChartArea.XAxis.MinorTimeIntervalAdvanced.Unit = CType(13, dotnetCHARTING.WinForms.TimeInterval)
        Me.chMachine_eff2.ChartArea.XAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        Me.chMachine_eff2.ChartArea.XAxis.TimeInterval = CType(0, dotnetCHARTING.WinForms.TimeInterval)
        Me.chMachine_eff2.ChartArea.XAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chMachine_eff2.ChartArea.XAxis.TimeIntervalAdvanced.TimeSpan = System.TimeSpan.Parse("00:00:00")
        Me.chMachine_eff2.ChartArea.XAxis.TimeIntervalAdvanced.Unit = CType(0, dotnetCHARTING.WinForms.TimeInterval)
        Me.chMachine_eff2.ChartArea.XAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        Me.chMachine_eff2.ChartArea.XAxis.ZeroTick.Line.Length = 3
        Me.chMachine_eff2.ChartArea.YAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(198, 198, 198)
        Me.chMachine_eff2.ChartArea.YAxis.DefaultTick.Line.Length = 3
        Me.chMachine_eff2.ChartArea.YAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chMachine_eff2.ChartArea.YAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        Me.chMachine_eff2.ChartArea.YAxis.TimeInterval = CType(0, dotnetCHARTING.WinForms.TimeInterval)
        Me.chMachine_eff2.ChartArea.YAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chMachine_eff2.ChartArea.YAxis.TimeIntervalAdvanced.TimeSpan = System.TimeSpan.Parse("00:00:00")
        Me.chMachine_eff2.ChartArea.YAxis.TimeIntervalAdvanced.Unit = CType(0, dotnetCHARTING.WinForms.TimeInterval)
        Me.chMachine_eff2.ChartArea.YAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        Me.chMachine_eff2.ChartArea.YAxis.ZeroTick.Line.Length = 3
        Me.chMachine_eff2.Controls.Add(Me.btnStatistics_machine_eff_pdf2)
        Me.chMachine_eff2.DataGrid = Nothing
        Me.chMachine_eff2.DefaultElement.DefaultSubValue.Visible = True
        Me.chMachine_eff2.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        Me.chMachine_eff2.DefaultShadow.ExpandBy = 2.0!
        Me.chMachine_eff2.LegacyMode = False
        Me.chMachine_eff2.Location = New System.Drawing.Point(672, 3)
        Me.chMachine_eff2.Name = "chMachine_eff2"
        Me.chMachine_eff2.NoDataLabel.Text = "No Data"
        Me.chMachine_eff2.Size = New System.Drawing.Size(162, 597)
        Me.chMachine_eff2.StartDateOfYear = New Date(CType(0, Long))
        Me.chMachine_eff2.TabIndex = 76
        Me.chMachine_eff2.TempDirectory = "C:\Documents and Settings\User\Lokala inställningar\Temp\"
        Me.chMachine_eff2.View3D = view3D1
        Me.btnStatistics_machine_eff_pdf2.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnStatistics_machine_eff_pdf2.Image = CType(resources.GetObject("btnStatistics_machine_eff_pdf2.Image"), System.Drawing.Image)
        Me.btnStatistics_machine_eff_pdf2.Location = New System.Drawing.Point(117, 555)
        Me.btnStatistics_machine_eff_pdf2.Name = "btnStatistics_machine_eff_pdf2"
        Me.btnStatistics_machine_eff_pdf2.Size = New System.Drawing.Size(42, 42)
        Me.btnStatistics_machine_eff_pdf2.TabIndex = 78
        Me.btnStatistics_machine_eff_pdf2.UseVisualStyleBackColor = True
        Me.gpbStat_machine_eff.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.gpbStat_machine_eff.BackColor = System.Drawing.Color.Transparent
        Me.gpbStat_machine_eff.Controls.Add(Me.picStat_machine_eff)
        Me.gpbStat_machine_eff.Controls.Add(Me.lblStat_machine_eff)
        Me.gpbStat_machine_eff.Location = New System.Drawing.Point(1, 1)
        Me.gpbStat_machine_eff.Name = "gpbStat_machine_eff"
        Me.gpbStat_machine_eff.Size = New System.Drawing.Size(1002, 35)
        Me.gpbStat_machine_eff.TabIndex = 75
        Me.gpbStat_machine_eff.TabStop = False
        Me.picStat_machine_eff.Image = CType(resources.GetObject("picStat_machine_eff.Image"), System.Drawing.Image)
        Me.picStat_machine_eff.Location = New System.Drawing.Point(8, 8)
        Me.picStat_machine_eff.Name = "picStat_machine_eff"
        Me.picStat_machine_eff.Size = New System.Drawing.Size(24, 24)
        Me.picStat_machine_eff.TabIndex = 1
        Me.picStat_machine_eff.TabStop = False
        Me.lblStat_machine_eff.AutoSize = True
        Me.lblStat_machine_eff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStat_machine_eff.Location = New System.Drawing.Point(34, 10)
        Me.lblStat_machine_eff.Name = "lblStat_machine_eff"
        Me.lblStat_machine_eff.Size = New System.Drawing.Size(185, 20)
        Me.lblStat_machine_eff.TabIndex = 0
        Me.lblStat_machine_eff.Text = "Statistics Machine Eff"
        Me.tabpReports.Controls.Add(Me.btnReport_choose)
        Me.tabpReports.Controls.Add(Me.lblChoose_report)
        Me.tabpReports.Controls.Add(Me.lstReports)
        Me.tabpReports.Controls.Add(Me.gpbReports_head)
        Me.tabpReports.Location = New System.Drawing.Point(4, 22)
        Me.tabpReports.Name = "tabpReports"
        Me.tabpReports.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpReports.Size = New System.Drawing.Size(1000, 656)
        Me.tabpReports.TabIndex = 10
        Me.tabpReports.Text = "Reports"
        Me.tabpReports.UseVisualStyleBackColor = True
        Me.btnReport_choose.Location = New System.Drawing.Point(65, 627)
        Me.btnReport_choose.Name = "btnReport_choose"
        Me.btnReport_choose.Size = New System.Drawing.Size(191, 26)
        Me.btnReport_choose.TabIndex = 80
        Me.btnReport_choose.Text = "Choose(legacy, invisible)"
        Me.btnReport_choose.UseVisualStyleBackColor = True
        Me.btnReport_choose.Visible = False
        Me.lblChoose_report.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoose_report.Location = New System.Drawing.Point(12, 54)
        Me.lblChoose_report.Name = "lblChoose_report"
        Me.lblChoose_report.Size = New System.Drawing.Size(133, 19)
        Me.lblChoose_report.TabIndex = 79
        Me.lblChoose_report.Text = "Choose Report"
        Me.lstReports.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.lstReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstReports.FormattingEnabled = True
        Me.lstReports.ItemHeight = 15
        Me.lstReports.Location = New System.Drawing.Point(11, 79)
        Me.lstReports.Name = "lstReports"
        Me.lstReports.Size = New System.Drawing.Size(304, 529)
        Me.lstReports.TabIndex = 77
        Me.gpbReports_head.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.gpbReports_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbReports_head.Controls.Add(Me.picReports)
        Me.gpbReports_head.Controls.Add(Me.lblReports)
        Me.gpbReports_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbReports_head.Name = "gpbReports_head"
        Me.gpbReports_head.Size = New System.Drawing.Size(990, 35)
        Me.gpbReports_head.TabIndex = 76
        Me.gpbReports_head.TabStop = False
        Me.picReports.Image = CType(resources.GetObject("picReports.Image"), System.Drawing.Image)
        Me.picReports.Location = New System.Drawing.Point(8, 8)
        Me.picReports.Name = "picReports"
        Me.picReports.Size = New System.Drawing.Size(24, 24)
        Me.picReports.TabIndex = 1
        Me.picReports.TabStop = False
        Me.lblReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReports.Location = New System.Drawing.Point(34, 10)
        Me.lblReports.Name = "lblReports"
        Me.lblReports.Size = New System.Drawing.Size(962, 20)
        Me.lblReports.TabIndex = 0
        Me.lblReports.Text = "Reports"
        Me.tabpWork_order.Controls.Add(Me.btnWork_order_start)
        Me.tabpWork_order.Controls.Add(Me.btnWork_order_finish)
        Me.tabpWork_order.Controls.Add(Me.btnWork_order_cancel)
        Me.tabpWork_order.Controls.Add(Me.gpbWork_order)
        Me.tabpWork_order.Controls.Add(Me.gpbWork_order_head)
        Me.tabpWork_order.Location = New System.Drawing.Point(4, 22)
        Me.tabpWork_order.Name = "tabpWork_order"
        Me.tabpWork_order.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWork_order.Size = New System.Drawing.Size(1000, 656)
        Me.tabpWork_order.TabIndex = 16
        Me.tabpWork_order.Text = "Workorder"
        Me.tabpWork_order.UseVisualStyleBackColor = True
        Me.btnWork_order_start.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnWork_order_start.Location = New System.Drawing.Point(817, 609)
        Me.btnWork_order_start.Name = "btnWork_order_start"
        Me.btnWork_order_start.Size = New System.Drawing.Size(90, 25)
        Me.btnWork_order_start.TabIndex = 18
        Me.btnWork_order_start.Text = "Start"
        Me.btnWork_order_start.UseVisualStyleBackColor = True
        Me.btnWork_order_finish.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnWork_order_finish.Location = New System.Drawing.Point(721, 610)
        Me.btnWork_order_finish.Name = "btnWork_order_finish"
        Me.btnWork_order_finish.Size = New System.Drawing.Size(90, 25)
        Me.btnWork_order_finish.TabIndex = 17
        Me.btnWork_order_finish.Text = "Finish"
        Me.btnWork_order_finish.UseVisualStyleBackColor = True
        Me.btnWork_order_cancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnWork_order_cancel.Location = New System.Drawing.Point(913, 610)
        Me.btnWork_order_cancel.Name = "btnWork_order_cancel"
        Me.btnWork_order_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnWork_order_cancel.TabIndex = 19
        Me.btnWork_order_cancel.Text = "Cancel"
        Me.btnWork_order_cancel.UseVisualStyleBackColor = True
        Me.gpbWork_order.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.gpbWork_order.Controls.Add(Me.cmbWork_order_document_group_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_document_group_head)
        Me.gpbWork_order.Controls.Add(Me.cmbWork_order_quality_interval_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_quality_interval_head)
        Me.gpbWork_order.Controls.Add(Me.cmbWork_order_tool_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_tool_id_head)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_full_scrap_qty)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_full_scrap_qty_head)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_revision)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_revision_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_dgv_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_cavity_head)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_cavity)
        Me.gpbWork_order.Controls.Add(Me.dgvWork_order)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_work_order_no)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_cavity_reduction)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_quality)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_planned_cycletime)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_part_desc)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_card_no)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_passning)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_number_pack)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_part)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_cavity_reduction_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_quality_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_planned_cycle_time_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_part_desc_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_card_no_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_part_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_number_head)
        Me.gpbWork_order.Controls.Add(Me.txtWork_order_palnned_qty)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_planned_qty_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_number_of_pack_head)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_passning_head)
        Me.gpbWork_order.Location = New System.Drawing.Point(166, 41)
        Me.gpbWork_order.Name = "gpbWork_order"
        Me.gpbWork_order.Size = New System.Drawing.Size(836, 563)
        Me.gpbWork_order.TabIndex = 85
        Me.gpbWork_order.TabStop = False
        Me.cmbWork_order_document_group_head.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbWork_order_document_group_head.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWork_order_document_group_head.FormattingEnabled = True
        Me.cmbWork_order_document_group_head.Location = New System.Drawing.Point(600, 41)
        Me.cmbWork_order_document_group_head.Name = "cmbWork_order_document_group_head"
        Me.cmbWork_order_document_group_head.Size = New System.Drawing.Size(230, 21)
        Me.cmbWork_order_document_group_head.TabIndex = 15
        Me.lblWork_order_document_group_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_document_group_head.Location = New System.Drawing.Point(417, 42)
        Me.lblWork_order_document_group_head.Name = "lblWork_order_document_group_head"
        Me.lblWork_order_document_group_head.Size = New System.Drawing.Size(134, 19)
        Me.lblWork_order_document_group_head.TabIndex = 144
        Me.lblWork_order_document_group_head.Text = "Documentgroup"
        Me.cmbWork_order_quality_interval_head.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbWork_order_quality_interval_head.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWork_order_quality_interval_head.FormattingEnabled = True
        Me.cmbWork_order_quality_interval_head.Location = New System.Drawing.Point(600, 67)
        Me.cmbWork_order_quality_interval_head.Name = "cmbWork_order_quality_interval_head"
        Me.cmbWork_order_quality_interval_head.Size = New System.Drawing.Size(230, 21)
        Me.cmbWork_order_quality_interval_head.TabIndex = 16
        Me.lblWork_order_quality_interval_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_quality_interval_head.Location = New System.Drawing.Point(417, 68)
        Me.lblWork_order_quality_interval_head.Name = "lblWork_order_quality_interval_head"
        Me.lblWork_order_quality_interval_head.Size = New System.Drawing.Size(134, 19)
        Me.lblWork_order_quality_interval_head.TabIndex = 142
        Me.lblWork_order_quality_interval_head.Text = "Quality interval"
        Me.cmbWork_order_tool_head.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbWork_order_tool_head.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWork_order_tool_head.FormattingEnabled = True
        Me.cmbWork_order_tool_head.Location = New System.Drawing.Point(600, 14)
        Me.cmbWork_order_tool_head.Name = "cmbWork_order_tool_head"
        Me.cmbWork_order_tool_head.Size = New System.Drawing.Size(230, 21)
        Me.cmbWork_order_tool_head.TabIndex = 14
        Me.lblWork_order_tool_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_tool_id_head.Location = New System.Drawing.Point(417, 15)
        Me.lblWork_order_tool_id_head.Name = "lblWork_order_tool_id_head"
        Me.lblWork_order_tool_id_head.Size = New System.Drawing.Size(134, 19)
        Me.lblWork_order_tool_id_head.TabIndex = 140
        Me.lblWork_order_tool_id_head.Text = "Tool"
        Me.txtWork_order_full_scrap_qty.Location = New System.Drawing.Point(170, 327)
        Me.txtWork_order_full_scrap_qty.Name = "txtWork_order_full_scrap_qty"
        Me.txtWork_order_full_scrap_qty.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_full_scrap_qty.TabIndex = 13
        Me.lblWork_order_full_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_full_scrap_qty_head.Location = New System.Drawing.Point(6, 328)
        Me.lblWork_order_full_scrap_qty_head.Name = "lblWork_order_full_scrap_qty_head"
        Me.lblWork_order_full_scrap_qty_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_full_scrap_qty_head.TabIndex = 139
        Me.lblWork_order_full_scrap_qty_head.Text = "Full scrap qty"
        Me.txtWork_order_revision.Location = New System.Drawing.Point(170, 301)
        Me.txtWork_order_revision.Name = "txtWork_order_revision"
        Me.txtWork_order_revision.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_revision.TabIndex = 12
        Me.lblWork_order_revision_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_revision_head.Location = New System.Drawing.Point(6, 302)
        Me.lblWork_order_revision_head.Name = "lblWork_order_revision_head"
        Me.lblWork_order_revision_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_revision_head.TabIndex = 137
        Me.lblWork_order_revision_head.Text = "Revision"
        Me.lblWork_order_dgv_head.AutoSize = True
        Me.lblWork_order_dgv_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_dgv_head.Location = New System.Drawing.Point(12, 356)
        Me.lblWork_order_dgv_head.Name = "lblWork_order_dgv_head"
        Me.lblWork_order_dgv_head.Size = New System.Drawing.Size(92, 20)
        Me.lblWork_order_dgv_head.TabIndex = 135
        Me.lblWork_order_dgv_head.Text = "Workorder"
        Me.lblWork_order_cavity_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_cavity_head.Location = New System.Drawing.Point(6, 250)
        Me.lblWork_order_cavity_head.Name = "lblWork_order_cavity_head"
        Me.lblWork_order_cavity_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_cavity_head.TabIndex = 134
        Me.lblWork_order_cavity_head.Text = "Cavity"
        Me.txtWork_order_cavity.Location = New System.Drawing.Point(170, 249)
        Me.txtWork_order_cavity.Name = "txtWork_order_cavity"
        Me.txtWork_order_cavity.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_cavity.TabIndex = 10
        Me.dgvWork_order.AllowUserToAddRows = False
        Me.dgvWork_order.AllowUserToDeleteRows = False
        Me.dgvWork_order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWork_order.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWork_order.Location = New System.Drawing.Point(16, 384)
        Me.dgvWork_order.Name = "dgvWork_order"
        Me.dgvWork_order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWork_order.Size = New System.Drawing.Size(805, 165)
        Me.dgvWork_order.TabIndex = 15
        Me.txtWork_order_work_order_no.Location = New System.Drawing.Point(170, 15)
        Me.txtWork_order_work_order_no.Name = "txtWork_order_work_order_no"
        Me.txtWork_order_work_order_no.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_work_order_no.TabIndex = 1
        Me.txtWork_order_cavity_reduction.Location = New System.Drawing.Point(170, 275)
        Me.txtWork_order_cavity_reduction.Name = "txtWork_order_cavity_reduction"
        Me.txtWork_order_cavity_reduction.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_cavity_reduction.TabIndex = 11
        Me.txtWork_order_quality.Location = New System.Drawing.Point(170, 223)
        Me.txtWork_order_quality.Name = "txtWork_order_quality"
        Me.txtWork_order_quality.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_quality.TabIndex = 9
        Me.txtWork_order_planned_cycletime.Location = New System.Drawing.Point(170, 197)
        Me.txtWork_order_planned_cycletime.Name = "txtWork_order_planned_cycletime"
        Me.txtWork_order_planned_cycletime.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_planned_cycletime.TabIndex = 8
        Me.txtWork_order_part_desc.Location = New System.Drawing.Point(170, 67)
        Me.txtWork_order_part_desc.Name = "txtWork_order_part_desc"
        Me.txtWork_order_part_desc.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_part_desc.TabIndex = 3
        Me.txtWork_order_card_no.Location = New System.Drawing.Point(170, 171)
        Me.txtWork_order_card_no.Name = "txtWork_order_card_no"
        Me.txtWork_order_card_no.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_card_no.TabIndex = 7
        Me.txtWork_order_passning.Location = New System.Drawing.Point(170, 119)
        Me.txtWork_order_passning.Name = "txtWork_order_passning"
        Me.txtWork_order_passning.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_passning.TabIndex = 5
        Me.txtWork_order_number_pack.Location = New System.Drawing.Point(170, 145)
        Me.txtWork_order_number_pack.Name = "txtWork_order_number_pack"
        Me.txtWork_order_number_pack.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_number_pack.TabIndex = 6
        Me.txtWork_order_part.Location = New System.Drawing.Point(170, 41)
        Me.txtWork_order_part.Name = "txtWork_order_part"
        Me.txtWork_order_part.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_part.TabIndex = 2
        Me.lblWork_order_cavity_reduction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_cavity_reduction_head.Location = New System.Drawing.Point(6, 276)
        Me.lblWork_order_cavity_reduction_head.Name = "lblWork_order_cavity_reduction_head"
        Me.lblWork_order_cavity_reduction_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_cavity_reduction_head.TabIndex = 103
        Me.lblWork_order_cavity_reduction_head.Text = "Cavity reduction"
        Me.lblWork_order_quality_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_quality_head.Location = New System.Drawing.Point(6, 224)
        Me.lblWork_order_quality_head.Name = "lblWork_order_quality_head"
        Me.lblWork_order_quality_head.Size = New System.Drawing.Size(146, 19)
        Me.lblWork_order_quality_head.TabIndex = 101
        Me.lblWork_order_quality_head.Text = "Quality"
        Me.lblWork_order_planned_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_planned_cycle_time_head.Location = New System.Drawing.Point(6, 198)
        Me.lblWork_order_planned_cycle_time_head.Name = "lblWork_order_planned_cycle_time_head"
        Me.lblWork_order_planned_cycle_time_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_planned_cycle_time_head.TabIndex = 99
        Me.lblWork_order_planned_cycle_time_head.Text = "Planned cycletime"
        Me.lblWork_order_part_desc_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_part_desc_head.Location = New System.Drawing.Point(6, 68)
        Me.lblWork_order_part_desc_head.Name = "lblWork_order_part_desc_head"
        Me.lblWork_order_part_desc_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_part_desc_head.TabIndex = 97
        Me.lblWork_order_part_desc_head.Text = "Part description"
        Me.lblWork_order_card_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_card_no_head.Location = New System.Drawing.Point(6, 172)
        Me.lblWork_order_card_no_head.Name = "lblWork_order_card_no_head"
        Me.lblWork_order_card_no_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_card_no_head.TabIndex = 95
        Me.lblWork_order_card_no_head.Text = "Card no"
        Me.lblWork_order_part_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_part_head.Location = New System.Drawing.Point(6, 42)
        Me.lblWork_order_part_head.Name = "lblWork_order_part_head"
        Me.lblWork_order_part_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_part_head.TabIndex = 91
        Me.lblWork_order_part_head.Text = "Part"
        Me.lblWork_order_number_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_number_head.Location = New System.Drawing.Point(6, 16)
        Me.lblWork_order_number_head.Name = "lblWork_order_number_head"
        Me.lblWork_order_number_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_number_head.TabIndex = 89
        Me.lblWork_order_number_head.Text = "Workorder"
        Me.txtWork_order_palnned_qty.Location = New System.Drawing.Point(170, 93)
        Me.txtWork_order_palnned_qty.Name = "txtWork_order_palnned_qty"
        Me.txtWork_order_palnned_qty.Size = New System.Drawing.Size(230, 21)
        Me.txtWork_order_palnned_qty.TabIndex = 4
        Me.lblWork_order_planned_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_planned_qty_head.Location = New System.Drawing.Point(6, 94)
        Me.lblWork_order_planned_qty_head.Name = "lblWork_order_planned_qty_head"
        Me.lblWork_order_planned_qty_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_planned_qty_head.TabIndex = 85
        Me.lblWork_order_planned_qty_head.Text = "Planned quantity"
        Me.lblWork_order_number_of_pack_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_number_of_pack_head.Location = New System.Drawing.Point(6, 146)
        Me.lblWork_order_number_of_pack_head.Name = "lblWork_order_number_of_pack_head"
        Me.lblWork_order_number_of_pack_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_number_of_pack_head.TabIndex = 5
        Me.lblWork_order_number_of_pack_head.Text = "Quantity in package"
        Me.lblWork_order_passning_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_passning_head.Location = New System.Drawing.Point(6, 120)
        Me.lblWork_order_passning_head.Name = "lblWork_order_passning_head"
        Me.lblWork_order_passning_head.Size = New System.Drawing.Size(158, 19)
        Me.lblWork_order_passning_head.TabIndex = 3
        Me.lblWork_order_passning_head.Text = "Passning"
        Me.gpbWork_order_head.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.gpbWork_order_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbWork_order_head.Controls.Add(Me.picWork_order)
        Me.gpbWork_order_head.Controls.Add(Me.lblWork_order_head)
        Me.gpbWork_order_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbWork_order_head.Name = "gpbWork_order_head"
        Me.gpbWork_order_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbWork_order_head.TabIndex = 76
        Me.gpbWork_order_head.TabStop = False
        Me.picWork_order.Image = CType(resources.GetObject("picWork_order.Image"), System.Drawing.Image)
        Me.picWork_order.Location = New System.Drawing.Point(8, 8)
        Me.picWork_order.Name = "picWork_order"
        Me.picWork_order.Size = New System.Drawing.Size(24, 25)
        Me.picWork_order.TabIndex = 1
        Me.picWork_order.TabStop = False
        Me.lblWork_order_head.AutoSize = True
        Me.lblWork_order_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_head.Location = New System.Drawing.Point(34, 10)
        Me.lblWork_order_head.Name = "lblWork_order_head"
        Me.lblWork_order_head.Size = New System.Drawing.Size(92, 20)
        Me.lblWork_order_head.TabIndex = 0
        Me.lblWork_order_head.Text = "Workorder"
        Me.tabpWorkorder_details.Controls.Add(Me.tblpWorkorder_details)
        Me.tabpWorkorder_details.Controls.Add(Me.gpbwork_order_details)
        Me.tabpWorkorder_details.Location = New System.Drawing.Point(4, 22)
        Me.tabpWorkorder_details.Name = "tabpWorkorder_details"
        Me.tabpWorkorder_details.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWorkorder_details.Size = New System.Drawing.Size(1000, 656)
        Me.tabpWorkorder_details.TabIndex = 21
        Me.tabpWorkorder_details.Text = "Workorder details"
        Me.tabpWorkorder_details.UseVisualStyleBackColor = True
        Me.tblpWorkorder_details.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tblpWorkorder_details.ColumnCount = 4
        Me.tblpWorkorder_details.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpWorkorder_details.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpWorkorder_details.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpWorkorder_details.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_order_info, 0, 0)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_setup_time, 2, 3)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_tool, 0, 3)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_cycle_time, 3, 2)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_scrap, 2, 2)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_time, 2, 1)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_TAK, 0, 4)
        Me.tblpWorkorder_details.Controls.Add(Me.gpbWork_order_details_quantity, 2, 0)
        Me.tblpWorkorder_details.Location = New System.Drawing.Point(166, 41)
        Me.tblpWorkorder_details.Name = "tblpWorkorder_details"
        Me.tblpWorkorder_details.RowCount = 5
        Me.tblpWorkorder_details.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpWorkorder_details.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpWorkorder_details.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpWorkorder_details.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpWorkorder_details.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpWorkorder_details.Size = New System.Drawing.Size(837, 610)
        Me.tblpWorkorder_details.TabIndex = 82
        Me.gpbWork_order_details_order_info.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tblpWorkorder_details.SetColumnSpan(Me.gpbWork_order_details_order_info, 2)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_start_date_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_start_date)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_op_number)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_stop_date_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_op_number_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_stop_date)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_cavity_reduction)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_cavity_reduction_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_work_order_no_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_machine_id_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_machine_id)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_work_order_no)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_order_details_card_no_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_order_details_card_no)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_part_no_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_revision)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_insats)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_revision_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_part_no)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_insats_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_part_desc_head)
        Me.gpbWork_order_details_order_info.Controls.Add(Me.lblWork_orders_details_part_desc)
        Me.gpbWork_order_details_order_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_order_info.Location = New System.Drawing.Point(3, 3)
        Me.gpbWork_order_details_order_info.Name = "gpbWork_order_details_order_info"
        Me.tblpWorkorder_details.SetRowSpan(Me.gpbWork_order_details_order_info, 3)
        Me.gpbWork_order_details_order_info.Size = New System.Drawing.Size(412, 360)
        Me.gpbWork_order_details_order_info.TabIndex = 78
        Me.gpbWork_order_details_order_info.TabStop = False
        Me.gpbWork_order_details_order_info.Text = "Order info"
        Me.lblWork_orders_details_start_date_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_start_date_head.Location = New System.Drawing.Point(6, 196)
        Me.lblWork_orders_details_start_date_head.Name = "lblWork_orders_details_start_date_head"
        Me.lblWork_orders_details_start_date_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_orders_details_start_date_head.TabIndex = 20
        Me.lblWork_orders_details_start_date_head.Text = "Startdate"
        Me.lblWork_orders_details_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_start_date.Location = New System.Drawing.Point(6, 216)
        Me.lblWork_orders_details_start_date.Name = "lblWork_orders_details_start_date"
        Me.lblWork_orders_details_start_date.Size = New System.Drawing.Size(142, 19)
        Me.lblWork_orders_details_start_date.TabIndex = 21
        Me.lblWork_orders_details_start_date.Text = "2007-01-01 12:00"
        Me.lblWork_orders_details_op_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_op_number.Location = New System.Drawing.Point(122, 40)
        Me.lblWork_orders_details_op_number.Name = "lblWork_orders_details_op_number"
        Me.lblWork_orders_details_op_number.Size = New System.Drawing.Size(55, 19)
        Me.lblWork_orders_details_op_number.TabIndex = 39
        Me.lblWork_orders_details_op_number.Text = "10"
        Me.lblWork_orders_details_stop_date_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_stop_date_head.Location = New System.Drawing.Point(226, 196)
        Me.lblWork_orders_details_stop_date_head.Name = "lblWork_orders_details_stop_date_head"
        Me.lblWork_orders_details_stop_date_head.Size = New System.Drawing.Size(149, 20)
        Me.lblWork_orders_details_stop_date_head.TabIndex = 22
        Me.lblWork_orders_details_stop_date_head.Text = "Stopdate"
        Me.lblWork_orders_details_op_number_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_op_number_head.Location = New System.Drawing.Point(122, 19)
        Me.lblWork_orders_details_op_number_head.Name = "lblWork_orders_details_op_number_head"
        Me.lblWork_orders_details_op_number_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_orders_details_op_number_head.TabIndex = 38
        Me.lblWork_orders_details_op_number_head.Text = "Op number"
        Me.lblWork_orders_details_stop_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_stop_date.Location = New System.Drawing.Point(226, 216)
        Me.lblWork_orders_details_stop_date.Name = "lblWork_orders_details_stop_date"
        Me.lblWork_orders_details_stop_date.Size = New System.Drawing.Size(149, 24)
        Me.lblWork_orders_details_stop_date.TabIndex = 23
        Me.lblWork_orders_details_stop_date.Text = "2007-01-01 12:00"
        Me.lblWork_orders_details_cavity_reduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_cavity_reduction.Location = New System.Drawing.Point(226, 85)
        Me.lblWork_orders_details_cavity_reduction.Name = "lblWork_orders_details_cavity_reduction"
        Me.lblWork_orders_details_cavity_reduction.Size = New System.Drawing.Size(125, 17)
        Me.lblWork_orders_details_cavity_reduction.TabIndex = 37
        Me.lblWork_orders_details_cavity_reduction.Text = "2"
        Me.lblWork_orders_details_cavity_reduction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_cavity_reduction_head.Location = New System.Drawing.Point(226, 65)
        Me.lblWork_orders_details_cavity_reduction_head.Name = "lblWork_orders_details_cavity_reduction_head"
        Me.lblWork_orders_details_cavity_reduction_head.Size = New System.Drawing.Size(149, 20)
        Me.lblWork_orders_details_cavity_reduction_head.TabIndex = 36
        Me.lblWork_orders_details_cavity_reduction_head.Text = "Cavity reduction"
        Me.lblWork_orders_details_work_order_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_work_order_no_head.Location = New System.Drawing.Point(6, 19)
        Me.lblWork_orders_details_work_order_no_head.Name = "lblWork_orders_details_work_order_no_head"
        Me.lblWork_orders_details_work_order_no_head.Size = New System.Drawing.Size(155, 20)
        Me.lblWork_orders_details_work_order_no_head.TabIndex = 5
        Me.lblWork_orders_details_work_order_no_head.Text = "Work order no"
        Me.lblWork_orders_details_machine_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_machine_id_head.Location = New System.Drawing.Point(5, 65)
        Me.lblWork_orders_details_machine_id_head.Name = "lblWork_orders_details_machine_id_head"
        Me.lblWork_orders_details_machine_id_head.Size = New System.Drawing.Size(99, 20)
        Me.lblWork_orders_details_machine_id_head.TabIndex = 25
        Me.lblWork_orders_details_machine_id_head.Text = "Machine"
        Me.lblWork_orders_details_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_machine_id.Location = New System.Drawing.Point(5, 85)
        Me.lblWork_orders_details_machine_id.Name = "lblWork_orders_details_machine_id"
        Me.lblWork_orders_details_machine_id.Size = New System.Drawing.Size(111, 18)
        Me.lblWork_orders_details_machine_id.TabIndex = 26
        Me.lblWork_orders_details_machine_id.Text = "M1"
        Me.lblWork_orders_details_work_order_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_work_order_no.Location = New System.Drawing.Point(6, 40)
        Me.lblWork_orders_details_work_order_no.Name = "lblWork_orders_details_work_order_no"
        Me.lblWork_orders_details_work_order_no.Size = New System.Drawing.Size(83, 16)
        Me.lblWork_orders_details_work_order_no.TabIndex = 6
        Me.lblWork_orders_details_work_order_no.Text = "34378"
        Me.lblWork_order_details_card_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_card_no_head.Location = New System.Drawing.Point(226, 19)
        Me.lblWork_order_details_card_no_head.Name = "lblWork_order_details_card_no_head"
        Me.lblWork_order_details_card_no_head.Size = New System.Drawing.Size(106, 20)
        Me.lblWork_order_details_card_no_head.TabIndex = 34
        Me.lblWork_order_details_card_no_head.Text = "Card no"
        Me.lblWork_order_details_card_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_card_no.Location = New System.Drawing.Point(226, 40)
        Me.lblWork_order_details_card_no.Name = "lblWork_order_details_card_no"
        Me.lblWork_order_details_card_no.Size = New System.Drawing.Size(125, 20)
        Me.lblWork_order_details_card_no.TabIndex = 35
        Me.lblWork_order_details_card_no.Text = "123456"
        Me.lblWork_orders_details_part_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_part_no_head.Location = New System.Drawing.Point(6, 112)
        Me.lblWork_orders_details_part_no_head.Name = "lblWork_orders_details_part_no_head"
        Me.lblWork_orders_details_part_no_head.Size = New System.Drawing.Size(102, 20)
        Me.lblWork_orders_details_part_no_head.TabIndex = 8
        Me.lblWork_orders_details_part_no_head.Text = "Part no"
        Me.lblWork_orders_details_revision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_revision.Location = New System.Drawing.Point(226, 132)
        Me.lblWork_orders_details_revision.Name = "lblWork_orders_details_revision"
        Me.lblWork_orders_details_revision.Size = New System.Drawing.Size(125, 17)
        Me.lblWork_orders_details_revision.TabIndex = 28
        Me.lblWork_orders_details_revision.Text = "REV"
        Me.lblWork_orders_details_insats.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_insats.Location = New System.Drawing.Point(122, 85)
        Me.lblWork_orders_details_insats.Name = "lblWork_orders_details_insats"
        Me.lblWork_orders_details_insats.Size = New System.Drawing.Size(62, 19)
        Me.lblWork_orders_details_insats.TabIndex = 30
        Me.lblWork_orders_details_insats.Text = "2,56"
        Me.lblWork_orders_details_revision_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_revision_head.Location = New System.Drawing.Point(226, 112)
        Me.lblWork_orders_details_revision_head.Name = "lblWork_orders_details_revision_head"
        Me.lblWork_orders_details_revision_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_orders_details_revision_head.TabIndex = 27
        Me.lblWork_orders_details_revision_head.Text = "Revision"
        Me.lblWork_orders_details_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_part_no.Location = New System.Drawing.Point(6, 132)
        Me.lblWork_orders_details_part_no.Name = "lblWork_orders_details_part_no"
        Me.lblWork_orders_details_part_no.Size = New System.Drawing.Size(164, 20)
        Me.lblWork_orders_details_part_no.TabIndex = 9
        Me.lblWork_orders_details_part_no.Text = "787-77"
        Me.lblWork_orders_details_insats_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_insats_head.Location = New System.Drawing.Point(122, 65)
        Me.lblWork_orders_details_insats_head.Name = "lblWork_orders_details_insats_head"
        Me.lblWork_orders_details_insats_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_orders_details_insats_head.TabIndex = 29
        Me.lblWork_orders_details_insats_head.Text = "Insatser"
        Me.lblWork_orders_details_part_desc_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_part_desc_head.Location = New System.Drawing.Point(5, 152)
        Me.lblWork_orders_details_part_desc_head.Name = "lblWork_orders_details_part_desc_head"
        Me.lblWork_orders_details_part_desc_head.Size = New System.Drawing.Size(224, 20)
        Me.lblWork_orders_details_part_desc_head.TabIndex = 10
        Me.lblWork_orders_details_part_desc_head.Text = "Part description"
        Me.lblWork_orders_details_part_desc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_orders_details_part_desc.Location = New System.Drawing.Point(5, 173)
        Me.lblWork_orders_details_part_desc.Name = "lblWork_orders_details_part_desc"
        Me.lblWork_orders_details_part_desc.Size = New System.Drawing.Size(370, 19)
        Me.lblWork_orders_details_part_desc.TabIndex = 11
        Me.lblWork_orders_details_part_desc.Text = "Skruv Skruv Skruv Skruv"
        Me.gpbWork_order_details_setup_time.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tblpWorkorder_details.SetColumnSpan(Me.gpbWork_order_details_setup_time, 2)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_setup_note_head)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_setup_note)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_setup_type_head)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_setup_type)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_emp_end_wo_head)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_emp_end_wo)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_first_piece_time_head)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_first_piece_time)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_emp_start_wo_head)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_emp_start_wo)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_planned_head)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_planned)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_real)
        Me.gpbWork_order_details_setup_time.Controls.Add(Me.lblWork_order_details_setup_time_real_head)
        Me.gpbWork_order_details_setup_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbWork_order_details_setup_time.Location = New System.Drawing.Point(421, 369)
        Me.gpbWork_order_details_setup_time.Name = "gpbWork_order_details_setup_time"
        Me.tblpWorkorder_details.SetRowSpan(Me.gpbWork_order_details_setup_time, 2)
        Me.gpbWork_order_details_setup_time.Size = New System.Drawing.Size(413, 238)
        Me.gpbWork_order_details_setup_time.TabIndex = 80
        Me.gpbWork_order_details_setup_time.TabStop = False
        Me.gpbWork_order_details_setup_time.Text = "Setup"
        Me.lblWork_order_details_setup_time_setup_note_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_setup_note_head.Location = New System.Drawing.Point(7, 154)
        Me.lblWork_order_details_setup_time_setup_note_head.Name = "lblWork_order_details_setup_time_setup_note_head"
        Me.lblWork_order_details_setup_time_setup_note_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_order_details_setup_time_setup_note_head.TabIndex = 40
        Me.lblWork_order_details_setup_time_setup_note_head.Text = "Setup note"
        Me.lblWork_order_details_setup_time_setup_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_setup_note.Location = New System.Drawing.Point(7, 172)
        Me.lblWork_order_details_setup_time_setup_note.Name = "lblWork_order_details_setup_time_setup_note"
        Me.lblWork_order_details_setup_time_setup_note.Size = New System.Drawing.Size(369, 47)
        Me.lblWork_order_details_setup_time_setup_note.TabIndex = 41
        Me.lblWork_order_details_setup_time_setup_note.Text = "Note" & vbCrLf & "Note"
        Me.lblWork_order_details_setup_time_setup_type_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_setup_type_head.Location = New System.Drawing.Point(201, 107)
        Me.lblWork_order_details_setup_time_setup_type_head.Name = "lblWork_order_details_setup_time_setup_type_head"
        Me.lblWork_order_details_setup_time_setup_type_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_order_details_setup_time_setup_type_head.TabIndex = 38
        Me.lblWork_order_details_setup_time_setup_type_head.Text = "Setup type"
        Me.lblWork_order_details_setup_time_setup_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_setup_type.Location = New System.Drawing.Point(201, 125)
        Me.lblWork_order_details_setup_time_setup_type.Name = "lblWork_order_details_setup_time_setup_type"
        Me.lblWork_order_details_setup_time_setup_type.Size = New System.Drawing.Size(142, 19)
        Me.lblWork_order_details_setup_time_setup_type.TabIndex = 39
        Me.lblWork_order_details_setup_time_setup_type.Text = "Setup type"
        Me.lblWork_order_details_setup_time_emp_end_wo_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_emp_end_wo_head.Location = New System.Drawing.Point(6, 107)
        Me.lblWork_order_details_setup_time_emp_end_wo_head.Name = "lblWork_order_details_setup_time_emp_end_wo_head"
        Me.lblWork_order_details_setup_time_emp_end_wo_head.Size = New System.Drawing.Size(98, 20)
        Me.lblWork_order_details_setup_time_emp_end_wo_head.TabIndex = 36
        Me.lblWork_order_details_setup_time_emp_end_wo_head.Text = "Order ended by"
        Me.lblWork_order_details_setup_time_emp_end_wo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_emp_end_wo.Location = New System.Drawing.Point(6, 125)
        Me.lblWork_order_details_setup_time_emp_end_wo.Name = "lblWork_order_details_setup_time_emp_end_wo"
        Me.lblWork_order_details_setup_time_emp_end_wo.Size = New System.Drawing.Size(142, 19)
        Me.lblWork_order_details_setup_time_emp_end_wo.TabIndex = 37
        Me.lblWork_order_details_setup_time_emp_end_wo.Text = "usr"
        Me.lblWork_order_details_setup_time_first_piece_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_details_setup_time_first_piece_time_head.Location = New System.Drawing.Point(201, 60)
        Me.lblWork_order_details_setup_time_first_piece_time_head.Name = "lblWork_order_details_setup_time_first_piece_time_head"
        Me.lblWork_order_details_setup_time_first_piece_time_head.Size = New System.Drawing.Size(195, 20)
        Me.lblWork_order_details_setup_time_first_piece_time_head.TabIndex = 34
        Me.lblWork_order_details_setup_time_first_piece_time_head.Text = "Time approved FB to best"
    End Sub

End Class
