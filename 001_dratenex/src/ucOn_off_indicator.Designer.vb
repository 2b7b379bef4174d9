<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOn_off_indicator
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
        Me.pbxOn_off = New System.Windows.Forms.PictureBox()
        CType(Me.pbxOn_off, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxOn_off
        '
        Me.pbxOn_off.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbxOn_off.ErrorImage = Nothing
        Me.pbxOn_off.Location = New System.Drawing.Point(0, 0)
        Me.pbxOn_off.Name = "pbxOn_off"
        Me.pbxOn_off.Size = New System.Drawing.Size(233, 170)
        Me.pbxOn_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxOn_off.TabIndex = 0
        Me.pbxOn_off.TabStop = False
        '
        'ucOn_off_indicator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pbxOn_off)
        Me.Name = "ucOn_off_indicator"
        Me.Size = New System.Drawing.Size(233, 170)
        CType(Me.pbxOn_off, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbxOn_off As System.Windows.Forms.PictureBox

End Class
