<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOpc_item_selection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpc_item_selection))
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeOpc_item = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOpc_item = New DevExpress.XtraEditors.LabelControl()
        CType(Me.cbeOpc_item.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(266, 38)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 38)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'cbeOpc_item
        '
        Me.cbeOpc_item.Location = New System.Drawing.Point(113, 12)
        Me.cbeOpc_item.Name = "cbeOpc_item"
        Me.cbeOpc_item.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeOpc_item.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeOpc_item.Size = New System.Drawing.Size(228, 20)
        Me.cbeOpc_item.TabIndex = 2
        '
        'lblOpc_item
        '
        Me.lblOpc_item.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOpc_item.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOpc_item.Location = New System.Drawing.Point(12, 15)
        Me.lblOpc_item.Name = "lblOpc_item"
        Me.lblOpc_item.Size = New System.Drawing.Size(95, 13)
        Me.lblOpc_item.TabIndex = 3
        Me.lblOpc_item.Text = "OPC-Item:"
        '
        'frmOpc_item_selection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 72)
        Me.Controls.Add(Me.lblOpc_item)
        Me.Controls.Add(Me.cbeOpc_item)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(369, 111)
        Me.MaximumSize = New System.Drawing.Size(369, 111)
        Me.Name = "frmOpc_item_selection"
        Me.Text = "OPC-Item"
        CType(Me.cbeOpc_item.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbeOpc_item As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOpc_item As DevExpress.XtraEditors.LabelControl
End Class
