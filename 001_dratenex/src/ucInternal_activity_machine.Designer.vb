<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activity_machine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activity_machine))
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.cbxMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.lbxType = New DevExpress.XtraEditors.ListBoxControl()
        Me.lbxMachine = New DevExpress.XtraEditors.ListBoxControl()
        Me.gcType = New DevExpress.XtraEditors.GroupControl()
        Me.gcMachine = New DevExpress.XtraEditors.GroupControl()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbxType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbxMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcType.SuspendLayout()
        CType(Me.gcMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMachine.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(653, 41)
        Me.gpbHeader.TabIndex = 157
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        '
        'cbxMachine
        '
        Me.cbxMachine.Location = New System.Drawing.Point(75, 50)
        Me.cbxMachine.Name = "cbxMachine"
        Me.cbxMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxMachine.Size = New System.Drawing.Size(242, 20)
        Me.cbxMachine.TabIndex = 158
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(3, 53)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(39, 13)
        Me.lblMachine.TabIndex = 159
        Me.lblMachine.Text = "Machine"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(578, 438)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 163
        Me.btnUpdate.Text = "Update"
        '
        'lbxType
        '
        Me.lbxType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxType.Location = New System.Drawing.Point(5, 23)
        Me.lbxType.Name = "lbxType"
        Me.lbxType.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbxType.Size = New System.Drawing.Size(312, 333)
        Me.lbxType.TabIndex = 165
        '
        'lbxMachine
        '
        Me.lbxMachine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxMachine.Location = New System.Drawing.Point(5, 23)
        Me.lbxMachine.Name = "lbxMachine"
        Me.lbxMachine.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbxMachine.Size = New System.Drawing.Size(312, 333)
        Me.lbxMachine.TabIndex = 166
        '
        'gcType
        '
        Me.gcType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcType.Controls.Add(Me.lbxType)
        Me.gcType.Location = New System.Drawing.Point(3, 76)
        Me.gcType.Name = "gcType"
        Me.gcType.Size = New System.Drawing.Size(322, 361)
        Me.gcType.TabIndex = 167
        Me.gcType.Text = "GroupControl1"
        '
        'gcMachine
        '
        Me.gcMachine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcMachine.Controls.Add(Me.lbxMachine)
        Me.gcMachine.Location = New System.Drawing.Point(331, 76)
        Me.gcMachine.Name = "gcMachine"
        Me.gcMachine.Size = New System.Drawing.Size(322, 361)
        Me.gcMachine.TabIndex = 166
        Me.gcMachine.Text = "GroupControl2"
        '
        'ucInternal_activity_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcMachine)
        Me.Controls.Add(Me.gcType)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblMachine)
        Me.Controls.Add(Me.cbxMachine)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucInternal_activity_machine"
        Me.Size = New System.Drawing.Size(659, 469)
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbxType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbxMachine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcType.ResumeLayout(False)
        CType(Me.gcMachine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMachine.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents cbxMachine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbxType As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lbxMachine As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents gcType As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcMachine As DevExpress.XtraEditors.GroupControl
End Class
