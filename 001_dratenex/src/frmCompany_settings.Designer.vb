<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCompany_settings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompany_settings))
        Me.lblCompany_id = New System.Windows.Forms.Label()
        Me.lblCompany_key = New System.Windows.Forms.Label()
        Me.txtCompany_key = New System.Windows.Forms.TextBox()
        Me.txtCompany_id = New System.Windows.Forms.TextBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.tbxAddress = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblCompany_id
        '
        Me.lblCompany_id.AutoSize = True
        Me.lblCompany_id.Location = New System.Drawing.Point(18, 42)
        Me.lblCompany_id.Name = "lblCompany_id"
        Me.lblCompany_id.Size = New System.Drawing.Size(65, 13)
        Me.lblCompany_id.TabIndex = 0
        Me.lblCompany_id.Text = "Company id:"
        '
        'lblCompany_key
        '
        Me.lblCompany_key.AutoSize = True
        Me.lblCompany_key.Location = New System.Drawing.Point(9, 68)
        Me.lblCompany_key.Name = "lblCompany_key"
        Me.lblCompany_key.Size = New System.Drawing.Size(74, 13)
        Me.lblCompany_key.TabIndex = 1
        Me.lblCompany_key.Text = "Company key:"
        '
        'txtCompany_key
        '
        Me.txtCompany_key.Location = New System.Drawing.Point(89, 65)
        Me.txtCompany_key.Name = "txtCompany_key"
        Me.txtCompany_key.Size = New System.Drawing.Size(216, 20)
        Me.txtCompany_key.TabIndex = 3
        '
        'txtCompany_id
        '
        Me.txtCompany_id.Location = New System.Drawing.Point(89, 39)
        Me.txtCompany_id.Name = "txtCompany_id"
        Me.txtCompany_id.Size = New System.Drawing.Size(216, 20)
        Me.txtCompany_id.TabIndex = 2
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(230, 91)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 91)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(261, 10)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(44, 23)
        Me.btnTest.TabIndex = 6
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Location = New System.Drawing.Point(35, 15)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(48, 13)
        Me.lblAddress.TabIndex = 7
        Me.lblAddress.Text = "Address:"
        '
        'tbxAddress
        '
        Me.tbxAddress.Location = New System.Drawing.Point(89, 12)
        Me.tbxAddress.Name = "tbxAddress"
        Me.tbxAddress.Size = New System.Drawing.Size(166, 20)
        Me.tbxAddress.TabIndex = 1
        '
        'frmCompany_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 122)
        Me.Controls.Add(Me.tbxAddress)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtCompany_id)
        Me.Controls.Add(Me.txtCompany_key)
        Me.Controls.Add(Me.lblCompany_key)
        Me.Controls.Add(Me.lblCompany_id)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(333, 161)
        Me.MinimumSize = New System.Drawing.Size(333, 161)
        Me.Name = "frmCompany_settings"
        Me.Text = "Company settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblCompany_id As Label
    Friend WithEvents lblCompany_key As Label
    Friend WithEvents txtCompany_key As TextBox
    Friend WithEvents txtCompany_id As TextBox
    Friend WithEvents btnOk As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnTest As Button
    Friend WithEvents lblAddress As Label
    Friend WithEvents tbxAddress As TextBox
End Class
