<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmERP_reporting_bad
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmERP_reporting_bad))
        Me.xtTabControl = New DevExpress.XtraTab.XtraTabControl()
        CType(Me.xtTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xtTabControl
        '
        Me.xtTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtTabControl.Location = New System.Drawing.Point(0, 0)
        Me.xtTabControl.Name = "xtTabControl"
        Me.xtTabControl.Size = New System.Drawing.Size(1008, 729)
        Me.xtTabControl.TabIndex = 0
        '
        'frmERP_reporting_bad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.xtTabControl)
        Me.IconOptions.Icon = CType(resources.GetObject("frmERP_reporting_bad.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmERP_reporting_bad"
        Me.Text = "ERP-Reporting"
        CType(Me.xtTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents xtTabControl As DevExpress.XtraTab.XtraTabControl
End Class
