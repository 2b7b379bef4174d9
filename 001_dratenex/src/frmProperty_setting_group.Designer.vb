<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProperty_setting_group
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.ucProperty_settings_group1 = New dratenex.ucProperty_settings_group()
        Me.SuspendLayout()
        '
        'ucProperty_settings_group1
        '
        Me.ucProperty_settings_group1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucProperty_settings_group1.Location = New System.Drawing.Point(0, 0)
        Me.ucProperty_settings_group1.Name = "ucProperty_settings_group1"
        Me.ucProperty_settings_group1.Size = New System.Drawing.Size(1008, 661)
        Me.ucProperty_settings_group1.TabIndex = 0
        '
        'frmProperty_setting_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.ucProperty_settings_group1)
        Me.Name = "frmProperty_setting_group"
        Me.Text = "Grupp"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ucProperty_settings_group1 As dratenex.ucProperty_settings_group
End Class
