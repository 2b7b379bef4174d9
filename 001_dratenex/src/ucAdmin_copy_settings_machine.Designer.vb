<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_copy_settings_machine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_copy_settings_machine))
        Me.gpbMain = New System.Windows.Forms.GroupBox
        Me.cmbMachines_to = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cmbeSettings_machine = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cmbMachines_from = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblMachine_to = New DevExpress.XtraEditors.LabelControl
        Me.gpbHeader = New System.Windows.Forms.GroupBox
        Me.picParts = New System.Windows.Forms.PictureBox
        Me.lblCopy_settings_machine = New System.Windows.Forms.Label
        Me.lblMachine_setting = New DevExpress.XtraEditors.LabelControl
        Me.lblMachine_from = New DevExpress.XtraEditors.LabelControl
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.gpbMain.SuspendLayout()
        CType(Me.cmbMachines_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbeSettings_machine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachines_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.cmbMachines_to)
        Me.gpbMain.Controls.Add(Me.cmbeSettings_machine)
        Me.gpbMain.Controls.Add(Me.cmbMachines_from)
        Me.gpbMain.Controls.Add(Me.lblMachine_to)
        Me.gpbMain.Controls.Add(Me.gpbHeader)
        Me.gpbMain.Controls.Add(Me.lblMachine_setting)
        Me.gpbMain.Controls.Add(Me.lblMachine_from)
        Me.gpbMain.Location = New System.Drawing.Point(0, 5)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(424, 184)
        Me.gpbMain.TabIndex = 3
        Me.gpbMain.TabStop = False
        '
        'cmbMachines_to
        '
        Me.cmbMachines_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMachines_to.Location = New System.Drawing.Point(218, 69)
        Me.cmbMachines_to.Name = "cmbMachines_to"
        Me.cmbMachines_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachines_to.Size = New System.Drawing.Size(200, 20)
        Me.cmbMachines_to.TabIndex = 2
        '
        'cmbeSettings_machine
        '
        Me.cmbeSettings_machine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbeSettings_machine.Location = New System.Drawing.Point(10, 135)
        Me.cmbeSettings_machine.Name = "cmbeSettings_machine"
        Me.cmbeSettings_machine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbeSettings_machine.Size = New System.Drawing.Size(408, 20)
        Me.cmbeSettings_machine.TabIndex = 3
        '
        'cmbMachines_from
        '
        Me.cmbMachines_from.Location = New System.Drawing.Point(10, 69)
        Me.cmbMachines_from.Name = "cmbMachines_from"
        Me.cmbMachines_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachines_from.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachines_from.Size = New System.Drawing.Size(200, 20)
        Me.cmbMachines_from.TabIndex = 1
        '
        'lblMachine_to
        '
        Me.lblMachine_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMachine_to.Appearance.Options.UseTextOptions = True
        Me.lblMachine_to.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMachine_to.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMachine_to.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMachine_to.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_to.Location = New System.Drawing.Point(218, 43)
        Me.lblMachine_to.Name = "lblMachine_to"
        Me.lblMachine_to.Size = New System.Drawing.Size(61, 24)
        Me.lblMachine_to.TabIndex = 228
        Me.lblMachine_to.Text = "Till Machine:"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblCopy_settings_machine)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(423, 41)
        Me.gpbHeader.TabIndex = 226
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
        'lblCopy_settings_machine
        '
        Me.lblCopy_settings_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopy_settings_machine.Location = New System.Drawing.Point(34, 10)
        Me.lblCopy_settings_machine.Name = "lblCopy_settings_machine"
        Me.lblCopy_settings_machine.Size = New System.Drawing.Size(359, 20)
        Me.lblCopy_settings_machine.TabIndex = 0
        Me.lblCopy_settings_machine.Text = "Copy settings machine"
        '
        'lblMachine_setting
        '
        Me.lblMachine_setting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMachine_setting.Location = New System.Drawing.Point(15, 116)
        Me.lblMachine_setting.Name = "lblMachine_setting"
        Me.lblMachine_setting.Size = New System.Drawing.Size(75, 13)
        Me.lblMachine_setting.TabIndex = 5
        Me.lblMachine_setting.Text = "Machine setting"
        '
        'lblMachine_from
        '
        Me.lblMachine_from.Appearance.Options.UseTextOptions = True
        Me.lblMachine_from.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMachine_from.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMachine_from.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMachine_from.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_from.Location = New System.Drawing.Point(10, 45)
        Me.lblMachine_from.Name = "lblMachine_from"
        Me.lblMachine_from.Size = New System.Drawing.Size(75, 20)
        Me.lblMachine_from.TabIndex = 1
        Me.lblMachine_from.Text = "Från Machine:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(310, 195)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Avbryt"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(192, 195)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Spara"
        '
        'ucAdmin_copy_settings_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbMain)
        Me.Name = "ucAdmin_copy_settings_machine"
        Me.Size = New System.Drawing.Size(425, 221)
        Me.gpbMain.ResumeLayout(False)
        Me.gpbMain.PerformLayout()
        CType(Me.cmbMachines_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbeSettings_machine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachines_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbMain As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_setting As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_from As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblCopy_settings_machine As System.Windows.Forms.Label
    Friend WithEvents lblMachine_to As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbeSettings_machine As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cmbMachines_from As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbMachines_to As DevExpress.XtraEditors.CheckedComboBoxEdit
End Class
