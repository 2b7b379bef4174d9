<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPallet_flag_history
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPallet_flag_history))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.tabPallet_flag_history = New System.Windows.Forms.TabControl()
        Me.tabpPallet_flag_history = New System.Windows.Forms.TabPage()
        Me.gpbPallet_flag_history = New System.Windows.Forms.GroupBox()
        Me.gpbGrid = New System.Windows.Forms.GroupBox()
        Me.tlpBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAlternative_printer = New System.Windows.Forms.Button()
        Me.btnrPallet_flag_reprint_30 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_history_cancel = New System.Windows.Forms.Button()
        Me.btnrPallet_flag_reprint_365 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_print = New System.Windows.Forms.Button()
        Me.btnCancel_pallet_flag = New System.Windows.Forms.Button()
        Me.btnShow_all_own = New System.Windows.Forms.Button()
        Me.btnSF367 = New System.Windows.Forms.Button()
        Me.gpbPallet_flag_history_head = New System.Windows.Forms.GroupBox()
        Me.picPallet_flag_history = New System.Windows.Forms.PictureBox()
        Me.lblPallet_flag_history_head = New System.Windows.Forms.Label()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPallet_flag_history.SuspendLayout()
        Me.tabpPallet_flag_history.SuspendLayout()
        Me.gpbPallet_flag_history.SuspendLayout()
        Me.tlpBottom.SuspendLayout()
        Me.gpbPallet_flag_history_head.SuspendLayout()
        CType(Me.picPallet_flag_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1284, 35)
        Me.picTop.TabIndex = 76
        Me.picTop.TabStop = False
        '
        'tabPallet_flag_history
        '
        Me.tabPallet_flag_history.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabPallet_flag_history.Controls.Add(Me.tabpPallet_flag_history)
        Me.tabPallet_flag_history.Location = New System.Drawing.Point(0, 13)
        Me.tabPallet_flag_history.Multiline = True
        Me.tabPallet_flag_history.Name = "tabPallet_flag_history"
        Me.tabPallet_flag_history.SelectedIndex = 0
        Me.tabPallet_flag_history.Size = New System.Drawing.Size(1278, 687)
        Me.tabPallet_flag_history.TabIndex = 77
        Me.tabPallet_flag_history.TabStop = False
        '
        'tabpPallet_flag_history
        '
        Me.tabpPallet_flag_history.Controls.Add(Me.gpbPallet_flag_history)
        Me.tabpPallet_flag_history.Controls.Add(Me.gpbPallet_flag_history_head)
        Me.tabpPallet_flag_history.Location = New System.Drawing.Point(4, 22)
        Me.tabpPallet_flag_history.Name = "tabpPallet_flag_history"
        Me.tabpPallet_flag_history.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPallet_flag_history.Size = New System.Drawing.Size(1270, 661)
        Me.tabpPallet_flag_history.TabIndex = 0
        Me.tabpPallet_flag_history.Text = "History"
        Me.tabpPallet_flag_history.UseVisualStyleBackColor = True
        '
        'gpbPallet_flag_history
        '
        Me.gpbPallet_flag_history.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPallet_flag_history.BackColor = System.Drawing.Color.Transparent
        Me.gpbPallet_flag_history.Controls.Add(Me.gpbGrid)
        Me.gpbPallet_flag_history.Controls.Add(Me.tlpBottom)
        Me.gpbPallet_flag_history.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbPallet_flag_history.Location = New System.Drawing.Point(3, 39)
        Me.gpbPallet_flag_history.Name = "gpbPallet_flag_history"
        Me.gpbPallet_flag_history.Size = New System.Drawing.Size(1258, 619)
        Me.gpbPallet_flag_history.TabIndex = 70
        Me.gpbPallet_flag_history.TabStop = False
        '
        'gpbGrid
        '
        Me.gpbGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbGrid.Location = New System.Drawing.Point(6, 7)
        Me.gpbGrid.Name = "gpbGrid"
        Me.gpbGrid.Size = New System.Drawing.Size(1243, 528)
        Me.gpbGrid.TabIndex = 114
        Me.gpbGrid.TabStop = False
        '
        'tlpBottom
        '
        Me.tlpBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpBottom.AutoSize = True
        Me.tlpBottom.ColumnCount = 15
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.70588!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.70588!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.70588!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.70588!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.70588!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.tlpBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.70588!))
        Me.tlpBottom.Controls.Add(Me.btnAlternative_printer, 10, 0)
        Me.tlpBottom.Controls.Add(Me.btnrPallet_flag_reprint_30, 2, 0)
        Me.tlpBottom.Controls.Add(Me.btnPallet_flag_history_cancel, 0, 0)
        Me.tlpBottom.Controls.Add(Me.btnrPallet_flag_reprint_365, 4, 0)
        Me.tlpBottom.Controls.Add(Me.btnPallet_flag_print, 12, 0)
        Me.tlpBottom.Controls.Add(Me.btnCancel_pallet_flag, 6, 0)
        Me.tlpBottom.Controls.Add(Me.btnShow_all_own, 8, 0)
        Me.tlpBottom.Controls.Add(Me.btnSF367, 14, 0)
        Me.tlpBottom.Location = New System.Drawing.Point(3, 537)
        Me.tlpBottom.Name = "tlpBottom"
        Me.tlpBottom.RowCount = 1
        Me.tlpBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBottom.Size = New System.Drawing.Size(1246, 76)
        Me.tlpBottom.TabIndex = 113
        '
        'btnAlternative_printer
        '
        Me.btnAlternative_printer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAlternative_printer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAlternative_printer.Location = New System.Drawing.Point(706, 3)
        Me.btnAlternative_printer.Name = "btnAlternative_printer"
        Me.btnAlternative_printer.Size = New System.Drawing.Size(170, 70)
        Me.btnAlternative_printer.TabIndex = 114
        Me.btnAlternative_printer.Text = "Alternativ skrivare"
        Me.btnAlternative_printer.UseVisualStyleBackColor = True
        '
        'btnrPallet_flag_reprint_30
        '
        Me.btnrPallet_flag_reprint_30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnrPallet_flag_reprint_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrPallet_flag_reprint_30.Location = New System.Drawing.Point(80, 3)
        Me.btnrPallet_flag_reprint_30.Name = "btnrPallet_flag_reprint_30"
        Me.btnrPallet_flag_reprint_30.Size = New System.Drawing.Size(64, 70)
        Me.btnrPallet_flag_reprint_30.TabIndex = 110
        Me.btnrPallet_flag_reprint_30.Text = "30 dagar"
        Me.btnrPallet_flag_reprint_30.UseVisualStyleBackColor = True
        '
        'btnPallet_flag_history_cancel
        '
        Me.btnPallet_flag_history_cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPallet_flag_history_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPallet_flag_history_cancel.Location = New System.Drawing.Point(3, 3)
        Me.btnPallet_flag_history_cancel.Name = "btnPallet_flag_history_cancel"
        Me.btnPallet_flag_history_cancel.Size = New System.Drawing.Size(64, 70)
        Me.btnPallet_flag_history_cancel.TabIndex = 108
        Me.btnPallet_flag_history_cancel.Text = "Avbryt"
        Me.btnPallet_flag_history_cancel.UseVisualStyleBackColor = True
        '
        'btnrPallet_flag_reprint_365
        '
        Me.btnrPallet_flag_reprint_365.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnrPallet_flag_reprint_365.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrPallet_flag_reprint_365.Location = New System.Drawing.Point(157, 3)
        Me.btnrPallet_flag_reprint_365.Name = "btnrPallet_flag_reprint_365"
        Me.btnrPallet_flag_reprint_365.Size = New System.Drawing.Size(170, 70)
        Me.btnrPallet_flag_reprint_365.TabIndex = 111
        Me.btnrPallet_flag_reprint_365.Text = "365 dagar"
        Me.btnrPallet_flag_reprint_365.UseVisualStyleBackColor = True
        '
        'btnPallet_flag_print
        '
        Me.btnPallet_flag_print.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPallet_flag_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPallet_flag_print.Location = New System.Drawing.Point(889, 3)
        Me.btnPallet_flag_print.Name = "btnPallet_flag_print"
        Me.btnPallet_flag_print.Size = New System.Drawing.Size(170, 70)
        Me.btnPallet_flag_print.TabIndex = 109
        Me.btnPallet_flag_print.Text = "Skriv ut"
        Me.btnPallet_flag_print.UseVisualStyleBackColor = True
        '
        'btnCancel_pallet_flag
        '
        Me.btnCancel_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel_pallet_flag.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_pallet_flag.Location = New System.Drawing.Point(340, 3)
        Me.btnCancel_pallet_flag.Name = "btnCancel_pallet_flag"
        Me.btnCancel_pallet_flag.Size = New System.Drawing.Size(170, 70)
        Me.btnCancel_pallet_flag.TabIndex = 112
        Me.btnCancel_pallet_flag.Text = "Makulera pallflagga"
        Me.btnCancel_pallet_flag.UseVisualStyleBackColor = True
        '
        'btnShow_all_own
        '
        Me.btnShow_all_own.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow_all_own.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow_all_own.Location = New System.Drawing.Point(523, 3)
        Me.btnShow_all_own.Name = "btnShow_all_own"
        Me.btnShow_all_own.Size = New System.Drawing.Size(170, 70)
        Me.btnShow_all_own.TabIndex = 113
        Me.btnShow_all_own.Text = "Visa alla"
        Me.btnShow_all_own.UseVisualStyleBackColor = True
        '
        'btnSF367
        '
        Me.btnSF367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSF367.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF367.Location = New System.Drawing.Point(1072, 3)
        Me.btnSF367.Name = "btnSF367"
        Me.btnSF367.Size = New System.Drawing.Size(171, 70)
        Me.btnSF367.TabIndex = 115
        Me.btnSF367.Text = "SF367 Utskrift"
        Me.btnSF367.UseVisualStyleBackColor = True
        '
        'gpbPallet_flag_history_head
        '
        Me.gpbPallet_flag_history_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPallet_flag_history_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPallet_flag_history_head.Controls.Add(Me.picPallet_flag_history)
        Me.gpbPallet_flag_history_head.Controls.Add(Me.lblPallet_flag_history_head)
        Me.gpbPallet_flag_history_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbPallet_flag_history_head.Name = "gpbPallet_flag_history_head"
        Me.gpbPallet_flag_history_head.Size = New System.Drawing.Size(1258, 40)
        Me.gpbPallet_flag_history_head.TabIndex = 69
        Me.gpbPallet_flag_history_head.TabStop = False
        '
        'picPallet_flag_history
        '
        Me.picPallet_flag_history.Image = CType(resources.GetObject("picPallet_flag_history.Image"), System.Drawing.Image)
        Me.picPallet_flag_history.Location = New System.Drawing.Point(8, 12)
        Me.picPallet_flag_history.Name = "picPallet_flag_history"
        Me.picPallet_flag_history.Size = New System.Drawing.Size(30, 28)
        Me.picPallet_flag_history.TabIndex = 1
        Me.picPallet_flag_history.TabStop = False
        '
        'lblPallet_flag_history_head
        '
        Me.lblPallet_flag_history_head.AutoSize = True
        Me.lblPallet_flag_history_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPallet_flag_history_head.Location = New System.Drawing.Point(34, 12)
        Me.lblPallet_flag_history_head.Name = "lblPallet_flag_history_head"
        Me.lblPallet_flag_history_head.Size = New System.Drawing.Size(273, 24)
        Me.lblPallet_flag_history_head.TabIndex = 0
        Me.lblPallet_flag_history_head.Text = "Historik, senaste 10 dagarna"
        '
        'frmPallet_flag_history
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1278, 701)
        Me.Controls.Add(Me.tabPallet_flag_history)
        Me.Controls.Add(Me.picTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1133, 738)
        Me.Name = "frmPallet_flag_history"
        Me.Text = "Pall utskrift"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPallet_flag_history.ResumeLayout(False)
        Me.tabpPallet_flag_history.ResumeLayout(False)
        Me.gpbPallet_flag_history.ResumeLayout(False)
        Me.gpbPallet_flag_history.PerformLayout()
        Me.tlpBottom.ResumeLayout(False)
        Me.gpbPallet_flag_history_head.ResumeLayout(False)
        Me.gpbPallet_flag_history_head.PerformLayout()
        CType(Me.picPallet_flag_history, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picTop As PictureBox
    Friend WithEvents tabPallet_flag_history As TabControl
    Friend WithEvents tabpPallet_flag_history As TabPage
    Friend WithEvents gpbPallet_flag_history As GroupBox
    Friend WithEvents btnPallet_flag_history_cancel As Button
    Friend WithEvents gpbPallet_flag_history_head As GroupBox
    Friend WithEvents picPallet_flag_history As PictureBox
    Friend WithEvents lblPallet_flag_history_head As Label
    Friend WithEvents btnPallet_flag_print As Button
    Friend WithEvents btnrPallet_flag_reprint_365 As Button
    Friend WithEvents btnrPallet_flag_reprint_30 As Button
    Friend WithEvents btnCancel_pallet_flag As Button
    Friend WithEvents tlpBottom As TableLayoutPanel
    Friend WithEvents btnShow_all_own As Button
    Friend WithEvents btnAlternative_printer As Button
    Friend WithEvents gpbGrid As GroupBox
    Friend WithEvents btnSF367 As Button
End Class
