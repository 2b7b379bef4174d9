<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucHTML_message_box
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
        Me.wbrMessage = New System.Windows.Forms.WebBrowser()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'wbrMessage
        '
        Me.wbrMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrMessage.Location = New System.Drawing.Point(0, 0)
        Me.wbrMessage.Name = "wbrMessage"
        Me.wbrMessage.Size = New System.Drawing.Size(400, 160)
        Me.wbrMessage.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnOk.Location = New System.Drawing.Point(0, 160)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(400, 40)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'ucHTML_message_box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.wbrMessage)
        Me.Controls.Add(Me.btnOk)
        Me.Name = "ucHTML_message_box"
        Me.Size = New System.Drawing.Size(400, 200)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents wbrMessage As System.Windows.Forms.WebBrowser
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
