<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReport_selection_viewer
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl-form overrider dispose för att rensa upp komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Krävs av Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Form Designer
    'Den kan modifieras med hjälp av Windows Form Designer.  
    'Modifiera inte den med redigeraren för programkoden.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnShow_report = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSettings = New DevExpress.XtraEditors.SimpleButton()
        Me.xscReport_selection = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.SuspendLayout()
        '
        'btnShow_report
        '
        Me.btnShow_report.Location = New System.Drawing.Point(395, 16)
        Me.btnShow_report.Name = "btnShow_report"
        Me.btnShow_report.Size = New System.Drawing.Size(75, 23)
        Me.btnShow_report.TabIndex = 0
        Me.btnShow_report.Text = "Visa rapport"
        '
        'btnSettings
        '
        Me.btnSettings.Location = New System.Drawing.Point(395, 45)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(75, 23)
        Me.btnSettings.TabIndex = 1
        Me.btnSettings.Text = "Inställningar"
        '
        'xscReport_selection
        '
        Me.xscReport_selection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xscReport_selection.Location = New System.Drawing.Point(3, 3)
        Me.xscReport_selection.Name = "xscReport_selection"
        Me.xscReport_selection.Size = New System.Drawing.Size(386, 560)
        Me.xscReport_selection.TabIndex = 2
        '
        'ucReport_selection_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.xscReport_selection)
        Me.Controls.Add(Me.btnSettings)
        Me.Controls.Add(Me.btnShow_report)
        Me.Name = "ucReport_selection_viewer"
        Me.Size = New System.Drawing.Size(485, 566)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnShow_report As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSettings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xscReport_selection As DevExpress.XtraEditors.XtraScrollableControl
End Class
