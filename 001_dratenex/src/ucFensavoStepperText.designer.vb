<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavoStepperText
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Vorm overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Vereist door de Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    'Opmerking: de volgende procedure is vereist door de Windows Form-Designer
    'Kan worden gewijzigd met gebruik van de Windows Form-Designer.  
    'Wijzig deze procedure niet met de code-editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlbQuantity = New System.Windows.Forms.TableLayoutPanel()
        Me.txtEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.tlbQuantity.SuspendLayout()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlbQuantity
        '
        Me.tlbQuantity.ColumnCount = 1
        Me.tlbQuantity.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlbQuantity.Controls.Add(Me.txtEmployee, 0, 0)
        Me.tlbQuantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlbQuantity.Location = New System.Drawing.Point(0, 0)
        Me.tlbQuantity.Name = "tlbQuantity"
        Me.tlbQuantity.RowCount = 2
        Me.tlbQuantity.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tlbQuantity.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlbQuantity.Size = New System.Drawing.Size(150, 150)
        Me.tlbQuantity.TabIndex = 2
        '
        'txtEmployee
        '
        Me.txtEmployee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmployee.EditValue = ""
        Me.txtEmployee.Location = New System.Drawing.Point(3, 3)
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.txtEmployee.Properties.Appearance.Options.UseFont = True
        Me.txtEmployee.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEmployee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtEmployee.Size = New System.Drawing.Size(144, 38)
        Me.txtEmployee.TabIndex = 1
        '
        'ucFensavoStepperText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlbQuantity)
        Me.Name = "ucFensavoStepperText"
        Me.tlbQuantity.ResumeLayout(False)
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlbQuantity As TableLayoutPanel
    Friend WithEvents txtEmployee As DevExpress.XtraEditors.TextEdit
End Class
