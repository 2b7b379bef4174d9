<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReportViewerLayoutChooser
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbxLayouts = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.cbxLayouts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbxLayouts
        '
        Me.cbxLayouts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLayouts.Location = New System.Drawing.Point(0, 0)
        Me.cbxLayouts.Name = "cbxLayouts"
        Me.cbxLayouts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxLayouts.Size = New System.Drawing.Size(248, 20)
        Me.cbxLayouts.TabIndex = 1
        '
        'ucReportViewerLayoutChooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.cbxLayouts)
        Me.Name = "ucReportViewerLayoutChooser"
        Me.Size = New System.Drawing.Size(248, 21)
        CType(Me.cbxLayouts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbxLayouts As DevExpress.XtraEditors.ComboBoxEdit
End Class
