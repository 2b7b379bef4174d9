<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRecipes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucRecipes))
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.gcRecipes = New DevExpress.XtraGrid.GridControl()
        Me.gvRecipes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtRecipe_id = New DevExpress.XtraEditors.TextEdit()
        Me.lblRecipe_id = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPart_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPart_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPriority = New DevExpress.XtraEditors.LabelControl()
        Me.sePriority = New DevExpress.XtraEditors.SpinEdit()
        Me.lblActive = New DevExpress.XtraEditors.LabelControl()
        Me.ceActive = New DevExpress.XtraEditors.CheckEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwDataloader = New System.ComponentModel.BackgroundWorker()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.cmbMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRecipes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRecipes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecipe_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePriority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.gpbHeader.Size = New System.Drawing.Size(691, 41)
        Me.gpbHeader.TabIndex = 158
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
        Me.lblHeader.Text = "Header"
        '
        'gcRecipes
        '
        Me.gcRecipes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcRecipes.Location = New System.Drawing.Point(3, 128)
        Me.gcRecipes.MainView = Me.gvRecipes
        Me.gcRecipes.Name = "gcRecipes"
        Me.gcRecipes.Size = New System.Drawing.Size(691, 288)
        Me.gcRecipes.TabIndex = 159
        Me.gcRecipes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRecipes})
        '
        'gvRecipes
        '
        Me.gvRecipes.GridControl = Me.gcRecipes
        Me.gvRecipes.Name = "gvRecipes"
        Me.gvRecipes.OptionsBehavior.Editable = False
        Me.gvRecipes.OptionsView.ShowGroupPanel = False
        '
        'txtRecipe_id
        '
        Me.txtRecipe_id.Location = New System.Drawing.Point(92, 50)
        Me.txtRecipe_id.Name = "txtRecipe_id"
        Me.txtRecipe_id.Properties.MaxLength = 30
        Me.txtRecipe_id.Size = New System.Drawing.Size(193, 20)
        Me.txtRecipe_id.TabIndex = 1
        '
        'lblRecipe_id
        '
        Me.lblRecipe_id.Location = New System.Drawing.Point(8, 53)
        Me.lblRecipe_id.Name = "lblRecipe_id"
        Me.lblRecipe_id.Size = New System.Drawing.Size(43, 13)
        Me.lblRecipe_id.TabIndex = 161
        Me.lblRecipe_id.Text = "RecipeID"
        '
        'cmbPart_type
        '
        Me.cmbPart_type.Location = New System.Drawing.Point(92, 76)
        Me.cmbPart_type.Name = "cmbPart_type"
        Me.cmbPart_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPart_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPart_type.Size = New System.Drawing.Size(193, 20)
        Me.cmbPart_type.TabIndex = 2
        '
        'lblPart_type
        '
        Me.lblPart_type.Location = New System.Drawing.Point(8, 79)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(45, 13)
        Me.lblPart_type.TabIndex = 163
        Me.lblPart_type.Text = "part type"
        '
        'lblPart_no
        '
        Me.lblPart_no.Location = New System.Drawing.Point(8, 105)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(35, 13)
        Me.lblPart_no.TabIndex = 165
        Me.lblPart_no.Text = "part no"
        '
        'cmbPart_no
        '
        Me.cmbPart_no.Location = New System.Drawing.Point(92, 102)
        Me.cmbPart_no.Name = "cmbPart_no"
        Me.cmbPart_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPart_no.Size = New System.Drawing.Size(193, 20)
        Me.cmbPart_no.TabIndex = 3
        '
        'lblPriority
        '
        Me.lblPriority.Location = New System.Drawing.Point(362, 79)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(34, 13)
        Me.lblPriority.TabIndex = 166
        Me.lblPriority.Text = "priority"
        '
        'sePriority
        '
        Me.sePriority.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sePriority.Location = New System.Drawing.Point(429, 76)
        Me.sePriority.Name = "sePriority"
        Me.sePriority.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePriority.Properties.IsFloatValue = False
        Me.sePriority.Properties.Mask.EditMask = "N00"
        Me.sePriority.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.sePriority.Size = New System.Drawing.Size(193, 20)
        Me.sePriority.TabIndex = 4
        '
        'lblActive
        '
        Me.lblActive.Location = New System.Drawing.Point(362, 105)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(30, 13)
        Me.lblActive.TabIndex = 168
        Me.lblActive.Text = "Active"
        '
        'ceActive
        '
        Me.ceActive.Location = New System.Drawing.Point(429, 103)
        Me.ceActive.Name = "ceActive"
        Me.ceActive.Properties.Caption = ""
        Me.ceActive.Size = New System.Drawing.Size(75, 19)
        Me.ceActive.TabIndex = 5
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(376, 422)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(619, 422)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 9
        Me.btnCreate.Text = "Create"
        '
        'bgwDataloader
        '
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(538, 422)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "Update"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(457, 422)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "Edit"
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(362, 53)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(39, 13)
        Me.lblMachine.TabIndex = 170
        Me.lblMachine.Text = "Machine"
        '
        'cmbMachine
        '
        Me.cmbMachine.Location = New System.Drawing.Point(429, 50)
        Me.cmbMachine.Name = "cmbMachine"
        Me.cmbMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine.Size = New System.Drawing.Size(193, 20)
        Me.cmbMachine.TabIndex = 169
        '
        'ucRecipes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblMachine)
        Me.Controls.Add(Me.cmbMachine)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.ceActive)
        Me.Controls.Add(Me.lblActive)
        Me.Controls.Add(Me.sePriority)
        Me.Controls.Add(Me.lblPriority)
        Me.Controls.Add(Me.lblPart_no)
        Me.Controls.Add(Me.cmbPart_no)
        Me.Controls.Add(Me.lblPart_type)
        Me.Controls.Add(Me.cmbPart_type)
        Me.Controls.Add(Me.lblRecipe_id)
        Me.Controls.Add(Me.txtRecipe_id)
        Me.Controls.Add(Me.gcRecipes)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucRecipes"
        Me.Size = New System.Drawing.Size(697, 448)
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRecipes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRecipes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecipe_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePriority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents gcRecipes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvRecipes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtRecipe_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRecipe_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPart_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPart_no As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPriority As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sePriority As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblActive As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwDataloader As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbMachine As DevExpress.XtraEditors.ComboBoxEdit
End Class
