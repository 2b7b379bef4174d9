<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_general_company_settings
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_general_company_settings))
        Me.gcGeneral_company_settings = New DevExpress.XtraGrid.GridControl()
        Me.gvGeneral_company_settings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtTable_name = New DevExpress.XtraEditors.TextEdit()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.txtField_name = New DevExpress.XtraEditors.TextEdit()
        Me.lblValue = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager(Me.components)
        Me.lblField_name = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeader_general_company_settings = New System.Windows.Forms.Label()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblTable_name = New DevExpress.XtraEditors.LabelControl()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gcGeneral_company_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGeneral_company_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTable_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcGeneral_company_settings
        '
        Me.gcGeneral_company_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcGeneral_company_settings.Location = New System.Drawing.Point(3, 112)
        Me.gcGeneral_company_settings.MainView = Me.gvGeneral_company_settings
        Me.gcGeneral_company_settings.Name = "gcGeneral_company_settings"
        Me.gcGeneral_company_settings.Size = New System.Drawing.Size(839, 364)
        Me.gcGeneral_company_settings.TabIndex = 230
        Me.gcGeneral_company_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGeneral_company_settings})
        '
        'gvGeneral_company_settings
        '
        Me.gvGeneral_company_settings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvGeneral_company_settings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvGeneral_company_settings.GridControl = Me.gcGeneral_company_settings
        Me.gvGeneral_company_settings.Name = "gvGeneral_company_settings"
        Me.gvGeneral_company_settings.OptionsBehavior.Editable = False
        Me.gvGeneral_company_settings.OptionsView.EnableAppearanceOddRow = True
        Me.gvGeneral_company_settings.OptionsView.ShowGroupPanel = False
        '
        'txtTable_name
        '
        Me.txtTable_name.Location = New System.Drawing.Point(123, 86)
        Me.txtTable_name.Name = "txtTable_name"
        Me.txtTable_name.Properties.MaxLength = 100
        Me.txtTable_name.Size = New System.Drawing.Size(253, 20)
        Me.txtTable_name.TabIndex = 229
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
        'txtField_name
        '
        Me.txtField_name.Location = New System.Drawing.Point(123, 60)
        Me.txtField_name.Name = "txtField_name"
        Me.txtField_name.Properties.MaxLength = 100
        Me.txtField_name.Size = New System.Drawing.Size(253, 20)
        Me.txtField_name.TabIndex = 228
        '
        'lblValue
        '
        Me.lblValue.Location = New System.Drawing.Point(395, 63)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(26, 13)
        Me.lblValue.TabIndex = 227
        Me.lblValue.Text = "Value"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(606, 482)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 222
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(525, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 223
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(687, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 221
        Me.btnDelete.Text = "Delete"
        '
        'lblField_name
        '
        Me.lblField_name.Location = New System.Drawing.Point(9, 63)
        Me.lblField_name.Name = "lblField_name"
        Me.lblField_name.Size = New System.Drawing.Size(51, 13)
        Me.lblField_name.TabIndex = 226
        Me.lblField_name.Text = "Field name"
        '
        'lblHeader_general_company_settings
        '
        Me.lblHeader_general_company_settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader_general_company_settings.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader_general_company_settings.Name = "lblHeader_general_company_settings"
        Me.lblHeader_general_company_settings.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader_general_company_settings.TabIndex = 0
        Me.lblHeader_general_company_settings.Text = "General company settings"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader_general_company_settings)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 225
        Me.gpbHeader.TabStop = False
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(768, 482)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 224
        Me.btnCreate.Text = "Create"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(509, 60)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.MaxLength = 100
        Me.txtValue.Size = New System.Drawing.Size(253, 20)
        Me.txtValue.TabIndex = 231
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(509, 86)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.MaxLength = 200
        Me.txtDescription.Size = New System.Drawing.Size(253, 20)
        Me.txtDescription.TabIndex = 232
        '
        'lblTable_name
        '
        Me.lblTable_name.Location = New System.Drawing.Point(9, 89)
        Me.lblTable_name.Name = "lblTable_name"
        Me.lblTable_name.Size = New System.Drawing.Size(55, 13)
        Me.lblTable_name.TabIndex = 233
        Me.lblTable_name.Text = "Table name"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(395, 89)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription.TabIndex = 234
        Me.lblDescription.Text = "Description"
        '
        'ucAdmin_general_company_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblTable_name)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.gcGeneral_company_settings)
        Me.Controls.Add(Me.txtTable_name)
        Me.Controls.Add(Me.txtField_name)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblField_name)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnCreate)
        Me.Name = "ucAdmin_general_company_settings"
        Me.Size = New System.Drawing.Size(847, 508)
        CType(Me.gcGeneral_company_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGeneral_company_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTable_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gcGeneral_company_settings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGeneral_company_settings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtTable_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents picParts As PictureBox
    Friend WithEvents txtField_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents lblField_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHeader_general_company_settings As Label
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTable_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
End Class
