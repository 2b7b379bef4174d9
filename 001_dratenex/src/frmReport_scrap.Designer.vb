<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReport_scrap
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
        Me.lblCard_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblCard_no_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap_reason = New DevExpress.XtraEditors.LabelControl()
        Me.cbxScrap_reason = New System.Windows.Forms.ComboBox()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.nudQuantity = New System.Windows.Forms.NumericUpDown()
        Me.btnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.nudQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCard_no
        '
        Me.lblCard_no.Location = New System.Drawing.Point(12, 15)
        Me.lblCard_no.Name = "lblCard_no"
        Me.lblCard_no.Size = New System.Drawing.Size(40, 13)
        Me.lblCard_no.TabIndex = 0
        Me.lblCard_no.Text = "Card no"
        '
        'lblCard_no_value
        '
        Me.lblCard_no_value.Location = New System.Drawing.Point(120, 15)
        Me.lblCard_no_value.Name = "lblCard_no_value"
        Me.lblCard_no_value.Size = New System.Drawing.Size(0, 13)
        Me.lblCard_no_value.TabIndex = 1
        '
        'lblScrap_reason
        '
        Me.lblScrap_reason.Location = New System.Drawing.Point(12, 45)
        Me.lblScrap_reason.Name = "lblScrap_reason"
        Me.lblScrap_reason.Size = New System.Drawing.Size(64, 13)
        Me.lblScrap_reason.TabIndex = 2
        Me.lblScrap_reason.Text = "Scrap reason"
        '
        'cbxScrap_reason
        '
        Me.cbxScrap_reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxScrap_reason.Location = New System.Drawing.Point(120, 42)
        Me.cbxScrap_reason.Name = "cbxScrap_reason"
        Me.cbxScrap_reason.Size = New System.Drawing.Size(250, 21)
        Me.cbxScrap_reason.TabIndex = 3
        '
        'lblQuantity
        '
        Me.lblQuantity.Location = New System.Drawing.Point(12, 75)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(42, 13)
        Me.lblQuantity.TabIndex = 4
        Me.lblQuantity.Text = "Quantity"
        '
        'nudQuantity
        '
        Me.nudQuantity.DecimalPlaces = 2
        Me.nudQuantity.Location = New System.Drawing.Point(120, 72)
        Me.nudQuantity.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudQuantity.Name = "nudQuantity"
        Me.nudQuantity.Size = New System.Drawing.Size(120, 20)
        Me.nudQuantity.TabIndex = 5
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(270, 110)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(100, 30)
        Me.btnReport.TabIndex = 6
        Me.btnReport.Text = "Report"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 110)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'frmReport_scrap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 152)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.nudQuantity)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.cbxScrap_reason)
        Me.Controls.Add(Me.lblScrap_reason)
        Me.Controls.Add(Me.lblCard_no_value)
        Me.Controls.Add(Me.lblCard_no)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReport_scrap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scrap"
        CType(Me.nudQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblCard_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCard_no_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxScrap_reason As System.Windows.Forms.ComboBox
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudQuantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
