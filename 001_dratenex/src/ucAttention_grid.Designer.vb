<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAttention_grid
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlpUcAttention_grid = New System.Windows.Forms.TableLayoutPanel()
        Me.lblUcAttention_grid_header = New DevExpress.XtraEditors.LabelControl()
        Me.tlpUcAttention_grid.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpUcAttention_grid
        '
        Me.tlpUcAttention_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpUcAttention_grid.ColumnCount = 1
        Me.tlpUcAttention_grid.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUcAttention_grid.Controls.Add(Me.lblUcAttention_grid_header, 0, 0)
        Me.tlpUcAttention_grid.Location = New System.Drawing.Point(3, 3)
        Me.tlpUcAttention_grid.Name = "tlpUcAttention_grid"
        Me.tlpUcAttention_grid.RowCount = 2
        Me.tlpUcAttention_grid.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpUcAttention_grid.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.tlpUcAttention_grid.Size = New System.Drawing.Size(380, 354)
        Me.tlpUcAttention_grid.TabIndex = 0
        '
        'lblUcAttention_grid_header
        '
        Me.lblUcAttention_grid_header.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblUcAttention_grid_header.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUcAttention_grid_header.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUcAttention_grid_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUcAttention_grid_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUcAttention_grid_header.Location = New System.Drawing.Point(3, 3)
        Me.lblUcAttention_grid_header.Name = "lblUcAttention_grid_header"
        Me.lblUcAttention_grid_header.Size = New System.Drawing.Size(374, 64)
        Me.lblUcAttention_grid_header.TabIndex = 0
        Me.lblUcAttention_grid_header.Text = "lblUcAttention_grid_header"
        '
        'ucAttention_grid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.tlpUcAttention_grid)
        Me.Name = "ucAttention_grid"
        Me.Size = New System.Drawing.Size(383, 360)
        Me.tlpUcAttention_grid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpUcAttention_grid As TableLayoutPanel
    Friend WithEvents lblUcAttention_grid_header As DevExpress.XtraEditors.LabelControl
End Class
