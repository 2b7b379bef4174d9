<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBundleQuantity
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.seQuantity = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.seQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(101, 38)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(182, 38)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 6
        Me.btnCreate.Text = "Create"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.Location = New System.Drawing.Point(12, 15)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(104, 13)
        Me.lblQuantity.TabIndex = 4
        Me.lblQuantity.Text = "planerat antal i bunt"
        '
        'seQuantity
        '
        Me.seQuantity.EditValue = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.seQuantity.Location = New System.Drawing.Point(134, 12)
        Me.seQuantity.Name = "seQuantity"
        Me.seQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity.Properties.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.seQuantity.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.seQuantity.Size = New System.Drawing.Size(123, 20)
        Me.seQuantity.TabIndex = 8
        '
        'frmBundleQuantity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 67)
        Me.Controls.Add(Me.seQuantity)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.lblQuantity)
        Me.IconOptions.Image = Global.dratenex.My.Resources.Resources.fensavo_icon
        Me.Name = "frmBundleQuantity"
        Me.Text = "frmBundleQuantity"
        CType(Me.seQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblQuantity As Label
    Friend WithEvents seQuantity As DevExpress.XtraEditors.SpinEdit
End Class
