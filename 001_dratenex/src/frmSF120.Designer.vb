<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF120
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
        Me.tlpSF120 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.dgvSF120_wo = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tlpSF120.SuspendLayout()
        CType(Me.dgvSF120_wo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpSF120
        '
        Me.tlpSF120.ColumnCount = 1
        Me.tlpSF120.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF120.Controls.Add(Me.lblHeader, 0, 0)
        Me.tlpSF120.Controls.Add(Me.dgvSF120_wo, 0, 1)
        Me.tlpSF120.Controls.Add(Me.btnClose, 0, 2)
        Me.tlpSF120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSF120.Name = "tlpSF120"
        Me.tlpSF120.RowCount = 3
        Me.tlpSF120.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpSF120.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF120.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpSF120.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvSF120_wo
        '
        Me.dgvSF120_wo.AllowUserToAddRows = False
        Me.dgvSF120_wo.AllowUserToDeleteRows = False
        Me.dgvSF120_wo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSF120_wo.Name = "dgvSF120_wo"
        Me.dgvSF120_wo.ReadOnly = True
        Me.dgvSF120_wo.RowHeadersVisible = False
        Me.dgvSF120_wo.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(200, 60)
        Me.btnClose.TabIndex = 1
        '
        'frmSF120
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpSF120)
        Me.Name = "frmSF120"
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tlpSF120.ResumeLayout(False)
        CType(Me.dgvSF120_wo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpSF120 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents dgvSF120_wo As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
