<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManual_report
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManual_report))
        Me.deDate = New DevExpress.XtraEditors.DateEdit()
        Me.teTime = New DevExpress.XtraEditors.TimeEdit()
        Me.seQuantity = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.btnManual_report = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.deDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deDate
        '
        Me.deDate.EditValue = Nothing
        Me.deDate.Location = New System.Drawing.Point(12, 31)
        Me.deDate.Name = "deDate"
        Me.deDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate.Size = New System.Drawing.Size(100, 20)
        Me.deDate.TabIndex = 0
        '
        'teTime
        '
        Me.teTime.EditValue = New Date(2020, 6, 5, 0, 0, 0, 0)
        Me.teTime.Location = New System.Drawing.Point(12, 57)
        Me.teTime.Name = "teTime"
        Me.teTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teTime.Size = New System.Drawing.Size(100, 20)
        Me.teTime.TabIndex = 1
        '
        'seQuantity
        '
        Me.seQuantity.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seQuantity.Location = New System.Drawing.Point(135, 31)
        Me.seQuantity.Name = "seQuantity"
        Me.seQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity.Size = New System.Drawing.Size(116, 20)
        Me.seQuantity.TabIndex = 2
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 12)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(30, 13)
        Me.lblDate.TabIndex = 3
        Me.lblDate.Text = "datum"
        '
        'lblQuantity
        '
        Me.lblQuantity.Location = New System.Drawing.Point(135, 12)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(24, 13)
        Me.lblQuantity.TabIndex = 4
        Me.lblQuantity.Text = "antal"
        '
        'btnManual_report
        '
        Me.btnManual_report.Location = New System.Drawing.Point(135, 84)
        Me.btnManual_report.Name = "btnManual_report"
        Me.btnManual_report.Size = New System.Drawing.Size(116, 23)
        Me.btnManual_report.TabIndex = 5
        Me.btnManual_report.Text = "report"
        '
        'frmManual_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 119)
        Me.Controls.Add(Me.btnManual_report)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.seQuantity)
        Me.Controls.Add(Me.teTime)
        Me.Controls.Add(Me.deDate)
        Me.IconOptions.Image = CType(resources.GetObject("frmManual_report.IconOptions.Image"), System.Drawing.Image)
        Me.MinimumSize = New System.Drawing.Size(283, 151)
        Me.Name = "frmManual_report"
        Me.Text = "frmManual_report"
        CType(Me.deDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents deDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents teTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents seQuantity As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnManual_report As DevExpress.XtraEditors.SimpleButton
End Class
