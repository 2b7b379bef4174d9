<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTime_interval_picker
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
        Me.cbTime_interval_picker = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cbTime_interval_picker
        '
        Me.cbTime_interval_picker.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbTime_interval_picker.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbTime_interval_picker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTime_interval_picker.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTime_interval_picker.FormattingEnabled = True
        Me.cbTime_interval_picker.Location = New System.Drawing.Point(0, 0)
        Me.cbTime_interval_picker.Name = "cbTime_interval_picker"
        Me.cbTime_interval_picker.Size = New System.Drawing.Size(121, 21)
        Me.cbTime_interval_picker.TabIndex = 0
        '
        'ucTime_interval_picker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.cbTime_interval_picker)
        Me.Name = "ucTime_interval_picker"
        Me.Size = New System.Drawing.Size(121, 21)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbTime_interval_picker As ComboBox
End Class
