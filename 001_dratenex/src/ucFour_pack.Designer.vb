<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFour_pack
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tlpFour_pack = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlFourpack = New System.Windows.Forms.Panel()
        Me.pnlFourpack.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpFour_pack
        '
        Me.tlpFour_pack.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpFour_pack.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpFour_pack.ColumnCount = 2
        Me.tlpFour_pack.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpFour_pack.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpFour_pack.Location = New System.Drawing.Point(0, 0)
        Me.tlpFour_pack.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpFour_pack.Name = "tlpFour_pack"
        Me.tlpFour_pack.RowCount = 2
        Me.tlpFour_pack.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpFour_pack.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpFour_pack.Size = New System.Drawing.Size(342, 275)
        Me.tlpFour_pack.TabIndex = 10
        '
        'pnlFourpack
        '
        Me.pnlFourpack.BackColor = System.Drawing.Color.Transparent
        Me.pnlFourpack.Controls.Add(Me.tlpFour_pack)
        Me.pnlFourpack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFourpack.Location = New System.Drawing.Point(0, 0)
        Me.pnlFourpack.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlFourpack.Name = "pnlFourpack"
        Me.pnlFourpack.Size = New System.Drawing.Size(342, 275)
        Me.pnlFourpack.TabIndex = 79
        '
        'ucFour_pack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlFourpack)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucFour_pack"
        Me.Size = New System.Drawing.Size(342, 275)
        Me.pnlFourpack.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpFour_pack As TableLayoutPanel
    Friend WithEvents pnlFourpack As Panel
End Class
