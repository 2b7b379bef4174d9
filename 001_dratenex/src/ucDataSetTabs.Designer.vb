<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDataSetTabs
    Inherits DevExpress.XtraEditors.XtraUserControl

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
        Me.tabTables = New System.Windows.Forms.TabControl()
        Me.SuspendLayout()
        '
        'tabTables
        '
        Me.tabTables.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabTables.Location = New System.Drawing.Point(0, 0)
        Me.tabTables.Name = "tabTables"
        Me.tabTables.SelectedIndex = 0
        Me.tabTables.Size = New System.Drawing.Size(800, 500)
        Me.tabTables.TabIndex = 0
        '
        'ucDataSetTabs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabTables)
        Me.Name = "ucDataSetTabs"
        Me.Size = New System.Drawing.Size(800, 500)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabTables As System.Windows.Forms.TabControl
End Class
