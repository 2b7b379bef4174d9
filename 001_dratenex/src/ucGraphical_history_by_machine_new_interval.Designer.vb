<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGraphical_history_by_machine_new_interval
    Inherits System.Windows.Forms.UserControl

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
        Me.btnAccept_new_interval = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.dtFrom = New DevExpress.XtraEditors.TimeEdit()
        Me.dtTo = New DevExpress.XtraEditors.TimeEdit()
        CType(Me.dtFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept_new_interval
        '
        Me.btnAccept_new_interval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccept_new_interval.Location = New System.Drawing.Point(274, 96)
        Me.btnAccept_new_interval.Name = "btnAccept_new_interval"
        Me.btnAccept_new_interval.Size = New System.Drawing.Size(187, 30)
        Me.btnAccept_new_interval.TabIndex = 2
        Me.btnAccept_new_interval.Text = "Accept"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(41, 96)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(187, 30)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Location = New System.Drawing.Point(147, 20)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(217, 25)
        Me.lblHeader.TabIndex = 4
        Me.lblHeader.Text = "Enter from and to-date"
        '
        'dtFrom
        '
        Me.dtFrom.EditValue = Nothing
        Me.dtFrom.Location = New System.Drawing.Point(41, 51)
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFrom.Properties.DisplayFormat.FormatString = "d"
        Me.dtFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtFrom.Properties.EditFormat.FormatString = "d"
        Me.dtFrom.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtFrom.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtFrom.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.dtFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtFrom.Size = New System.Drawing.Size(187, 20)
        Me.dtFrom.TabIndex = 0
        '
        'dtTo
        '
        Me.dtTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtTo.EditValue = Nothing
        Me.dtTo.Location = New System.Drawing.Point(274, 51)
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTo.Properties.DisplayFormat.FormatString = "d"
        Me.dtTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtTo.Properties.EditFormat.FormatString = "d"
        Me.dtTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtTo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtTo.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.dtTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtTo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.dtTo.Size = New System.Drawing.Size(187, 20)
        Me.dtTo.TabIndex = 1
        '
        'ucGraphical_history_by_machine_new_interval
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept_new_interval)
        Me.Controls.Add(Me.dtFrom)
        Me.Controls.Add(Me.dtTo)
        Me.MaximumSize = New System.Drawing.Size(494, 157)
        Me.MinimumSize = New System.Drawing.Size(494, 157)
        Me.Name = "ucGraphical_history_by_machine_new_interval"
        Me.Size = New System.Drawing.Size(494, 157)
        CType(Me.dtFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnAccept_new_interval As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFrom As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dtTo As DevExpress.XtraEditors.TimeEdit
End Class
