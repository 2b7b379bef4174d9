<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssign_part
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssign_part))
        Me.lblPart_no = New System.Windows.Forms.Label()
        Me.cbxPart_no = New System.Windows.Forms.ComboBox()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cbxMachines = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lblPart_no
        '
        Me.lblPart_no.AutoSize = True
        Me.lblPart_no.Location = New System.Drawing.Point(33, 9)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(44, 13)
        Me.lblPart_no.TabIndex = 0
        Me.lblPart_no.Text = "Part no:"
        '
        'cbxPart_no
        '
        Me.cbxPart_no.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxPart_no.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPart_no.FormattingEnabled = True
        Me.cbxPart_no.Location = New System.Drawing.Point(94, 6)
        Me.cbxPart_no.Name = "cbxPart_no"
        Me.cbxPart_no.Size = New System.Drawing.Size(195, 21)
        Me.cbxPart_no.TabIndex = 1
        '
        'lblMachine_id
        '
        Me.lblMachine_id.AutoSize = True
        Me.lblMachine_id.Location = New System.Drawing.Point(12, 39)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(65, 13)
        Me.lblMachine_id.TabIndex = 2
        Me.lblMachine_id.Text = "Machine ID:"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(214, 65)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(15, 65)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbxMachines
        '
        Me.cbxMachines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxMachines.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxMachines.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxMachines.FormattingEnabled = True
        Me.cbxMachines.Location = New System.Drawing.Point(94, 36)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Size = New System.Drawing.Size(195, 21)
        Me.cbxMachines.TabIndex = 6
        '
        'frmAssign_part
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(298, 99)
        Me.Controls.Add(Me.cbxMachines)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblMachine_id)
        Me.Controls.Add(Me.cbxPart_no)
        Me.Controls.Add(Me.lblPart_no)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(314, 138)
        Me.MinimumSize = New System.Drawing.Size(314, 138)
        Me.Name = "frmAssign_part"
        Me.Text = "Assign part"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPart_no As System.Windows.Forms.Label
    Friend WithEvents cbxPart_no As System.Windows.Forms.ComboBox
    Friend WithEvents lblMachine_id As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbxMachines As System.Windows.Forms.ComboBox
End Class
