<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucModule_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucModule_settings))
        Me.lblSpecial_function = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeader_module_settings = New System.Windows.Forms.Label()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.txtParameter_name = New DevExpress.XtraEditors.TextEdit()
        Me.txtParameter_value = New DevExpress.XtraEditors.TextEdit()
        Me.lblParameter_name = New DevExpress.XtraEditors.LabelControl()
        Me.lblParameter_value = New DevExpress.XtraEditors.LabelControl()
        Me.gcModule_settings = New DevExpress.XtraGrid.GridControl()
        Me.gvModule_settings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit_module_settings = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbMachines = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbSpecial_function = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParameter_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParameter_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcModule_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvModule_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSpecial_function.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSpecial_function
        '
        Me.lblSpecial_function.Location = New System.Drawing.Point(9, 89)
        Me.lblSpecial_function.Name = "lblSpecial_function"
        Me.lblSpecial_function.Size = New System.Drawing.Size(72, 13)
        Me.lblSpecial_function.TabIndex = 227
        Me.lblSpecial_function.Text = "Specialfunktion"
        '
        'lblHeader_module_settings
        '
        Me.lblHeader_module_settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader_module_settings.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader_module_settings.Name = "lblHeader_module_settings"
        Me.lblHeader_module_settings.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader_module_settings.TabIndex = 0
        Me.lblHeader_module_settings.Text = "Modulinställningar"
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(9, 63)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(32, 13)
        Me.lblMachine.TabIndex = 226
        Me.lblMachine.Text = "Maskin"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader_module_settings)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 225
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
        'txtParameter_name
        '
        Me.txtParameter_name.Location = New System.Drawing.Point(502, 60)
        Me.txtParameter_name.Name = "txtParameter_name"
        Me.txtParameter_name.Size = New System.Drawing.Size(253, 20)
        Me.txtParameter_name.TabIndex = 232
        '
        'txtParameter_value
        '
        Me.txtParameter_value.Location = New System.Drawing.Point(502, 86)
        Me.txtParameter_value.Name = "txtParameter_value"
        Me.txtParameter_value.Size = New System.Drawing.Size(253, 20)
        Me.txtParameter_value.TabIndex = 233
        '
        'lblParameter_name
        '
        Me.lblParameter_name.Location = New System.Drawing.Point(388, 63)
        Me.lblParameter_name.Name = "lblParameter_name"
        Me.lblParameter_name.Size = New System.Drawing.Size(76, 13)
        Me.lblParameter_name.TabIndex = 234
        Me.lblParameter_name.Text = "Parameternamn"
        '
        'lblParameter_value
        '
        Me.lblParameter_value.Location = New System.Drawing.Point(388, 89)
        Me.lblParameter_value.Name = "lblParameter_value"
        Me.lblParameter_value.Size = New System.Drawing.Size(78, 13)
        Me.lblParameter_value.TabIndex = 235
        Me.lblParameter_value.Text = "Parametervärde"
        '
        'gcModule_settings
        '
        Me.gcModule_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcModule_settings.Location = New System.Drawing.Point(3, 112)
        Me.gcModule_settings.MainView = Me.gvModule_settings
        Me.gcModule_settings.Name = "gcModule_settings"
        Me.gcModule_settings.Size = New System.Drawing.Size(839, 364)
        Me.gcModule_settings.TabIndex = 236
        Me.gcModule_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvModule_settings})
        '
        'gvModule_settings
        '
        Me.gvModule_settings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvModule_settings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvModule_settings.GridControl = Me.gcModule_settings
        Me.gvModule_settings.Name = "gvModule_settings"
        Me.gvModule_settings.OptionsBehavior.Editable = False
        Me.gvModule_settings.OptionsView.EnableAppearanceOddRow = True
        Me.gvModule_settings.OptionsView.ShowGroupPanel = False
        '
        'btnEdit_module_settings
        '
        Me.btnEdit_module_settings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_module_settings.Location = New System.Drawing.Point(606, 482)
        Me.btnEdit_module_settings.Name = "btnEdit_module_settings"
        Me.btnEdit_module_settings.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_module_settings.TabIndex = 238
        Me.btnEdit_module_settings.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(687, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 239
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(525, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 237
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(768, 482)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 240
        Me.btnCreate.Text = "Create"
        '
        'cmbMachines
        '
        Me.cmbMachines.Location = New System.Drawing.Point(123, 60)
        Me.cmbMachines.Name = "cmbMachines"
        Me.cmbMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachines.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachines.Size = New System.Drawing.Size(253, 20)
        Me.cmbMachines.TabIndex = 241
        '
        'cmbSpecial_function
        '
        Me.cmbSpecial_function.Location = New System.Drawing.Point(123, 86)
        Me.cmbSpecial_function.Name = "cmbSpecial_function"
        Me.cmbSpecial_function.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSpecial_function.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSpecial_function.Size = New System.Drawing.Size(253, 20)
        Me.cmbSpecial_function.TabIndex = 242
        '
        'ucModule_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmbSpecial_function)
        Me.Controls.Add(Me.cmbMachines)
        Me.Controls.Add(Me.btnEdit_module_settings)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gcModule_settings)
        Me.Controls.Add(Me.lblParameter_value)
        Me.Controls.Add(Me.lblParameter_name)
        Me.Controls.Add(Me.txtParameter_value)
        Me.Controls.Add(Me.txtParameter_name)
        Me.Controls.Add(Me.lblSpecial_function)
        Me.Controls.Add(Me.lblMachine)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucModule_settings"
        Me.Size = New System.Drawing.Size(847, 508)
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParameter_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParameter_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcModule_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvModule_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSpecial_function.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblSpecial_function As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHeader_module_settings As System.Windows.Forms.Label
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents txtParameter_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtParameter_value As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParameter_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblParameter_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcModule_settings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvModule_settings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit_module_settings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbMachines As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbSpecial_function As DevExpress.XtraEditors.ComboBoxEdit
End Class
