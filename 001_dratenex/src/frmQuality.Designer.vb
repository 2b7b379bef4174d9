<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuality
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
        Me.btnQuality_cancel = New System.Windows.Forms.Button()
        Me.btnQuality_not_ok = New System.Windows.Forms.Button()
        Me.btnQuality_ok = New System.Windows.Forms.Button()
        Me.gpbQuality_choose = New System.Windows.Forms.GroupBox()
        Me.gpbQuality_choose.SuspendLayout
        Me.SuspendLayout
        '
        'btnQuality_cancel
        '
        Me.btnQuality_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnQuality_cancel.Location = New System.Drawing.Point(27, 230)
        Me.btnQuality_cancel.Name = "btnQuality_cancel"
        Me.btnQuality_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnQuality_cancel.TabIndex = 109
        Me.btnQuality_cancel.Text = "Avbryt"
        Me.btnQuality_cancel.UseVisualStyleBackColor = true
        '
        'btnQuality_not_ok
        '
        Me.btnQuality_not_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnQuality_not_ok.Location = New System.Drawing.Point(17, 119)
        Me.btnQuality_not_ok.Name = "btnQuality_not_ok"
        Me.btnQuality_not_ok.Size = New System.Drawing.Size(153, 63)
        Me.btnQuality_not_ok.TabIndex = 110
        Me.btnQuality_not_ok.Text = "Ej Godkänt"
        Me.btnQuality_not_ok.UseVisualStyleBackColor = true
        '
        'btnQuality_ok
        '
        Me.btnQuality_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnQuality_ok.Location = New System.Drawing.Point(17, 30)
        Me.btnQuality_ok.Name = "btnQuality_ok"
        Me.btnQuality_ok.Size = New System.Drawing.Size(153, 63)
        Me.btnQuality_ok.TabIndex = 111
        Me.btnQuality_ok.Text = "Godkänt"
        Me.btnQuality_ok.UseVisualStyleBackColor = true
        '
        'gpbQuality_choose
        '
        Me.gpbQuality_choose.Controls.Add(Me.btnQuality_ok)
        Me.gpbQuality_choose.Controls.Add(Me.btnQuality_not_ok)
        Me.gpbQuality_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gpbQuality_choose.Location = New System.Drawing.Point(10, 10)
        Me.gpbQuality_choose.Name = "gpbQuality_choose"
        Me.gpbQuality_choose.Size = New System.Drawing.Size(189, 208)
        Me.gpbQuality_choose.TabIndex = 112
        Me.gpbQuality_choose.TabStop = false
        Me.gpbQuality_choose.Text = "Välj"
        '
        'frmQuality
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(213, 305)
        Me.Controls.Add(Me.gpbQuality_choose)
        Me.Controls.Add(Me.btnQuality_cancel)
        Me.Name = "frmQuality"
        Me.Text = "Kvalitetsuttag"
        Me.gpbQuality_choose.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents btnQuality_cancel As Button
    Friend WithEvents btnQuality_not_ok As Button
    Friend WithEvents btnQuality_ok As Button
    Friend WithEvents gpbQuality_choose As GroupBox
End Class
