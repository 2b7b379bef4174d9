<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCavity_reduction_watch
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCavity_reduction_watch))
        Me.gpbCavity_reduction = New System.Windows.Forms.GroupBox()
        Me.btnWatch_cavity_reason = New System.Windows.Forms.Button()
        Me.btnWatch_cavity_employee = New System.Windows.Forms.Button()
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
        Me.gpbCavity_reduction.Controls.Add(Me.btnWatch_cavity_reason)
        Me.gpbCavity_reduction.Controls.Add(Me.btnWatch_cavity_employee)
        Me.gpbCavity_reduction.Controls.Add(Me.cbxSample)
        Me.gpbCavity_reduction.Controls.Add(Me.txtReason)
        Me.gpbCavity_reduction.Controls.Add(Me.txtEmployee)
        Me.gpbCavity_reduction.Controls.Add(Me.lblEmployee)
        Me.gpbCavity_reduction.Controls.Add(Me.lblHead)
        Me.gpbCavity_reduction.Controls.Add(Me.lblSample)
        Me.gpbCavity_reduction.Controls.Add(Me.lblReason)
        Me.gpbCavity_reduction.Location = New System.Drawing.Point(6, 8)
        Me.gpbCavity_reduction.Name = "gpbCavity_reduction"
        Me.gpbCavity_reduction.Size = New System.Drawing.Size(714, 259)
        Me.gpbCavity_reduction.TabIndex = 85
        Me.gpbCavity_reduction.TabStop = False
        '
        'btnWatch_cavity_reason
        '
        Me.btnWatch_cavity_reason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWatch_cavity_reason.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWatch_cavity_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnWatch_cavity_reason.Image = CType(resources.GetObject("btnWatch_cavity_reason.Image"), System.Drawing.Image)
        Me.btnWatch_cavity_reason.Location = New System.Drawing.Point(462, 72)
        Me.btnWatch_cavity_reason.Name = "btnWatch_cavity_reason"
        Me.btnWatch_cavity_reason.Size = New System.Drawing.Size(48, 51)
        Me.btnWatch_cavity_reason.TabIndex = 251
        Me.btnWatch_cavity_reason.Text = "?"
        Me.btnWatch_cavity_reason.UseVisualStyleBackColor = True
        '
        'btnWatch_cavity_employee
        '
        Me.btnWatch_cavity_employee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWatch_cavity_employee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWatch_cavity_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnWatch_cavity_employee.Image = CType(resources.GetObject("btnWatch_cavity_employee.Image"), System.Drawing.Image)
        Me.btnWatch_cavity_employee.Location = New System.Drawing.Point(463, 117)
        Me.btnWatch_cavity_employee.Name = "btnWatch_cavity_employee"
        Me.btnWatch_cavity_employee.Size = New System.Drawing.Size(48, 51)
        Me.btnWatch_cavity_employee.TabIndex = 250
        Me.btnWatch_cavity_employee.Text = "?"
        Me.btnWatch_cavity_employee.UseVisualStyleBackColor = True
        '
        'cbxSample
        '
        Me.cbxSample.AutoSize = True
        Me.cbxSample.Location = New System.Drawing.Point(238, 142)
        Me.cbxSample.Name = "cbxSample"
        Me.cbxSample.Size = New System.Drawing.Size(15, 14)
        Me.cbxSample.TabIndex = 3
        Me.cbxSample.UseVisualStyleBackColor = True
        '
        'txtReason
        '
        Me.txtReason.Location = New System.Drawing.Point(238, 72)
        Me.txtReason.MaxLength = 50
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(218, 20)
        Me.txtReason.TabIndex = 1
        '
        'txtEmployee
        '
        Me.txtEmployee.Location = New System.Drawing.Point(237, 107)
        Me.txtEmployee.MaxLength = 20
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Size = New System.Drawing.Size(218, 20)
        Me.txtEmployee.TabIndex = 2
        '
        'lblEmployee
        '
        Me.lblEmployee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee.Location = New System.Drawing.Point(84, 108)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(183, 19)
        Me.lblEmployee.TabIndex = 198
        Me.lblEmployee.Text = "Employee"
        '
        'lblHead
        '
        Me.lblHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.Location = New System.Drawing.Point(85, 35)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(465, 26)
        Me.lblHead.TabIndex = 197
        Me.lblHead.Text = "Cavity reduction insert location: xx"
        '
        'lblSample
        '
        Me.lblSample.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSample.Location = New System.Drawing.Point(84, 141)
        Me.lblSample.Name = "lblSample"
        Me.lblSample.Size = New System.Drawing.Size(183, 19)
        Me.lblSample.TabIndex = 196
        Me.lblSample.Text = "Sample part saved"
        '
        'lblReason
        '
        Me.lblReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReason.Location = New System.Drawing.Point(84, 73)
        Me.lblReason.Name = "lblReason"
        Me.lblReason.Size = New System.Drawing.Size(183, 19)
        Me.lblReason.TabIndex = 194
        Me.lblReason.Text = "Reason"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(320, 299)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 25)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(485, 299)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCavity_reduction_watch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 374)
        Me.Controls.Add(Me.gpbCavity_reduction)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCavity_reduction_watch"
        Me.Text = "Watch Cavities"
        Me.gpbCavity_reduction.ResumeLayout(False)
        Me.gpbCavity_reduction.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbCavity_reduction As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblSample As System.Windows.Forms.Label
    Friend WithEvents lblReason As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents txtEmployee As System.Windows.Forms.TextBox
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents cbxSample As System.Windows.Forms.CheckBox
    Friend WithEvents btnWatch_cavity_reason As Button
    Friend WithEvents btnWatch_cavity_employee As Button
End Class
