<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReCreate_history
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Control Designer
    'It can be modified using the Control Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.deDate_from = New DevExpress.XtraEditors.DateEdit()
        Me.deDate_to = New DevExpress.XtraEditors.DateEdit()
        Me.cbxMachine_from = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHeading = New DevExpress.XtraEditors.LabelControl()
        Me.cbxMachine_to = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMachine_from_to = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate_from_to = New DevExpress.XtraEditors.LabelControl()
        CType(Me.deDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachine_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachine_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deDate_from
        '
        Me.deDate_from.EditValue = Nothing
        Me.deDate_from.Location = New System.Drawing.Point(154, 73)
        Me.deDate_from.Name = "deDate_from"
        Me.deDate_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_from.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_from.Size = New System.Drawing.Size(172, 20)
        Me.deDate_from.TabIndex = 0
        '
        'deDate_to
        '
        Me.deDate_to.EditValue = Nothing
        Me.deDate_to.Location = New System.Drawing.Point(332, 73)
        Me.deDate_to.Name = "deDate_to"
        Me.deDate_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_to.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_to.Size = New System.Drawing.Size(183, 20)
        Me.deDate_to.TabIndex = 1
        '
        'cbxMachine_from
        '
        Me.cbxMachine_from.Location = New System.Drawing.Point(154, 47)
        Me.cbxMachine_from.Name = "cbxMachine_from"
        Me.cbxMachine_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachine_from.Size = New System.Drawing.Size(172, 20)
        Me.cbxMachine_from.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(440, 101)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(41, 101)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'lblHeading
        '
        Me.lblHeading.Appearance.Options.UseTextOptions = True
        Me.lblHeading.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHeading.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHeading.Location = New System.Drawing.Point(191, 3)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(288, 42)
        Me.lblHeading.TabIndex = 6
        Me.lblHeading.Text = "Enter interval to update"
        '
        'cbxMachine_to
        '
        Me.cbxMachine_to.Location = New System.Drawing.Point(332, 47)
        Me.cbxMachine_to.Name = "cbxMachine_to"
        Me.cbxMachine_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachine_to.Size = New System.Drawing.Size(183, 20)
        Me.cbxMachine_to.TabIndex = 7
        '
        'lblMachine_from_to
        '
        Me.lblMachine_from_to.Location = New System.Drawing.Point(41, 50)
        Me.lblMachine_from_to.Name = "lblMachine_from_to"
        Me.lblMachine_from_to.Size = New System.Drawing.Size(84, 13)
        Me.lblMachine_from_to.TabIndex = 8
        Me.lblMachine_from_to.Text = "Machine from / to"
        '
        'lblDate_from_to
        '
        Me.lblDate_from_to.Location = New System.Drawing.Point(41, 69)
        Me.lblDate_from_to.Name = "lblDate_from_to"
        Me.lblDate_from_to.Size = New System.Drawing.Size(68, 13)
        Me.lblDate_from_to.TabIndex = 9
        Me.lblDate_from_to.Text = "Date from / to"
        '
        'ucReCreate_history
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblDate_from_to)
        Me.Controls.Add(Me.lblMachine_from_to)
        Me.Controls.Add(Me.cbxMachine_to)
        Me.Controls.Add(Me.lblHeading)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cbxMachine_from)
        Me.Controls.Add(Me.deDate_to)
        Me.Controls.Add(Me.deDate_from)
        Me.Name = "ucReCreate_history"
        Me.Size = New System.Drawing.Size(541, 131)
        CType(Me.deDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachine_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachine_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deDate_from As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDate_to As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbxMachine_from As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHeading As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxMachine_to As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMachine_from_to As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate_from_to As DevExpress.XtraEditors.LabelControl
End Class
