<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport_creator
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnRibbon_designer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStandard_designer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate_report = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'btnRibbon_designer
        '
        Me.btnRibbon_designer.Location = New System.Drawing.Point(174, 12)
        Me.btnRibbon_designer.Name = "btnRibbon_designer"
        Me.btnRibbon_designer.Size = New System.Drawing.Size(75, 23)
        Me.btnRibbon_designer.TabIndex = 0
        Me.btnRibbon_designer.Text = "Ribbon"
        '
        'btnStandard_designer
        '
        Me.btnStandard_designer.Location = New System.Drawing.Point(93, 12)
        Me.btnStandard_designer.Name = "btnStandard_designer"
        Me.btnStandard_designer.Size = New System.Drawing.Size(75, 23)
        Me.btnStandard_designer.TabIndex = 1
        Me.btnStandard_designer.Text = "Standard"
        '
        'btnCreate_report
        '
        Me.btnCreate_report.Location = New System.Drawing.Point(12, 12)
        Me.btnCreate_report.Name = "btnCreate_report"
        Me.btnCreate_report.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate_report.TabIndex = 2
        Me.btnCreate_report.Text = "Skapa rapport"
        '
        'frmReport_creator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 50)
        Me.Controls.Add(Me.btnCreate_report)
        Me.Controls.Add(Me.btnStandard_designer)
        Me.Controls.Add(Me.btnRibbon_designer)
        Me.Name = "frmReport_creator"
        Me.Text = "frmReport_creator"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnRibbon_designer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStandard_designer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate_report As DevExpress.XtraEditors.SimpleButton
End Class
