Partial Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activities_new))
        Me.gcLines = New DevExpress.XtraGrid.GridControl()
        Me.gvLines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.pnlInput_panel = New System.Windows.Forms.Panel()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.tbpPdf_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnZoom_in = New System.Windows.Forms.Button()
        Me.btnZoom_out = New System.Windows.Forms.Button()
        Me.lblCurrent_zoom = New System.Windows.Forms.Label()
        Me.btnPane_left = New System.Windows.Forms.Button()
        Me.btnPane_right = New System.Windows.Forms.Button()
        Me.btnPane_up = New System.Windows.Forms.Button()
        Me.btnPane_down = New System.Windows.Forms.Button()
        Me.btnSave_pdf_settings = New System.Windows.Forms.Button()
        Me.tlpPane_buttons = New System.Windows.Forms.TableLayoutPanel()
        Me.btnShow_hide_pdf = New System.Windows.Forms.Button()
        Me.btnPane_splitter_left = New System.Windows.Forms.Button()
        Me.btnPane_splitter_right = New System.Windows.Forms.Button()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.tlpUser_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.scSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.bgwLoad_verify_data = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_standard_entered_value = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_files = New System.ComponentModel.BackgroundWorker()
        Me.bgwSave_rows = New System.ComponentModel.BackgroundWorker()
        Me.tmrSave_rows = New System.Windows.Forms.Timer(Me.components)
        Me.bgwLoad_data_from_sql_from_dropdown = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_sql_default_value = New System.ComponentModel.BackgroundWorker()
        Me.bgwReload_entered_values = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        Me.tbpPdf_panel.SuspendLayout()
        Me.tlpPane_buttons.SuspendLayout()
        Me.pnlRight.SuspendLayout()
        Me.tlpUser_panel.SuspendLayout()
        CType(Me.scSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplitContainer.Panel1.SuspendLayout()
        Me.scSplitContainer.Panel2.SuspendLayout()
        Me.scSplitContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcLines
        '
        Me.gcLines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcLines.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.gcLines.Location = New System.Drawing.Point(3, 3)
        Me.gcLines.MainView = Me.gvLines
        Me.gcLines.Name = "gcLines"
        Me.gcLines.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.gcLines.Size = New System.Drawing.Size(398, 416)
        Me.gcLines.TabIndex = 0
        Me.gcLines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLines})
        '
        'gvLines
        '
        Me.gvLines.Appearance.Row.Options.UseTextOptions = True
        Me.gvLines.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.gvLines.Appearance.SelectedRow.BackColor = System.Drawing.Color.White
        Me.gvLines.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvLines.GridControl = Me.gcLines
        Me.gvLines.Name = "gvLines"
        Me.gvLines.OptionsCustomization.AllowGroup = False
        Me.gvLines.OptionsLayout.StoreAllOptions = True
        Me.gvLines.OptionsLayout.StoreAppearance = True
        Me.gvLines.OptionsLayout.StoreFormatRules = True
        Me.gvLines.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvLines.OptionsView.RowAutoHeight = True
        Me.gvLines.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'pdfViewer
        '
        Me.pdfViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdfViewer.DetachStreamAfterLoadComplete = True
        Me.pdfViewer.Location = New System.Drawing.Point(6, 3)
        Me.pdfViewer.Name = "pdfViewer"
        Me.pdfViewer.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Hidden
        Me.pdfViewer.Size = New System.Drawing.Size(588, 645)
        Me.pdfViewer.TabIndex = 1
        '
        'pnlInput_panel
        '
        Me.pnlInput_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput_panel.Location = New System.Drawing.Point(63, 3)
        Me.pnlInput_panel.Name = "pnlInput_panel"
        Me.pnlInput_panel.Size = New System.Drawing.Size(332, 278)
        Me.pnlInput_panel.TabIndex = 10
        '
        'pnlLeft
        '
        Me.pnlLeft.BackColor = System.Drawing.SystemColors.Control
        Me.pnlLeft.Controls.Add(Me.tbpPdf_panel)
        Me.pnlLeft.Controls.Add(Me.pdfViewer)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(600, 712)
        Me.pnlLeft.TabIndex = 11
        '
        'tbpPdf_panel
        '
        Me.tbpPdf_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbpPdf_panel.ColumnCount = 8
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.Controls.Add(Me.btnZoom_in, 0, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnZoom_out, 2, 0)
        Me.tbpPdf_panel.Controls.Add(Me.lblCurrent_zoom, 1, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_left, 3, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_right, 4, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_up, 5, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_down, 6, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnSave_pdf_settings, 7, 0)
        Me.tbpPdf_panel.Location = New System.Drawing.Point(6, 654)
        Me.tbpPdf_panel.Name = "tbpPdf_panel"
        Me.tbpPdf_panel.RowCount = 1
        Me.tbpPdf_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbpPdf_panel.Size = New System.Drawing.Size(591, 55)
        Me.tbpPdf_panel.TabIndex = 10
        '
        'btnZoom_in
        '
        Me.btnZoom_in.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZoom_in.Image = CType(resources.GetObject("btnZoom_in.Image"), System.Drawing.Image)
        Me.btnZoom_in.Location = New System.Drawing.Point(3, 3)
        Me.btnZoom_in.Name = "btnZoom_in"
        Me.btnZoom_in.Size = New System.Drawing.Size(67, 49)
        Me.btnZoom_in.TabIndex = 5
        Me.btnZoom_in.UseVisualStyleBackColor = True
        '
        'btnZoom_out
        '
        Me.btnZoom_out.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZoom_out.Image = CType(resources.GetObject("btnZoom_out.Image"), System.Drawing.Image)
        Me.btnZoom_out.Location = New System.Drawing.Point(149, 3)
        Me.btnZoom_out.Name = "btnZoom_out"
        Me.btnZoom_out.Size = New System.Drawing.Size(67, 49)
        Me.btnZoom_out.TabIndex = 6
        Me.btnZoom_out.UseVisualStyleBackColor = True
        '
        'lblCurrent_zoom
        '
        Me.lblCurrent_zoom.AutoSize = True
        Me.lblCurrent_zoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCurrent_zoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent_zoom.Location = New System.Drawing.Point(76, 0)
        Me.lblCurrent_zoom.Name = "lblCurrent_zoom"
        Me.lblCurrent_zoom.Size = New System.Drawing.Size(67, 55)
        Me.lblCurrent_zoom.TabIndex = 7
        Me.lblCurrent_zoom.Text = "1,5"
        Me.lblCurrent_zoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPane_left
        '
        Me.btnPane_left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_left.Image = CType(resources.GetObject("btnPane_left.Image"), System.Drawing.Image)
        Me.btnPane_left.Location = New System.Drawing.Point(222, 3)
        Me.btnPane_left.Name = "btnPane_left"
        Me.btnPane_left.Size = New System.Drawing.Size(67, 49)
        Me.btnPane_left.TabIndex = 8
        Me.btnPane_left.UseVisualStyleBackColor = True
        '
        'btnPane_right
        '
        Me.btnPane_right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_right.Image = CType(resources.GetObject("btnPane_right.Image"), System.Drawing.Image)
        Me.btnPane_right.Location = New System.Drawing.Point(295, 3)
        Me.btnPane_right.Name = "btnPane_right"
        Me.btnPane_right.Size = New System.Drawing.Size(67, 49)
        Me.btnPane_right.TabIndex = 9
        Me.btnPane_right.UseVisualStyleBackColor = True
        '
        'btnPane_up
        '
        Me.btnPane_up.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_up.Image = CType(resources.GetObject("btnPane_up.Image"), System.Drawing.Image)
        Me.btnPane_up.Location = New System.Drawing.Point(368, 3)
        Me.btnPane_up.Name = "btnPane_up"
        Me.btnPane_up.Size = New System.Drawing.Size(67, 49)
        Me.btnPane_up.TabIndex = 10
        Me.btnPane_up.UseVisualStyleBackColor = True
        '
        'btnPane_down
        '
        Me.btnPane_down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_down.Image = CType(resources.GetObject("btnPane_down.Image"), System.Drawing.Image)
        Me.btnPane_down.Location = New System.Drawing.Point(441, 3)
        Me.btnPane_down.Name = "btnPane_down"
        Me.btnPane_down.Size = New System.Drawing.Size(67, 49)
        Me.btnPane_down.TabIndex = 11
        Me.btnPane_down.UseVisualStyleBackColor = True
        '
        'btnSave_pdf_settings
        '
        Me.btnSave_pdf_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_pdf_settings.Image = My.Resources.Resources.floppy_disk_blue
        Me.btnSave_pdf_settings.Location = New System.Drawing.Point(514, 3)
        Me.btnSave_pdf_settings.Name = "btnSave_pdf_settings"
        Me.btnSave_pdf_settings.Size = New System.Drawing.Size(74, 49)
        Me.btnSave_pdf_settings.TabIndex = 12
        Me.btnSave_pdf_settings.UseVisualStyleBackColor = True
        '
        'tlpPane_buttons
        '
        Me.tlpPane_buttons.ColumnCount = 1
        Me.tlpPane_buttons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPane_buttons.Controls.Add(Me.btnShow_hide_pdf, 0, 1)
        Me.tlpPane_buttons.Controls.Add(Me.btnPane_splitter_left, 0, 0)
        Me.tlpPane_buttons.Controls.Add(Me.btnPane_splitter_right, 0, 2)
        Me.tlpPane_buttons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPane_buttons.Location = New System.Drawing.Point(3, 3)
        Me.tlpPane_buttons.Name = "tlpPane_buttons"
        Me.tlpPane_buttons.RowCount = 3
        Me.tlpPane_buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpPane_buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpPane_buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpPane_buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpPane_buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpPane_buttons.Size = New System.Drawing.Size(54, 278)
        Me.tlpPane_buttons.TabIndex = 12
        '
        'btnShow_hide_pdf
        '
        Me.btnShow_hide_pdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow_hide_pdf.Location = New System.Drawing.Point(3, 72)
        Me.btnShow_hide_pdf.Name = "btnShow_hide_pdf"
        Me.btnShow_hide_pdf.Size = New System.Drawing.Size(48, 133)
        Me.btnShow_hide_pdf.TabIndex = 0
        Me.btnShow_hide_pdf.Text = "<<"
        Me.btnShow_hide_pdf.UseVisualStyleBackColor = True
        '
        'btnPane_splitter_left
        '
        Me.btnPane_splitter_left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_splitter_left.Location = New System.Drawing.Point(3, 3)
        Me.btnPane_splitter_left.Name = "btnPane_splitter_left"
        Me.btnPane_splitter_left.Size = New System.Drawing.Size(48, 63)
        Me.btnPane_splitter_left.TabIndex = 1
        Me.btnPane_splitter_left.Text = "<-"
        Me.btnPane_splitter_left.UseVisualStyleBackColor = True
        '
        'btnPane_splitter_right
        '
        Me.btnPane_splitter_right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_splitter_right.Location = New System.Drawing.Point(3, 211)
        Me.btnPane_splitter_right.Name = "btnPane_splitter_right"
        Me.btnPane_splitter_right.Size = New System.Drawing.Size(48, 64)
        Me.btnPane_splitter_right.TabIndex = 2
        Me.btnPane_splitter_right.Text = "->"
        Me.btnPane_splitter_right.UseVisualStyleBackColor = True
        '
        'pnlRight
        '
        Me.pnlRight.BackColor = System.Drawing.SystemColors.Control
        Me.pnlRight.Controls.Add(Me.tlpUser_panel)
        Me.pnlRight.Controls.Add(Me.gcLines)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRight.Location = New System.Drawing.Point(0, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(404, 712)
        Me.pnlRight.TabIndex = 12
        '
        'tlpUser_panel
        '
        Me.tlpUser_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpUser_panel.ColumnCount = 2
        Me.tlpUser_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpUser_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUser_panel.Controls.Add(Me.pnlInput_panel, 1, 0)
        Me.tlpUser_panel.Controls.Add(Me.tlpPane_buttons, 0, 0)
        Me.tlpUser_panel.Location = New System.Drawing.Point(3, 425)
        Me.tlpUser_panel.Name = "tlpUser_panel"
        Me.tlpUser_panel.RowCount = 1
        Me.tlpUser_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUser_panel.Size = New System.Drawing.Size(398, 284)
        Me.tlpUser_panel.TabIndex = 11
        '
        'scSplitContainer
        '
        Me.scSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scSplitContainer.IsSplitterFixed = True
        Me.scSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.scSplitContainer.Name = "scSplitContainer"
        '
        'scSplitContainer.Panel1
        '
        Me.scSplitContainer.Panel1.Controls.Add(Me.pnlLeft)
        '
        'scSplitContainer.Panel2
        '
        Me.scSplitContainer.Panel2.Controls.Add(Me.pnlRight)
        Me.scSplitContainer.Size = New System.Drawing.Size(1008, 712)
        Me.scSplitContainer.SplitterDistance = 600
        Me.scSplitContainer.TabIndex = 13
        '
        'bgwLoad_files
        '
        Me.bgwLoad_files.WorkerReportsProgress = True
        Me.bgwLoad_files.WorkerSupportsCancellation = True
        '
        'bgwSave_rows
        '
        Me.bgwSave_rows.WorkerReportsProgress = True
        '
        'frmInternal_activities_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 712)
        Me.Controls.Add(Me.scSplitContainer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activities_new"
        Me.Text = "Internal Activities"
        CType(Me.gcLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        Me.tbpPdf_panel.ResumeLayout(False)
        Me.tbpPdf_panel.PerformLayout()
        Me.tlpPane_buttons.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.tlpUser_panel.ResumeLayout(False)
        Me.scSplitContainer.Panel1.ResumeLayout(False)
        Me.scSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.scSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplitContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcLines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pdfViewer As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents pnlInput_panel As Panel
    Friend WithEvents pnlLeft As Panel
    Friend WithEvents pnlRight As Panel
    Friend WithEvents tbpPdf_panel As TableLayoutPanel
    Friend WithEvents btnZoom_in As Button
    Friend WithEvents btnZoom_out As Button
    Friend WithEvents lblCurrent_zoom As Label
    Friend WithEvents btnPane_left As Button
End Class
