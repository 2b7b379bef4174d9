<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMachine_priority
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarlo con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachine_priority))
        Me.gpbMachine_priority = New System.Windows.Forms.GroupBox()
        Me.btnMachine_priority_cancel = New System.Windows.Forms.Button()
        Me.btnMachine_priority_save = New System.Windows.Forms.Button()
        Me.lblMachine_priority = New System.Windows.Forms.Label()
        Me.btnMachine_priority_show = New System.Windows.Forms.Button()
        Me.gpbMachine_priority.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbMachine_priority
        '
        Me.gpbMachine_priority.Controls.Add(Me.btnMachine_priority_show)
        Me.gpbMachine_priority.Controls.Add(Me.btnMachine_priority_cancel)
        Me.gpbMachine_priority.Controls.Add(Me.btnMachine_priority_save)
        Me.gpbMachine_priority.Controls.Add(Me.lblMachine_priority)
        Me.gpbMachine_priority.Location = New System.Drawing.Point(3, 4)
        Me.gpbMachine_priority.Name = "gpbMachine_priority"
        Me.gpbMachine_priority.Size = New System.Drawing.Size(383, 145)
        Me.gpbMachine_priority.TabIndex = 84
        Me.gpbMachine_priority.TabStop = False
        Me.gpbMachine_priority.Text = "Change machine priority"
        '
        'btnMachine_priority_cancel
        '
        Me.btnMachine_priority_cancel.Location = New System.Drawing.Point(286, 114)
        Me.btnMachine_priority_cancel.Name = "btnMachine_priority_cancel"
        Me.btnMachine_priority_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_cancel.TabIndex = 86
        Me.btnMachine_priority_cancel.Text = "Cancel"
        Me.btnMachine_priority_cancel.UseVisualStyleBackColor = True
        '
        'btnMachine_priority_save
        '
        Me.btnMachine_priority_save.Location = New System.Drawing.Point(190, 114)
        Me.btnMachine_priority_save.Name = "btnMachine_priority_save"
        Me.btnMachine_priority_save.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_save.TabIndex = 85
        Me.btnMachine_priority_save.Text = "Save"
        Me.btnMachine_priority_save.UseVisualStyleBackColor = True
        '
        'lblMachine_priority
        '
        Me.lblMachine_priority.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_priority.Location = New System.Drawing.Point(6, 30)
        Me.lblMachine_priority.Name = "lblMachine_priority"
        Me.lblMachine_priority.Size = New System.Drawing.Size(134, 19)
        Me.lblMachine_priority.TabIndex = 83
        Me.lblMachine_priority.Text = "Machine priority"
        '
        'btnMachine_priority_show
        '
        Me.btnMachine_priority_show.Location = New System.Drawing.Point(6, 114)
        Me.btnMachine_priority_show.Name = "btnMachine_priority_show"
        Me.btnMachine_priority_show.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_show.TabIndex = 87
        Me.btnMachine_priority_show.Text = "Show"
        Me.btnMachine_priority_show.UseVisualStyleBackColor = True
        '
        'frmMachine_priority
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 158)
        Me.Controls.Add(Me.gpbMachine_priority)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMachine_priority"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Machine priority"
        Me.gpbMachine_priority.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbMachine_priority As System.Windows.Forms.GroupBox
    Friend WithEvents btnMachine_priority_cancel As System.Windows.Forms.Button
    Friend WithEvents btnMachine_priority_save As System.Windows.Forms.Button
    Friend WithEvents lblMachine_priority As System.Windows.Forms.Label
    Friend WithEvents btnMachine_priority_show As System.Windows.Forms.Button
    Friend WithEvents cmbMachine_priority As System.Windows.Forms.ComboBox
End Class
