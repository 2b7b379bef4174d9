<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculateHistoryPerDay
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
        Me.lblFromDate = New DevExpress.XtraEditors.LabelControl()
        Me.btnCreateEvent = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblToDate = New DevExpress.XtraEditors.LabelControl()
        Me.deFromDate = New DevExpress.XtraEditors.DateEdit()
        Me.deToDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        CType(Me.deFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deToDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(12, 31)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(47, 13)
        Me.lblFromDate.TabIndex = 1
        Me.lblFromDate.Text = "from date"
        '
        'btnCreateEvent
        '
        Me.btnCreateEvent.Location = New System.Drawing.Point(144, 83)
        Me.btnCreateEvent.Name = "btnCreateEvent"
        Me.btnCreateEvent.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateEvent.TabIndex = 2
        Me.btnCreateEvent.Text = "create"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(63, 83)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "cancel"
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(12, 57)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(35, 13)
        Me.lblToDate.TabIndex = 4
        Me.lblToDate.Text = "to date"
        '
        'deFromDate
        '
        Me.deFromDate.EditValue = Nothing
        Me.deFromDate.Location = New System.Drawing.Point(76, 28)
        Me.deFromDate.Name = "deFromDate"
        Me.deFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFromDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFromDate.Size = New System.Drawing.Size(143, 20)
        Me.deFromDate.TabIndex = 5
        '
        'deToDate
        '
        Me.deToDate.EditValue = Nothing
        Me.deToDate.Location = New System.Drawing.Point(76, 54)
        Me.deToDate.Name = "deToDate"
        Me.deToDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deToDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deToDate.Size = New System.Drawing.Size(143, 20)
        Me.deToDate.TabIndex = 6
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(18, 13)
        Me.lblTitle.TabIndex = 7
        Me.lblTitle.Text = "title"
        '
        'frmCalculateHistoryPerDay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(228, 118)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.deToDate)
        Me.Controls.Add(Me.deFromDate)
        Me.Controls.Add(Me.lblToDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreateEvent)
        Me.Controls.Add(Me.lblFromDate)
        Me.IconOptions.Image = Global.dratenex.My.Resources.Resources.fensavo_icon
        Me.MaximumSize = New System.Drawing.Size(230, 150)
        Me.MinimumSize = New System.Drawing.Size(230, 134)
        Me.Name = "frmCalculateHistoryPerDay"
        Me.Text = "frmCalculateHistoryPerDay"
        CType(Me.deFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deToDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFromDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreateEvent As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblToDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deToDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
End Class
