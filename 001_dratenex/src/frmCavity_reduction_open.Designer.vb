<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCavity_reduction_open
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCavity_reduction_open))
        Me.gpbCavity_reduction = New System.Windows.Forms.GroupBox()
        Me.btnOpen_cavity_reason = New System.Windows.Forms.Button()
        Me.btnOpen_cavity_employee = New System.Windows.Forms.Button()
        Me.txtReason = New System.Windows.Forms.TextBox()
        Me.lblReason = New System.Windows.Forms.Label()
        Me.btnUse = New System.Windows.Forms.Button()
        Me.lblOld_insert_id = New System.Windows.Forms.Label()
        Me.cmbInsert_id = New System.Windows.Forms.ComboBox()
        Me.txtEmployee = New System.Windows.Forms.TextBox()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblInsert_id = New System.Windows.Forms.Label()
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
        Me.gpbCavity_reduction.Controls.Add(Me.btnOpen_cavity_reason)
        Me.gpbCavity_reduction.Controls.Add(Me.btnOpen_cavity_employee)
        Me.gpbCavity_reduction.Controls.Add(Me.txtReason)
        Me.gpbCavity_reduction.Controls.Add(Me.lblReason)
        Me.gpbCavity_reduction.Controls.Add(Me.btnUse)
        Me.gpbCavity_reduction.Controls.Add(Me.lblOld_insert_id)
        Me.gpbCavity_reduction.Controls.Add(Me.cmbInsert_id)
        Me.gpbCavity_reduction.Controls.Add(Me.txtEmployee)
        Me.gpbCavity_reduction.Controls.Add(Me.lblEmployee)
        Me.gpbCavity_reduction.Controls.Add(Me.lblHead)
        Me.gpbCavity_reduction.Controls.Add(Me.lblInsert_id)
        Me.gpbCavity_reduction.Location = New System.Drawing.Point(6, 8)
        Me.gpbCavity_reduction.Name = "gpbCavity_reduction"
        Me.gpbCavity_reduction.Size = New System.Drawing.Size(720, 295)
        Me.gpbCavity_reduction.TabIndex = 85
        Me.gpbCavity_reduction.TabStop = False
        '
        'btnOpen_cavity_reason
        '
        Me.btnOpen_cavity_reason.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpen_cavity_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpen_cavity_reason.Image = CType(resources.GetObject("btnOpen_cavity_reason.Image"), System.Drawing.Image)
        Me.btnOpen_cavity_reason.Location = New System.Drawing.Point(383, 151)
        Me.btnOpen_cavity_reason.Name = "btnOpen_cavity_reason"
        Me.btnOpen_cavity_reason.Size = New System.Drawing.Size(48, 51)
        Me.btnOpen_cavity_reason.TabIndex = 251
        Me.btnOpen_cavity_reason.Text = "?"
        Me.btnOpen_cavity_reason.UseVisualStyleBackColor = True
        '
        'btnOpen_cavity_employee
        '
        Me.btnOpen_cavity_employee.AutoSize = True
        Me.btnOpen_cavity_employee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpen_cavity_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpen_cavity_employee.Image = CType(resources.GetObject("btnOpen_cavity_employee.Image"), System.Drawing.Image)
        Me.btnOpen_cavity_employee.Location = New System.Drawing.Point(383, 111)
        Me.btnOpen_cavity_employee.Name = "btnOpen_cavity_employee"
        Me.btnOpen_cavity_employee.Size = New System.Drawing.Size(48, 51)
        Me.btnOpen_cavity_employee.TabIndex = 250
        Me.btnOpen_cavity_employee.Text = "?"
        Me.btnOpen_cavity_employee.UseVisualStyleBackColor = True
        '
        'txtReason
        '
        Me.txtReason.Location = New System.Drawing.Point(157, 151)
        Me.txtReason.MaxLength = 50
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(220, 20)
        Me.txtReason.TabIndex = 200
        '
        'lblReason
        '
        Me.lblReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReason.Location = New System.Drawing.Point(6, 152)
        Me.lblReason.Name = "lblReason"
        Me.lblReason.Size = New System.Drawing.Size(145, 19)
        Me.lblReason.TabIndex = 201
        Me.lblReason.Text = "Reason"
        '
        'btnUse
        '
        Me.btnUse.Location = New System.Drawing.Point(381, 40)
        Me.btnUse.Name = "btnUse"
        Me.btnUse.Size = New System.Drawing.Size(90, 23)
        Me.btnUse.TabIndex = 1
        Me.btnUse.Text = "Use"
        Me.btnUse.UseVisualStyleBackColor = True
        '
        'lblOld_insert_id
        '
        Me.lblOld_insert_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOld_insert_id.Location = New System.Drawing.Point(6, 42)
        Me.lblOld_insert_id.Name = "lblOld_insert_id"
        Me.lblOld_insert_id.Size = New System.Drawing.Size(369, 19)
        Me.lblOld_insert_id.TabIndex = 199
        Me.lblOld_insert_id.Text = "Old InsertID"
        '
        'cmbInsert_id
        '
        Me.cmbInsert_id.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbInsert_id.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbInsert_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInsert_id.FormattingEnabled = True
        Me.cmbInsert_id.Location = New System.Drawing.Point(159, 68)
        Me.cmbInsert_id.Name = "cmbInsert_id"
        Me.cmbInsert_id.Size = New System.Drawing.Size(218, 21)
        Me.cmbInsert_id.TabIndex = 2
        '
        'txtEmployee
        '
        Me.txtEmployee.Location = New System.Drawing.Point(159, 111)
        Me.txtEmployee.MaxLength = 20
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Size = New System.Drawing.Size(218, 20)
        Me.txtEmployee.TabIndex = 3
        '
        'lblEmployee
        '
        Me.lblEmployee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee.Location = New System.Drawing.Point(6, 112)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(290, 19)
        Me.lblEmployee.TabIndex = 198
        Me.lblEmployee.Text = "Employee"
        '
        'lblHead
        '
        Me.lblHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.Location = New System.Drawing.Point(6, 16)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(465, 26)
        Me.lblHead.TabIndex = 197
        Me.lblHead.Text = "Cavity redcution insert location xx"
        '
        'lblInsert_id
        '
        Me.lblInsert_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsert_id.Location = New System.Drawing.Point(5, 69)
        Me.lblInsert_id.Name = "lblInsert_id"
        Me.lblInsert_id.Size = New System.Drawing.Size(183, 19)
        Me.lblInsert_id.TabIndex = 194
        Me.lblInsert_id.Text = "InsertID"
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
        'frmCavity_reduction_open
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 373)
        Me.Controls.Add(Me.gpbCavity_reduction)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(748, 412)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(748, 412)
        Me.Name = "frmCavity_reduction_open"
        Me.Text = "Open Cavities"
        Me.gpbCavity_reduction.ResumeLayout(False)
        Me.gpbCavity_reduction.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbCavity_reduction As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblInsert_id As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents txtEmployee As System.Windows.Forms.TextBox
    Friend WithEvents cmbInsert_id As System.Windows.Forms.ComboBox
    Friend WithEvents btnUse As System.Windows.Forms.Button
    Friend WithEvents lblOld_insert_id As System.Windows.Forms.Label
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents lblReason As System.Windows.Forms.Label
    Friend WithEvents btnOpen_cavity_reason As System.Windows.Forms.Button
    Friend WithEvents btnOpen_cavity_employee As System.Windows.Forms.Button
End Class
