<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFensavoStepperItemQuantity
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tlbQuantity = New System.Windows.Forms.TableLayoutPanel()
        Me.seQuantity = New DevExpress.XtraEditors.SpinEdit()
        Me.tlbQuantity.SuspendLayout()
        CType(Me.seQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlbQuantity
        '
        Me.tlbQuantity.ColumnCount = 1
        Me.tlbQuantity.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlbQuantity.Controls.Add(Me.seQuantity, 0, 0)
        Me.tlbQuantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlbQuantity.Location = New System.Drawing.Point(0, 0)
        Me.tlbQuantity.Name = "tlbQuantity"
        Me.tlbQuantity.RowCount = 2
        Me.tlbQuantity.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tlbQuantity.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlbQuantity.Size = New System.Drawing.Size(150, 150)
        Me.tlbQuantity.TabIndex = 1
        '
        'seQuantity
        '
        Me.seQuantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seQuantity.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seQuantity.Location = New System.Drawing.Point(3, 3)
        Me.seQuantity.Name = "seQuantity"
        Me.seQuantity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seQuantity.Properties.Appearance.Options.UseFont = True
        Me.seQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.seQuantity.Size = New System.Drawing.Size(144, 38)
        Me.seQuantity.TabIndex = 0
        '
        'ucFensavoStepperItemQuantity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlbQuantity)
        Me.Name = "ucFensavoStepperItemQuantity"
        Me.tlbQuantity.ResumeLayout(False)
        CType(Me.seQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlbQuantity As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents seQuantity As DevExpress.XtraEditors.SpinEdit
End Class
