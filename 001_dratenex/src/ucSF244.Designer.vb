<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF244
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.tlpSF244 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.dgvTrace_records = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tlpSF244.SuspendLayout()
        CType(Me.dgvTrace_records, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpSF244
        '
        Me.tlpSF244.ColumnCount = 1
        Me.tlpSF244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF244.Controls.Add(Me.lblHeader, 0, 0)
        Me.tlpSF244.Controls.Add(Me.dgvTrace_records, 0, 1)
        Me.tlpSF244.Controls.Add(Me.btnClose, 0, 2)
        Me.tlpSF244.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSF244.Name = "tlpSF244"
        Me.tlpSF244.RowCount = 3
        Me.tlpSF244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpSF244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpSF244.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvTrace_records
        '
        Me.dgvTrace_records.AllowUserToAddRows = False
        Me.dgvTrace_records.AllowUserToDeleteRows = False
        Me.dgvTrace_records.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTrace_records.Name = "dgvTrace_records"
        Me.dgvTrace_records.ReadOnly = True
        Me.dgvTrace_records.RowHeadersVisible = False
        Me.dgvTrace_records.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(200, 60)
        Me.btnClose.TabIndex = 1
        '
        'ucSF244
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpSF244)
        Me.Name = "ucSF244"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.tlpSF244.ResumeLayout(False)
        CType(Me.dgvTrace_records, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpSF244 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents dgvTrace_records As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
