<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInternal_activities_sf0_perform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.scSpread_sheet = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_test = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'scSpread_sheet
        '
        Me.scSpread_sheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scSpread_sheet.Location = New System.Drawing.Point(0, 0)
        Me.scSpread_sheet.Name = "scSpread_sheet"
        Me.scSpread_sheet.Size = New System.Drawing.Size(1184, 711)
        Me.scSpread_sheet.TabIndex = 0
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnAdd_test)
        Me.pnlButtons.Controls.Add(Me.btnOk)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 711)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(1184, 50)
        Me.pnlButtons.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(12, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(120, 34)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Avbryt"
        '
        'btnAdd_test
        '
        Me.btnAdd_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd_test.Location = New System.Drawing.Point(926, 8)
        Me.btnAdd_test.Name = "btnAdd_test"
        Me.btnAdd_test.Size = New System.Drawing.Size(120, 34)
        Me.btnAdd_test.TabIndex = 1
        Me.btnAdd_test.Text = "Nytt test"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(1052, 8)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(120, 34)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        '
        'bgwLoad_data
        '
        '
        'frmInternal_activities_sf0_perform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.scSpread_sheet)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "frmInternal_activities_sf0_perform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
