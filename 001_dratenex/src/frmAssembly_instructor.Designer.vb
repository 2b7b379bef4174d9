Partial Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssembly_instructor))
        Me.pnlDocument_viewer = New System.Windows.Forms.Panel()
        Me.pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.pnlUser_input = New System.Windows.Forms.Panel()
        Me.tbpAction_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.tblpInformation_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCycle = New System.Windows.Forms.Label()
        Me.lblArticle = New System.Windows.Forms.Label()
        Me.lblOrder_no = New System.Windows.Forms.Label()
        Me.tmrStart_up = New System.Windows.Forms.Timer(Me.components)
        Me.EasyDA = New OpcLabs.EasyOpc.DataAccess.EasyDAClient(Me.components)
        Me.tmrSleep = New System.Windows.Forms.Timer(Me.components)
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlOn_off = New System.Windows.Forms.Panel()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnAdmin = New System.Windows.Forms.Button()
        Me.btnPause_order = New System.Windows.Forms.Button()
        Me.btnStop_order = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnScrap_cycle = New System.Windows.Forms.Button()
        Me.btnLanguage = New System.Windows.Forms.Button()
        Me.btnPdf_settings = New System.Windows.Forms.Button()
        Me.PdfBarController1 = New DevExpress.XtraPdfViewer.Bars.PdfBarController(Me.components)
        Me.pnlUser_view = New System.Windows.Forms.Panel()
        Me.scSplit_container = New System.Windows.Forms.SplitContainer()
        Me.tlpRight_section = New System.Windows.Forms.TableLayoutPanel()
        Me.tmrFocus_input = New System.Windows.Forms.Timer(Me.components)
        Me.tmrReset_admin_credentials = New System.Windows.Forms.Timer(Me.components)
        Me.bgwWebservice_queue_handler = New System.ComponentModel.BackgroundWorker()
        Me.tmrStart_bgwWebservice_queue_handler = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRemove_old_logs = New System.Windows.Forms.Timer(Me.components)
        Me.bgwRemove_old_logs = New System.ComponentModel.BackgroundWorker()
        Me.tmrTest_write = New System.Windows.Forms.Timer(Me.components)
        Me.pnlDocument_viewer.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.tblpInformation_panel.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scSplit_container, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplit_container.Panel1.SuspendLayout()
        Me.scSplit_container.Panel2.SuspendLayout()
        Me.scSplit_container.SuspendLayout()
        Me.tlpRight_section.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlDocument_viewer
        '
        Me.pnlDocument_viewer.Controls.Add(Me.pdfViewer)
        Me.pnlDocument_viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDocument_viewer.Location = New System.Drawing.Point(0, 0)
        Me.pnlDocument_viewer.Name = "pnlDocument_viewer"
        Me.pnlDocument_viewer.Size = New System.Drawing.Size(800, 746)
        Me.pnlDocument_viewer.TabIndex = 1
        '
        'pdfViewer
        '
        Me.pdfViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdfViewer.Location = New System.Drawing.Point(6, 8)
        Me.pdfViewer.Name = "pdfViewer"
        Me.pdfViewer.Size = New System.Drawing.Size(791, 734)
        Me.pdfViewer.TabIndex = 0
        '
        'pnlUser_input
        '
        Me.pnlUser_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUser_input.Location = New System.Drawing.Point(3, 331)
        Me.pnlUser_input.Name = "pnlUser_input"
        Me.pnlUser_input.Size = New System.Drawing.Size(318, 202)
        Me.pnlUser_input.TabIndex = 6
        '
        'tbpAction_panel
        '
        Me.tbpAction_panel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.tbpAction_panel.ColumnCount = 1
        Me.tbpAction_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbpAction_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpAction_panel.Location = New System.Drawing.Point(3, 539)
        Me.tbpAction_panel.Name = "tbpAction_panel"
        Me.tbpAction_panel.RowCount = 7
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tbpAction_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tbpAction_panel.Size = New System.Drawing.Size(318, 204)
        Me.tbpAction_panel.TabIndex = 2
        '
        'pnlHeader
        '
        Me.pnlHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeader.Controls.Add(Me.tblpInformation_panel)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(318, 114)
        Me.pnlHeader.TabIndex = 3
        '
        'tblpInformation_panel
        '
        Me.tblpInformation_panel.ColumnCount = 2
        Me.tblpInformation_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInformation_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInformation_panel.Controls.Add(Me.lblCycle, 0, 2)
        Me.tblpInformation_panel.Controls.Add(Me.lblArticle, 0, 0)
        Me.tblpInformation_panel.Controls.Add(Me.lblOrder_no, 0, 1)
        Me.tblpInformation_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInformation_panel.Location = New System.Drawing.Point(0, 0)
        Me.tblpInformation_panel.Name = "tblpInformation_panel"
        Me.tblpInformation_panel.RowCount = 3
        Me.tblpInformation_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpInformation_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpInformation_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpInformation_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpInformation_panel.Size = New System.Drawing.Size(316, 112)
        Me.tblpInformation_panel.TabIndex = 7
        '
        'lblCycle
        '
        Me.tblpInformation_panel.SetColumnSpan(Me.lblCycle, 2)
        Me.lblCycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.lblCycle.Location = New System.Drawing.Point(3, 74)
        Me.lblCycle.Name = "lblCycle"
        Me.lblCycle.Size = New System.Drawing.Size(310, 38)
        Me.lblCycle.TabIndex = 2
        Me.lblCycle.Text = "Cycle: -"
        '
        'lblArticle
        '
        Me.tblpInformation_panel.SetColumnSpan(Me.lblArticle, 2)
        Me.lblArticle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblArticle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArticle.Location = New System.Drawing.Point(3, 0)
        Me.lblArticle.Name = "lblArticle"
        Me.lblArticle.Size = New System.Drawing.Size(310, 37)
        Me.lblArticle.TabIndex = 0
        Me.lblArticle.Text = "Article: -"
        '
        'lblOrder_no
        '
        Me.lblOrder_no.AutoSize = True
        Me.tblpInformation_panel.SetColumnSpan(Me.lblOrder_no, 2)
        Me.lblOrder_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.lblOrder_no.Location = New System.Drawing.Point(3, 37)
        Me.lblOrder_no.Name = "lblOrder_no"
        Me.lblOrder_no.Size = New System.Drawing.Size(310, 37)
        Me.lblOrder_no.TabIndex = 4
        Me.lblOrder_no.Text = "Order: -"
        '
        'tmrStart_up
        '
        Me.tmrStart_up.Interval = 3000
        '
        'tmrSleep
        '
        Me.tmrSleep.Interval = 1000
        '
        'pnlButtons
        '
        Me.pnlButtons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlButtons.Controls.Add(Me.TableLayoutPanel2)
        Me.pnlButtons.Location = New System.Drawing.Point(1146, 3)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(106, 747)
        Me.pnlButtons.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOn_off, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnStart, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAdmin, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.btnPause_order, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.btnStop_order, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.btnContinue, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.btnScrap_cycle, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLanguage, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnPdf_settings, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(104, 745)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'pnlOn_off
        '
        Me.pnlOn_off.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOn_off.Location = New System.Drawing.Point(3, 3)
        Me.pnlOn_off.Name = "pnlOn_off"
        Me.TableLayoutPanel2.SetRowSpan(Me.pnlOn_off, 2)
        Me.pnlOn_off.Size = New System.Drawing.Size(98, 142)
        Me.pnlOn_off.TabIndex = 5
        '
        'btnStart
        '
        Me.btnStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnStart.Location = New System.Drawing.Point(3, 669)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(98, 73)
        Me.btnStart.TabIndex = 0
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnAdmin
        '
        Me.btnAdmin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAdmin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnAdmin.Location = New System.Drawing.Point(3, 299)
        Me.btnAdmin.Name = "btnAdmin"
        Me.btnAdmin.Size = New System.Drawing.Size(98, 68)
        Me.btnAdmin.TabIndex = 1
        Me.btnAdmin.Text = "Admin"
        Me.btnAdmin.UseVisualStyleBackColor = True
        '
        'btnPause_order
        '
        Me.btnPause_order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPause_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPause_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnPause_order.Location = New System.Drawing.Point(3, 447)
        Me.btnPause_order.Name = "btnPause_order"
        Me.btnPause_order.Size = New System.Drawing.Size(98, 68)
        Me.btnPause_order.TabIndex = 4
        Me.btnPause_order.Text = "Pause"
        Me.btnPause_order.UseVisualStyleBackColor = True
        '
        'btnStop_order
        '
        Me.btnStop_order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStop_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnStop_order.Location = New System.Drawing.Point(3, 595)
        Me.btnStop_order.Name = "btnStop_order"
        Me.btnStop_order.Size = New System.Drawing.Size(98, 68)
        Me.btnStop_order.TabIndex = 3
        Me.btnStop_order.Text = "Stop"
        Me.btnStop_order.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnContinue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnContinue.Location = New System.Drawing.Point(3, 521)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(98, 68)
        Me.btnContinue.TabIndex = 2
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'btnScrap_cycle
        '
        Me.btnScrap_cycle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnScrap_cycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnScrap_cycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnScrap_cycle.Location = New System.Drawing.Point(3, 373)
        Me.btnScrap_cycle.Name = "btnScrap_cycle"
        Me.btnScrap_cycle.Size = New System.Drawing.Size(98, 68)
        Me.btnScrap_cycle.TabIndex = 6
        Me.btnScrap_cycle.Text = "Scrap"
        Me.btnScrap_cycle.UseVisualStyleBackColor = True
        '
        'btnLanguage
        '
        Me.btnLanguage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLanguage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnLanguage.Location = New System.Drawing.Point(3, 225)
        Me.btnLanguage.Name = "btnLanguage"
        Me.btnLanguage.Size = New System.Drawing.Size(98, 68)
        Me.btnLanguage.TabIndex = 7
        Me.btnLanguage.Text = "Language"
        Me.btnLanguage.UseVisualStyleBackColor = True
        '
        'btnPdf_settings
        '
        Me.btnPdf_settings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPdf_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPdf_settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnPdf_settings.Location = New System.Drawing.Point(3, 151)
        Me.btnPdf_settings.Name = "btnPdf_settings"
        Me.btnPdf_settings.Size = New System.Drawing.Size(98, 68)
        Me.btnPdf_settings.TabIndex = 8
        Me.btnPdf_settings.Text = "PDF-Settings"
        Me.btnPdf_settings.UseVisualStyleBackColor = True
        '
        'PdfBarController1
        '
        Me.PdfBarController1.Control = Me.pdfViewer
        '
        'pnlUser_view
        '
        Me.pnlUser_view.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUser_view.Location = New System.Drawing.Point(3, 123)
        Me.pnlUser_view.Name = "pnlUser_view"
        Me.pnlUser_view.Size = New System.Drawing.Size(318, 202)
        Me.pnlUser_view.TabIndex = 5
        '
        'scSplit_container
        '
        Me.scSplit_container.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scSplit_container.Location = New System.Drawing.Point(12, 4)
        Me.scSplit_container.Name = "scSplit_container"
        '
        'scSplit_container.Panel1
        '
        Me.scSplit_container.Panel1.Controls.Add(Me.pnlDocument_viewer)
        '
        'scSplit_container.Panel2
        '
        Me.scSplit_container.Panel2.Controls.Add(Me.tlpRight_section)
        Me.scSplit_container.Size = New System.Drawing.Size(1128, 746)
        Me.scSplit_container.SplitterDistance = 800
        Me.scSplit_container.TabIndex = 6
        '
        'tlpRight_section
        '
        Me.tlpRight_section.ColumnCount = 1
        Me.tlpRight_section.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRight_section.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tlpRight_section.Controls.Add(Me.tbpAction_panel, 0, 3)
        Me.tlpRight_section.Controls.Add(Me.pnlUser_input, 0, 2)
        Me.tlpRight_section.Controls.Add(Me.pnlUser_view, 0, 1)
        Me.tlpRight_section.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRight_section.Location = New System.Drawing.Point(0, 0)
        Me.tlpRight_section.Name = "tlpRight_section"
        Me.tlpRight_section.RowCount = 4
        Me.tlpRight_section.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpRight_section.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpRight_section.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpRight_section.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpRight_section.Size = New System.Drawing.Size(324, 746)
        Me.tlpRight_section.TabIndex = 7
        '
        'tmrFocus_input
        '
        Me.tmrFocus_input.Interval = 1000
        '
        'tmrReset_admin_credentials
        '
        Me.tmrReset_admin_credentials.Interval = 7200000
        '
        'bgwWebservice_queue_handler
        '
        Me.bgwWebservice_queue_handler.WorkerSupportsCancellation = True
        '
        'tmrStart_bgwWebservice_queue_handler
        '
        Me.tmrStart_bgwWebservice_queue_handler.Interval = 500
        '
        'tmrRemove_old_logs
        '
        Me.tmrRemove_old_logs.Interval = 1000
        '
        'tmrTest_write
        '
        Me.tmrTest_write.Interval = 200
        '
        'frmAssembly_instructor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 762)
        Me.Controls.Add(Me.scSplit_container)
        Me.Controls.Add(Me.pnlButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAssembly_instructor"
        Me.Text = "Fensavo Smart Guide"
        Me.pnlDocument_viewer.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.tblpInformation_panel.ResumeLayout(False)
        Me.tblpInformation_panel.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplit_container.Panel1.ResumeLayout(False)
        Me.scSplit_container.Panel2.ResumeLayout(False)
        CType(Me.scSplit_container, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplit_container.ResumeLayout(False)
        Me.tlpRight_section.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlDocument_viewer As Panel
    Friend WithEvents tbpAction_panel As TableLayoutPanel
    Friend WithEvents pnlHeader As Panel
    Friend WithEvents lblCycle As Label
    Friend WithEvents lblArticle As Label
    Friend WithEvents tmrStart_up As Timer
    Friend WithEvents pdfViewer As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents EasyDA As OpcLabs.EasyOpc.DataAccess.EasyDAClient
    Friend WithEvents tmrSleep As Timer
    Friend WithEvents pnlButtons As Panel
    Friend WithEvents btnAdmin As Button
    Friend WithEvents btnStart As Button
    Friend WithEvents PdfBarController1 As DevExpress.XtraPdfViewer.Bars.PdfBarController
    Friend WithEvents btnContinue As Button
    Friend WithEvents btnStop_order As Button
End Class
