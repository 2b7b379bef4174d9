<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSite
    Inherits DevExpress.XtraEditors.XtraForm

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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSite))
        Me.gpbSite = New System.Windows.Forms.GroupBox()
        Me.btnSite_cancel = New System.Windows.Forms.Button()
        Me.btnSite_choose = New System.Windows.Forms.Button()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.cmbSite = New System.Windows.Forms.ComboBox()
        Me.gpbSite.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbSite
        '
        Me.gpbSite.Controls.Add(Me.btnSite_cancel)
        Me.gpbSite.Controls.Add(Me.btnSite_choose)
        Me.gpbSite.Controls.Add(Me.lblSite)
        Me.gpbSite.Controls.Add(Me.cmbSite)
        Me.gpbSite.Location = New System.Drawing.Point(3, 12)
        Me.gpbSite.Name = "gpbSite"
        Me.gpbSite.Size = New System.Drawing.Size(383, 145)
        Me.gpbSite.TabIndex = 84
        Me.gpbSite.TabStop = False
        Me.gpbSite.Text = "Chose site"
        '
        'btnSite_cancel
        '
        Me.btnSite_cancel.Location = New System.Drawing.Point(286, 114)
        Me.btnSite_cancel.Name = "btnSite_cancel"
        Me.btnSite_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnSite_cancel.TabIndex = 86
        Me.btnSite_cancel.Text = "Cancel"
        Me.btnSite_cancel.UseVisualStyleBackColor = True
        '
        'btnSite_choose
        '
        Me.btnSite_choose.Location = New System.Drawing.Point(190, 114)
        Me.btnSite_choose.Name = "btnSite_choose"
        Me.btnSite_choose.Size = New System.Drawing.Size(90, 25)
        Me.btnSite_choose.TabIndex = 85
        Me.btnSite_choose.Text = "Choose"
        Me.btnSite_choose.UseVisualStyleBackColor = True
        '
        'lblSite
        '
        Me.lblSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(6, 30)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(134, 19)
        Me.lblSite.TabIndex = 83
        Me.lblSite.Text = "Site"
        '
        'cmbSite
        '
        Me.cmbSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSite.FormattingEnabled = True
        Me.cmbSite.Location = New System.Drawing.Point(146, 29)
        Me.cmbSite.Name = "cmbSite"
        Me.cmbSite.Size = New System.Drawing.Size(230, 21)
        Me.cmbSite.TabIndex = 1
        '
        'frmSite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 168)
        Me.Controls.Add(Me.gpbSite)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSite"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Site"
        Me.gpbSite.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbSite As System.Windows.Forms.GroupBox
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents cmbSite As System.Windows.Forms.ComboBox
    Friend WithEvents btnSite_cancel As System.Windows.Forms.Button
    Friend WithEvents btnSite_choose As System.Windows.Forms.Button
End Class
