<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucDashboard_sql_text
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblValue = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'lblValue
        '
        Me.lblValue.Appearance.Font = New System.Drawing.Font("Tahoma", 40.0!)
        Me.lblValue.Appearance.Options.UseFont = True
        Me.lblValue.Appearance.Options.UseTextOptions = True
        Me.lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue.Location = New System.Drawing.Point(0, 0)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(378, 158)
        Me.lblValue.TabIndex = 0
        Me.lblValue.Text = "Value"
        '
        'ucDashboard_sql_text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblValue)
        Me.Name = "ucDashboard_sql_text"
        Me.Size = New System.Drawing.Size(378, 158)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblValue As DevExpress.XtraEditors.LabelControl
End Class
