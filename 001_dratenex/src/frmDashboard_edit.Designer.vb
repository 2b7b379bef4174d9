<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard_edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard_edit))
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.gcDashboards = New DevExpress.XtraGrid.GridControl()
        Me.gvDashboards = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear_startfile = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.cbxFor_all_users = New DevExpress.XtraEditors.CheckEdit()
        Me.btnShow_dashboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelect_machine = New DevExpress.XtraEditors.SimpleButton()
        Me.lblBackground_color = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBackground_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblBackground_image = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBackground_image = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        Me.cmbSkin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSkin = New DevExpress.XtraEditors.LabelControl()
        Me.btnClone = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDashboards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDashboards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFor_all_users.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBackground_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBackground_image.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSkin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(100, 9)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(296, 20)
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(12, 12)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(26, 13)
        Me.lblName.TabIndex = 20
        Me.lblName.Text = "name"
        '
        'gcDashboards
        '
        Me.gcDashboards.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDashboards.Location = New System.Drawing.Point(12, 99)
        Me.gcDashboards.MainView = Me.gvDashboards
        Me.gcDashboards.Name = "gcDashboards"
        Me.gcDashboards.Size = New System.Drawing.Size(765, 305)
        Me.gcDashboards.TabIndex = 10
        Me.gcDashboards.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDashboards})
        '
        'gvDashboards
        '
        Me.gvDashboards.GridControl = Me.gcDashboards
        Me.gvDashboards.Name = "gvDashboards"
        Me.gvDashboards.OptionsBehavior.Editable = False
        Me.gvDashboards.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvDashboards.OptionsLayout.Columns.StoreAppearance = True
        Me.gvDashboards.OptionsLayout.StoreAllOptions = True
        Me.gvDashboards.OptionsLayout.StoreAppearance = True
        Me.gvDashboards.OptionsLayout.StoreFormatRules = True
        Me.gvDashboards.OptionsView.ShowGroupPanel = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(276, 410)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Text = "delete"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(600, 410)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 11
        Me.btnSave_new.Text = "Save_new"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(519, 410)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 10
        Me.btnUpdate.Text = "Update"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(438, 410)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 9
        Me.btnEdit.Text = "Edit"
        '
        'btnClear_startfile
        '
        Me.btnClear_startfile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear_startfile.Location = New System.Drawing.Point(12, 410)
        Me.btnClear_startfile.Name = "btnClear_startfile"
        Me.btnClear_startfile.Size = New System.Drawing.Size(75, 23)
        Me.btnClear_startfile.TabIndex = 11
        Me.btnClear_startfile.Text = "Clear startfile"
        Me.btnClear_startfile.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(195, 410)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(100, 35)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(296, 20)
        Me.txtDescription.TabIndex = 2
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(12, 38)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription.TabIndex = 36
        Me.lblDescription.Text = "Description"
        '
        'cbxFor_all_users
        '
        Me.cbxFor_all_users.Location = New System.Drawing.Point(402, 9)
        Me.cbxFor_all_users.Name = "cbxFor_all_users"
        Me.cbxFor_all_users.Properties.Caption = "for all users"
        Me.cbxFor_all_users.Size = New System.Drawing.Size(175, 19)
        Me.cbxFor_all_users.TabIndex = 4
        '
        'btnShow_dashboard
        '
        Me.btnShow_dashboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_dashboard.Location = New System.Drawing.Point(681, 410)
        Me.btnShow_dashboard.Name = "btnShow_dashboard"
        Me.btnShow_dashboard.Size = New System.Drawing.Size(96, 23)
        Me.btnShow_dashboard.TabIndex = 12
        Me.btnShow_dashboard.Text = "show dasboard"
        '
        'btnSelect_machine
        '
        Me.btnSelect_machine.Location = New System.Drawing.Point(93, 410)
        Me.btnSelect_machine.Name = "btnSelect_machine"
        Me.btnSelect_machine.Size = New System.Drawing.Size(81, 23)
        Me.btnSelect_machine.TabIndex = 37
        Me.btnSelect_machine.Text = "Select machine"
        Me.btnSelect_machine.Visible = False
        '
        'lblBackground_color
        '
        Me.lblBackground_color.Location = New System.Drawing.Point(12, 64)
        Me.lblBackground_color.Name = "lblBackground_color"
        Me.lblBackground_color.Size = New System.Drawing.Size(82, 13)
        Me.lblBackground_color.TabIndex = 38
        Me.lblBackground_color.Text = "background color"
        '
        'cmbBackground_color
        '
        Me.cmbBackground_color.Location = New System.Drawing.Point(100, 61)
        Me.cmbBackground_color.Name = "cmbBackground_color"
        Me.cmbBackground_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBackground_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBackground_color.Size = New System.Drawing.Size(296, 20)
        Me.cmbBackground_color.TabIndex = 3
        '
        'lblBackground_image
        '
        Me.lblBackground_image.Location = New System.Drawing.Point(402, 64)
        Me.lblBackground_image.Name = "lblBackground_image"
        Me.lblBackground_image.Size = New System.Drawing.Size(87, 13)
        Me.lblBackground_image.TabIndex = 40
        Me.lblBackground_image.Text = "background image"
        '
        'cmbBackground_image
        '
        Me.cmbBackground_image.Location = New System.Drawing.Point(495, 61)
        Me.cmbBackground_image.Name = "cmbBackground_image"
        Me.cmbBackground_image.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBackground_image.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBackground_image.Size = New System.Drawing.Size(282, 20)
        Me.cmbBackground_image.TabIndex = 6
        '
        'bgwLoad_data
        '
        '
        'cmbSkin
        '
        Me.cmbSkin.Location = New System.Drawing.Point(495, 35)
        Me.cmbSkin.Name = "cmbSkin"
        Me.cmbSkin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSkin.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSkin.Size = New System.Drawing.Size(282, 20)
        Me.cmbSkin.TabIndex = 5
        Me.cmbSkin.Visible = False
        '
        'lblSkin
        '
        Me.lblSkin.Location = New System.Drawing.Point(402, 38)
        Me.lblSkin.Name = "lblSkin"
        Me.lblSkin.Size = New System.Drawing.Size(19, 13)
        Me.lblSkin.TabIndex = 42
        Me.lblSkin.Text = "Skin"
        Me.lblSkin.Visible = False
        '
        'btnClone
        '
        Me.btnClone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClone.Location = New System.Drawing.Point(357, 410)
        Me.btnClone.Name = "btnClone"
        Me.btnClone.Size = New System.Drawing.Size(75, 23)
        Me.btnClone.TabIndex = 43
        Me.btnClone.Text = "Clone"
        '
        'frmDashboard_edit
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 445)
        Me.Controls.Add(Me.btnClone)
        Me.Controls.Add(Me.cmbSkin)
        Me.Controls.Add(Me.lblSkin)
        Me.Controls.Add(Me.cmbBackground_image)
        Me.Controls.Add(Me.lblBackground_image)
        Me.Controls.Add(Me.cmbBackground_color)
        Me.Controls.Add(Me.lblBackground_color)
        Me.Controls.Add(Me.btnSelect_machine)
        Me.Controls.Add(Me.btnShow_dashboard)
        Me.Controls.Add(Me.cbxFor_all_users)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnClear_startfile)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.gcDashboards)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDashboard_edit"
        Me.Text = "frmDashboard_edit"
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDashboards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDashboards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFor_all_users.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBackground_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBackground_image.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSkin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcDashboards As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDashboards As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear_startfile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxFor_all_users As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnShow_dashboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelect_machine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBackground_color As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBackground_color As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblBackground_image As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBackground_image As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmbSkin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSkin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClone As DevExpress.XtraEditors.SimpleButton
End Class
