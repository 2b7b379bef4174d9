<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUser_input_text
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUser_input_text))
        Me.tabpString = New DevExpress.XtraTab.XtraTabPage()
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDescription_string = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.tabInput_type = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpInteger = New DevExpress.XtraTab.XtraTabPage()
        Me.seInteger = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDescription_integer = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK_integer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel_integer = New DevExpress.XtraEditors.SimpleButton()
        Me.tabpString.SuspendLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabInput_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInput_type.SuspendLayout()
        Me.tabpInteger.SuspendLayout()
        CType(Me.seInteger.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabpString
        '
        Me.tabpString.Controls.Add(Me.txtInput)
        Me.tabpString.Controls.Add(Me.btnOk)
        Me.tabpString.Controls.Add(Me.lblDescription_string)
        Me.tabpString.Controls.Add(Me.btnCancel)
        Me.tabpString.Name = "tabpString"
        Me.tabpString.Size = New System.Drawing.Size(335, 63)
        Me.tabpString.Text = "string"
        '
        'txtInput
        '
        Me.txtInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInput.Location = New System.Drawing.Point(95, 8)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(233, 20)
        Me.txtInput.TabIndex = 6
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(245, 34)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(83, 20)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "OK"
        '
        'lblDescription_string
        '
        Me.lblDescription_string.Location = New System.Drawing.Point(7, 11)
        Me.lblDescription_string.Name = "lblDescription_string"
        Me.lblDescription_string.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription_string.TabIndex = 7
        Me.lblDescription_string.Text = "Description"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(7, 34)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(82, 20)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'tabInput_type
        '
        Me.tabInput_type.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabInput_type.Location = New System.Drawing.Point(0, -3)
        Me.tabInput_type.Name = "tabInput_type"
        Me.tabInput_type.SelectedTabPage = Me.tabpString
        Me.tabInput_type.Size = New System.Drawing.Size(341, 91)
        Me.tabInput_type.TabIndex = 4
        Me.tabInput_type.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpString, Me.tabpInteger})
        '
        'tabpInteger
        '
        Me.tabpInteger.Controls.Add(Me.seInteger)
        Me.tabpInteger.Controls.Add(Me.lblDescription_integer)
        Me.tabpInteger.Controls.Add(Me.btnOK_integer)
        Me.tabpInteger.Controls.Add(Me.btnCancel_integer)
        Me.tabpInteger.Name = "tabpInteger"
        Me.tabpInteger.Size = New System.Drawing.Size(335, 63)
        Me.tabpInteger.Text = "integer"
        '
        'seInteger
        '
        Me.seInteger.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seInteger.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seInteger.Location = New System.Drawing.Point(108, 9)
        Me.seInteger.Name = "seInteger"
        Me.seInteger.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seInteger.Properties.IsFloatValue = False
        Me.seInteger.Properties.Mask.EditMask = "N00"
        Me.seInteger.Size = New System.Drawing.Size(216, 20)
        Me.seInteger.TabIndex = 9
        '
        'lblDescription_integer
        '
        Me.lblDescription_integer.Location = New System.Drawing.Point(11, 12)
        Me.lblDescription_integer.Name = "lblDescription_integer"
        Me.lblDescription_integer.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription_integer.TabIndex = 8
        Me.lblDescription_integer.Text = "Description"
        '
        'btnOK_integer
        '
        Me.btnOK_integer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK_integer.Location = New System.Drawing.Point(241, 35)
        Me.btnOK_integer.Name = "btnOK_integer"
        Me.btnOK_integer.Size = New System.Drawing.Size(83, 20)
        Me.btnOK_integer.TabIndex = 7
        Me.btnOK_integer.Text = "OK"
        '
        'btnCancel_integer
        '
        Me.btnCancel_integer.Location = New System.Drawing.Point(3, 35)
        Me.btnCancel_integer.Name = "btnCancel_integer"
        Me.btnCancel_integer.Size = New System.Drawing.Size(82, 20)
        Me.btnCancel_integer.TabIndex = 6
        Me.btnCancel_integer.Text = "Cancel"
        '
        'frmUser_input_text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 83)
        Me.Controls.Add(Me.tabInput_type)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUser_input_text"
        Me.Text = "frmUser_input_string"
        Me.tabpString.ResumeLayout(False)
        Me.tabpString.PerformLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabInput_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInput_type.ResumeLayout(False)
        Me.tabpInteger.ResumeLayout(False)
        Me.tabpInteger.PerformLayout()
        CType(Me.seInteger.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabpString As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtInput As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDescription_string As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabInput_type As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpInteger As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblDescription_integer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOK_integer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel_integer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents seInteger As DevExpress.XtraEditors.SpinEdit
End Class
