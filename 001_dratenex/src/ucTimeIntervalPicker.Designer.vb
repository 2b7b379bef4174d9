<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTimeIntervalPicker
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
        Me.cbTime_interval_picker = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.cbTime_interval_picker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbTime_interval_picker
        '
        Me.cbTime_interval_picker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTime_interval_picker.Location = New System.Drawing.Point(0, 0)
        Me.cbTime_interval_picker.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTime_interval_picker.Name = "cbTime_interval_picker"
        Me.cbTime_interval_picker.Properties.AutoHeight = False
        Me.cbTime_interval_picker.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTime_interval_picker.Size = New System.Drawing.Size(251, 22)
        Me.cbTime_interval_picker.TabIndex = 0
        '
        'ucTimeIntervalPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cbTime_interval_picker)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucTimeIntervalPicker"
        Me.Size = New System.Drawing.Size(251, 22)
        CType(Me.cbTime_interval_picker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbTime_interval_picker As DevExpress.XtraEditors.ComboBoxEdit
End Class
