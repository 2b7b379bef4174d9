<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF116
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
        Me.btnSF116_option_1 = New System.Windows.Forms.Button()
        Me.btnSF116_option_2 = New System.Windows.Forms.Button()
        Me.lblSF116_information = New System.Windows.Forms.Label()
        Me.btnSF116_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnSF116_option_1
        '
        Me.btnSF116_option_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF116_option_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF116_option_1.Location = New System.Drawing.Point(243, 258)
        Me.btnSF116_option_1.Name = "btnSF116_option_1"
        Me.btnSF116_option_1.Size = New System.Drawing.Size(151, 45)
        Me.btnSF116_option_1.TabIndex = 1
        Me.btnSF116_option_1.Text = "Option 1"
        Me.btnSF116_option_1.UseVisualStyleBackColor = True
        '
        'btnSF116_option_2
        '
        Me.btnSF116_option_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF116_option_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF116_option_2.Location = New System.Drawing.Point(473, 258)
        Me.btnSF116_option_2.Name = "btnSF116_option_2"
        Me.btnSF116_option_2.Size = New System.Drawing.Size(151, 45)
        Me.btnSF116_option_2.TabIndex = 2
        Me.btnSF116_option_2.Text = "Option 2"
        Me.btnSF116_option_2.UseVisualStyleBackColor = True
        '
        'lblSF116_information
        '
        Me.lblSF116_information.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF116_information.Location = New System.Drawing.Point(12, 9)
        Me.lblSF116_information.Name = "lblSF116_information"
        Me.lblSF116_information.Size = New System.Drawing.Size(610, 234)
        Me.lblSF116_information.TabIndex = 215
        Me.lblSF116_information.Text = "Informational text"
        '
        'btnSF116_cancel
        '
        Me.btnSF116_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF116_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF116_cancel.Location = New System.Drawing.Point(12, 258)
        Me.btnSF116_cancel.Name = "btnSF116_cancel"
        Me.btnSF116_cancel.Size = New System.Drawing.Size(151, 45)
        Me.btnSF116_cancel.TabIndex = 216
        Me.btnSF116_cancel.Text = "Cancel"
        Me.btnSF116_cancel.UseVisualStyleBackColor = True
        '
        'frmSF116
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSF116_cancel)
        Me.Controls.Add(Me.lblSF116_information)
        Me.Controls.Add(Me.btnSF116_option_2)
        Me.Controls.Add(Me.btnSF116_option_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(636, 317)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(636, 317)
        Me.Name = "frmSF116"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSF116_option_1 As System.Windows.Forms.Button
    Friend WithEvents btnSF116_option_2 As System.Windows.Forms.Button
    Friend WithEvents lblSF116_information As System.Windows.Forms.Label
    Friend WithEvents btnSF116_cancel As System.Windows.Forms.Button
End Class
