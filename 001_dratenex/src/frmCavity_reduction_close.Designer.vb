<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCavity_reduction_close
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCavity_reduction_close))
        Me.gpbCavity_reduction = New System.Windows.Forms.GroupBox()
        Me.btnClose_cavity_employee = New System.Windows.Forms.Button()
        Me.btnClose_cavity_reason = New System.Windows.Forms.Button()
        Me.cbxSample = New System.Windows.Forms.CheckBox()
        Me.txtReason = New System.Windows.Forms.TextBox()
        Me.txtEmployee = New System.Windows.Forms.TextBox()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblSample = New System.Windows.Forms.Label()
        Me.lblReason = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gpbCavity_reduction.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbCavity_reduction
        '
        Me.gpbCavity_reduction.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCavity_reduction.Controls.Add(Me.btnClose_cavity_employee)
        Me.gpbCavity_reduction.Controls.Add(Me.btnClose_cavity_reason)
        Me.gpbCavity_reduction.Controls.Add(Me.cbxSample)
        Me.gpbCavity_reduction.Controls.Add(Me.txtReason)
        Me.gpbCavity_reduction.Controls.Add(Me.txtEmployee)
        Me.gpbCavity_reduction.Controls.Add(Me.lblEmployee)
        Me.gpbCavity_reduction.Controls.Add(Me.lblHead)
        Me.gpbCavity_reduction.Controls.Add(Me.lblSample)
        Me.gpbCavity_reduction.Controls.Add(Me.lblReason)
        Me.gpbCavity_reduction.Location = New System.Drawing.Point(6, 8)
        Me.gpbCavity_reduction.Name = "gpbCavity_reduction"
        Me.gpbCavity_reduction.Size = New System.Drawing.Size(720, 300)
        Me.gpbCavity_reduction.TabIndex = 85
        Me.gpbCavity_reduction.TabStop = False
        '
        'btnClose_cavity_employee
        '
        Me.btnClose_cavity_employee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose_cavity_employee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose_cavity_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose_cavity_employee.Image = CType(resources.GetObject("btnClose_cavity_employee.Image"), System.Drawing.Image)
        Me.btnClose_cavity_employee.Location = New System.Drawing.Point(432, 79)
        Me.btnClose_cavity_employee.Name = "btnClose_cavity_employee"
        Me.btnClose_cavity_employee.Size = New System.Drawing.Size(48, 51)
        Me.btnClose_cavity_employee.TabIndex = 249
        Me.btnClose_cavity_employee.Text = "?"
        Me.btnClose_cavity_employee.UseVisualStyleBackColor = True
        '
        'btnClose_cavity_reason
        '
        Me.btnClose_cavity_reason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose_cavity_reason.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose_cavity_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose_cavity_reason.Image = CType(resources.GetObject("btnClose_cavity_reason.Image"), System.Drawing.Image)
        Me.btnClose_cavity_reason.Location = New System.Drawing.Point(433, 124)
        Me.btnClose_cavity_reason.Name = "btnClose_cavity_reason"
        Me.btnClose_cavity_reason.Size = New System.Drawing.Size(48, 51)
        Me.btnClose_cavity_reason.TabIndex = 248
        Me.btnClose_cavity_reason.Text = "?"
        Me.btnClose_cavity_reason.UseVisualStyleBackColor = True
        '
        'cbxSample
        '
        Me.cbxSample.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSample.Location = New System.Drawing.Point(214, 157)
        Me.cbxSample.Name = "cbxSample"
        Me.cbxSample.Size = New System.Drawing.Size(24, 18)
        Me.cbxSample.TabIndex = 3
        Me.cbxSample.UseVisualStyleBackColor = True
        '
        'txtReason
        '
        Me.txtReason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReason.Location = New System.Drawing.Point(209, 123)
        Me.txtReason.MaxLength = 50
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(218, 20)
        Me.txtReason.TabIndex = 1
        '
        'txtEmployee
        '
        Me.txtEmployee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmployee.Location = New System.Drawing.Point(208, 78)
        Me.txtEmployee.MaxLength = 20
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Size = New System.Drawing.Size(218, 20)
        Me.txtEmployee.TabIndex = 2
        '
        'lblEmployee
        '
        Me.lblEmployee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmployee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee.Location = New System.Drawing.Point(55, 79)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(346, 19)
        Me.lblEmployee.TabIndex = 198
        Me.lblEmployee.Text = "Employee"
        '
        'lblHead
        '
        Me.lblHead.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.Location = New System.Drawing.Point(55, 53)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(465, 26)
        Me.lblHead.TabIndex = 197
        Me.lblHead.Text = "Cavity reduction insert location: xx"
        '
        'lblSample
        '
        Me.lblSample.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSample.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSample.Location = New System.Drawing.Point(55, 156)
        Me.lblSample.Name = "lblSample"
        Me.lblSample.Size = New System.Drawing.Size(183, 29)
        Me.lblSample.TabIndex = 196
        Me.lblSample.Text = "Sample part saved"
        '
        'lblReason
        '
        Me.lblReason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReason.Location = New System.Drawing.Point(55, 124)
        Me.lblReason.Name = "lblReason"
        Me.lblReason.Size = New System.Drawing.Size(302, 19)
        Me.lblReason.TabIndex = 194
        Me.lblReason.Text = "Reason"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(345, 326)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 25)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(567, 326)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCavity_reduction_close
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 374)
        Me.Controls.Add(Me.gpbCavity_reduction)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(748, 412)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(748, 412)
        Me.Name = "frmCavity_reduction_close"
        Me.Text = "Close Cavities"
        Me.gpbCavity_reduction.ResumeLayout(False)
        Me.gpbCavity_reduction.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbCavity_reduction As GroupBox
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents lblSample As Label
    Friend WithEvents lblReason As Label
    Friend WithEvents lblHead As Label
    Friend WithEvents lblEmployee As Label
    Friend WithEvents txtEmployee As TextBox
    Friend WithEvents txtReason As TextBox
    Friend WithEvents cbxSample As CheckBox
    Friend WithEvents btnClose_cavity_employee As Button
    Friend WithEvents btnClose_cavity_reason As Button
End Class
