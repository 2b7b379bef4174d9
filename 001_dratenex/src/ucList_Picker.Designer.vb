<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucList_Picker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucList_Picker))
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cbList = New System.Windows.Forms.ComboBox()
        Me.lblList_label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(192, 59)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 59)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbList
        '
        Me.cbList.FormattingEnabled = True
        Me.cbList.Location = New System.Drawing.Point(12, 32)
        Me.cbList.Name = "cbList"
        Me.cbList.Size = New System.Drawing.Size(255, 21)
        Me.cbList.TabIndex = 2
        '
        'lblList_label
        '
        Me.lblList_label.AutoSize = True
        Me.lblList_label.Location = New System.Drawing.Point(12, 9)
        Me.lblList_label.Name = "lblList_label"
        Me.lblList_label.Size = New System.Drawing.Size(154, 13)
        Me.lblList_label.TabIndex = 3
        Me.lblList_label.Text = "Select which user layout to use"
        '
        'ucList_Picker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(279, 92)
        Me.Controls.Add(Me.lblList_label)
        Me.Controls.Add(Me.cbList)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(295, 130)
        Me.MinimumSize = New System.Drawing.Size(295, 130)
        Me.Name = "ucList_Picker"
        Me.Text = "Select user"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnOk As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents cbList As ComboBox
    Friend WithEvents lblList_label As Label
End Class
