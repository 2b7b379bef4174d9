<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarcode_Verification
    Inherits DevExpress.XtraEditors.XtraForm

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlpBarcode = New System.Windows.Forms.TableLayoutPanel()
        Me.lblArticle = New System.Windows.Forms.Label()
        Me.lblArticle_description = New System.Windows.Forms.Label()
        Me.txtScanned_code = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tlpBarcode.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpBarcode
        '
        Me.tlpBarcode.ColumnCount = 1
        Me.tlpBarcode.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBarcode.Controls.Add(Me.lblArticle, 0, 0)
        Me.tlpBarcode.Controls.Add(Me.lblArticle_description, 0, 1)
        Me.tlpBarcode.Controls.Add(Me.txtScanned_code, 0, 2)
        Me.tlpBarcode.Controls.Add(Me.btnCancel, 0, 3)
        Me.tlpBarcode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpBarcode.Name = "tlpBarcode"
        Me.tlpBarcode.RowCount = 4
        Me.tlpBarcode.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpBarcode.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpBarcode.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpBarcode.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpBarcode.TabIndex = 0
        '
        'lblArticle
        '
        Me.lblArticle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblArticle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblArticle.Name = "lblArticle"
        Me.lblArticle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArticle_description
        '
        Me.lblArticle_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblArticle_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.lblArticle_description.Name = "lblArticle_description"
        Me.lblArticle_description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtScanned_code
        '
        Me.txtScanned_code.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtScanned_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.txtScanned_code.Name = "txtScanned_code"
        Me.txtScanned_code.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(200, 60)
        Me.btnCancel.TabIndex = 1
        '
        'frmBarcode_Verification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.tlpBarcode)
        Me.Name = "frmBarcode_Verification"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tlpBarcode.ResumeLayout(False)
        Me.tlpBarcode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpBarcode As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblArticle As System.Windows.Forms.Label
    Friend WithEvents lblArticle_description As System.Windows.Forms.Label
    Friend WithEvents txtScanned_code As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
