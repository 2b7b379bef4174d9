<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucMinMaxDisplay
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblMin_label = New System.Windows.Forms.Label()
        Me.lblMax_label = New System.Windows.Forms.Label()
        Me.lblCurrent_label = New System.Windows.Forms.Label()
        Me.pnlColor_tag = New System.Windows.Forms.Panel()
        Me.lblProcess_name = New System.Windows.Forms.Label()
        Me.lblMin_value = New System.Windows.Forms.Label()
        Me.lblMax_value = New System.Windows.Forms.Label()
        Me.lblCurrent_value = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMin_label
        '
        Me.lblMin_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMin_label.Location = New System.Drawing.Point(68, 105)
        Me.lblMin_label.Name = "lblMin_label"
        Me.lblMin_label.Size = New System.Drawing.Size(21, 12)
        Me.lblMin_label.TabIndex = 4
        Me.lblMin_label.Text = "Min"
        '
        'lblMax_label
        '
        Me.lblMax_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax_label.Location = New System.Drawing.Point(123, 110)
        Me.lblMax_label.Name = "lblMax_label"
        Me.lblMax_label.Size = New System.Drawing.Size(24, 12)
        Me.lblMax_label.TabIndex = 5
        Me.lblMax_label.Text = "Max"
        '
        'lblCurrent_label
        '
        Me.lblCurrent_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent_label.Location = New System.Drawing.Point(172, 90)
        Me.lblCurrent_label.Name = "lblCurrent_label"
        Me.lblCurrent_label.Size = New System.Drawing.Size(26, 12)
        Me.lblCurrent_label.TabIndex = 6
        Me.lblCurrent_label.Text = "Nuv."
        '
        'pnlColor_tag
        '
        Me.pnlColor_tag.BackColor = System.Drawing.Color.White
        Me.pnlColor_tag.Location = New System.Drawing.Point(-1, 0)
        Me.pnlColor_tag.Name = "pnlColor_tag"
        Me.pnlColor_tag.Size = New System.Drawing.Size(15, 128)
        Me.pnlColor_tag.TabIndex = 7
        '
        'lblProcess_name
        '
        Me.lblProcess_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProcess_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblProcess_name.Location = New System.Drawing.Point(17, 0)
        Me.lblProcess_name.Name = "lblProcess_name"
        Me.lblProcess_name.Size = New System.Drawing.Size(219, 17)
        Me.lblProcess_name.TabIndex = 8
        Me.lblProcess_name.Text = "Process name"
        Me.lblProcess_name.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMin_value
        '
        Me.lblMin_value.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMin_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblMin_value.Location = New System.Drawing.Point(20, 28)
        Me.lblMin_value.Name = "lblMin_value"
        Me.lblMin_value.Size = New System.Drawing.Size(104, 13)
        Me.lblMin_value.TabIndex = 9
        Me.lblMin_value.Text = "N/A"
        Me.lblMin_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax_value
        '
        Me.lblMax_value.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMax_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblMax_value.Location = New System.Drawing.Point(130, 28)
        Me.lblMax_value.Name = "lblMax_value"
        Me.lblMax_value.Size = New System.Drawing.Size(106, 13)
        Me.lblMax_value.TabIndex = 10
        Me.lblMax_value.Text = "N/A"
        Me.lblMax_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrent_value
        '
        Me.lblCurrent_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCurrent_value.Location = New System.Drawing.Point(17, 58)
        Me.lblCurrent_value.Name = "lblCurrent_value"
        Me.lblCurrent_value.Size = New System.Drawing.Size(219, 23)
        Me.lblCurrent_value.TabIndex = 11
        Me.lblCurrent_value.Text = "N/A"
        Me.lblCurrent_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucMinMaxDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblCurrent_value)
        Me.Controls.Add(Me.lblMax_value)
        Me.Controls.Add(Me.lblMin_value)
        Me.Controls.Add(Me.lblProcess_name)
        Me.Controls.Add(Me.pnlColor_tag)
        Me.Controls.Add(Me.lblCurrent_label)
        Me.Controls.Add(Me.lblMax_label)
        Me.Controls.Add(Me.lblMin_label)
        Me.Name = "ucMinMaxDisplay"
        Me.Size = New System.Drawing.Size(239, 127)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMin_label As Label
    Friend WithEvents lblMax_label As Label
    Friend WithEvents lblCurrent_label As Label
    Friend WithEvents pnlColor_tag As Panel
    Friend WithEvents lblProcess_name As Label
    Friend WithEvents lblMin_value As Label
    Friend WithEvents lblMax_value As Label
    Friend WithEvents lblCurrent_value As Label
End Class
