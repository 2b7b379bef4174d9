<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStop_report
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStop_report))
        Me.gpbStop_report = New System.Windows.Forms.GroupBox()
        Me.btnReport_stopreason_cancel = New System.Windows.Forms.Button()
        Me.btnReport_stopreason_save = New System.Windows.Forms.Button()
        Me.lblReport_stop_reason = New System.Windows.Forms.Label()
        Me.cmbReport_stop_reason = New System.Windows.Forms.ComboBox()
        Me.gpbStop_report.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbStop_report
        '
        Me.gpbStop_report.Controls.Add(Me.cmbReport_stop_reason)
        Me.gpbStop_report.Controls.Add(Me.btnReport_stopreason_cancel)
        Me.gpbStop_report.Controls.Add(Me.btnReport_stopreason_save)
        Me.gpbStop_report.Controls.Add(Me.lblReport_stop_reason)
        Me.gpbStop_report.Location = New System.Drawing.Point(3, 12)
        Me.gpbStop_report.Name = "gpbStop_report"
        Me.gpbStop_report.Size = New System.Drawing.Size(383, 145)
        Me.gpbStop_report.TabIndex = 84
        Me.gpbStop_report.TabStop = False
        Me.gpbStop_report.Text = "Report stopreason machine"
        '
        'btnReport_stopreason_cancel
        '
        Me.btnReport_stopreason_cancel.Location = New System.Drawing.Point(286, 114)
        Me.btnReport_stopreason_cancel.Name = "btnReport_stopreason_cancel"
        Me.btnReport_stopreason_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnReport_stopreason_cancel.TabIndex = 86
        Me.btnReport_stopreason_cancel.Text = "Cancel"
        Me.btnReport_stopreason_cancel.UseVisualStyleBackColor = True
        '
        'btnReport_stopreason_save
        '
        Me.btnReport_stopreason_save.Location = New System.Drawing.Point(190, 114)
        Me.btnReport_stopreason_save.Name = "btnReport_stopreason_save"
        Me.btnReport_stopreason_save.Size = New System.Drawing.Size(90, 25)
        Me.btnReport_stopreason_save.TabIndex = 85
        Me.btnReport_stopreason_save.Text = "Save"
        Me.btnReport_stopreason_save.UseVisualStyleBackColor = True
        '
        'lblReport_stop_reason
        '
        Me.lblReport_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_stop_reason.Location = New System.Drawing.Point(3, 28)
        Me.lblReport_stop_reason.Name = "lblReport_stop_reason"
        Me.lblReport_stop_reason.Size = New System.Drawing.Size(134, 19)
        Me.lblReport_stop_reason.TabIndex = 83
        Me.lblReport_stop_reason.Text = "Stopreason"
        '
        'cmbReport_stop_reason
        '
        Me.cmbReport_stop_reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_stop_reason.FormattingEnabled = True
        Me.cmbReport_stop_reason.Location = New System.Drawing.Point(6, 50)
        Me.cmbReport_stop_reason.Name = "cmbReport_stop_reason"
        Me.cmbReport_stop_reason.Size = New System.Drawing.Size(371, 21)
        Me.cmbReport_stop_reason.TabIndex = 1
        '
        'frmStop_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 168)
        Me.Controls.Add(Me.gpbStop_report)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStop_report"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Stop report"
        Me.gpbStop_report.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbStop_report As GroupBox
    Friend WithEvents lblReport_stop_reason As Label
    Friend WithEvents cmbReport_stop_reason As ComboBox
    Friend WithEvents btnReport_stopreason_cancel As Button
    Friend WithEvents btnReport_stopreason_save As Button
End Class
