<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExcel_viewer
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.scControl = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.SuspendLayout()
        '
        'scControl
        '
        Me.scControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scControl.Location = New System.Drawing.Point(0, 0)
        Me.scControl.Name = "scControl"
        Me.scControl.Size = New System.Drawing.Size(1008, 729)
        Me.scControl.TabIndex = 0
        '
        'frmExcel_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.scControl)
        Me.Name = "frmExcel_viewer"
        Me.Text = "frmExcel_viewer"
        Me.ResumeLayout(False)

    End Sub

End Class
