<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPlanned_order_text
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.txtText = New DevExpress.XtraEditors.TextEdit()
        Me.cmbPriority = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblText = New DevExpress.XtraEditors.LabelControl()
        Me.lblPriority = New DevExpress.XtraEditors.LabelControl()
        Me.lblCard_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblCard_no_value = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.lblWo_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblWo = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPriority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtText
        '
        Me.txtText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.Location = New System.Drawing.Point(90, 60)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(349, 20)
        Me.txtText.TabIndex = 0
        '
        'cmbPriority
        '
        Me.cmbPriority.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPriority.Location = New System.Drawing.Point(90, 86)
        Me.cmbPriority.Name = "cmbPriority"
        Me.cmbPriority.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPriority.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbPriority.Size = New System.Drawing.Size(349, 20)
        Me.cmbPriority.TabIndex = 1
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(3, 63)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(22, 13)
        Me.lblText.TabIndex = 2
        Me.lblText.Text = "Text"
        '
        'lblPriority
        '
        Me.lblPriority.Location = New System.Drawing.Point(3, 89)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(34, 13)
        Me.lblPriority.TabIndex = 3
        Me.lblPriority.Text = "Priority"
        '
        'lblCard_no
        '
        Me.lblCard_no.Location = New System.Drawing.Point(3, 3)
        Me.lblCard_no.Name = "lblCard_no"
        Me.lblCard_no.Size = New System.Drawing.Size(36, 13)
        Me.lblCard_no.TabIndex = 4
        Me.lblCard_no.Text = "card no"
        '
        'lblCard_no_value
        '
        Me.lblCard_no_value.Location = New System.Drawing.Point(90, 3)
        Me.lblCard_no_value.Name = "lblCard_no_value"
        Me.lblCard_no_value.Size = New System.Drawing.Size(18, 13)
        Me.lblCard_no_value.TabIndex = 5
        Me.lblCard_no_value.Text = "111"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(357, 112)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(82, 25)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        '
        'lblWo_value
        '
        Me.lblWo_value.Location = New System.Drawing.Point(90, 22)
        Me.lblWo_value.Name = "lblWo_value"
        Me.lblWo_value.Size = New System.Drawing.Size(18, 13)
        Me.lblWo_value.TabIndex = 8
        Me.lblWo_value.Text = "111"
        '
        'lblWo
        '
        Me.lblWo.Location = New System.Drawing.Point(3, 22)
        Me.lblWo.Name = "lblWo"
        Me.lblWo.Size = New System.Drawing.Size(36, 13)
        Me.lblWo.TabIndex = 7
        Me.lblWo.Text = "card no"
        '
        'lblPart_no_value
        '
        Me.lblPart_no_value.Location = New System.Drawing.Point(90, 41)
        Me.lblPart_no_value.Name = "lblPart_no_value"
        Me.lblPart_no_value.Size = New System.Drawing.Size(18, 13)
        Me.lblPart_no_value.TabIndex = 10
        Me.lblPart_no_value.Text = "111"
        '
        'lblPart_no
        '
        Me.lblPart_no.Location = New System.Drawing.Point(3, 41)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(36, 13)
        Me.lblPart_no.TabIndex = 9
        Me.lblPart_no.Text = "card no"
        '
        'ucPlanned_order_text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblPart_no_value)
        Me.Controls.Add(Me.lblPart_no)
        Me.Controls.Add(Me.lblWo_value)
        Me.Controls.Add(Me.lblWo)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblCard_no_value)
        Me.Controls.Add(Me.lblCard_no)
        Me.Controls.Add(Me.lblPriority)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.cmbPriority)
        Me.Controls.Add(Me.txtText)
        Me.Name = "ucPlanned_order_text"
        Me.Size = New System.Drawing.Size(442, 166)
        CType(Me.txtText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPriority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbPriority As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPriority As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCard_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCard_no_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblWo_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
End Class
