<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessage))
        Me.tabMessages = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpView = New DevExpress.XtraTab.XtraTabPage()
        Me.gcMessages = New DevExpress.XtraGrid.GridControl()
        Me.gvMessages = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabpAdmin = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbMessage_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMessage_type = New DevExpress.XtraEditors.LabelControl()
        Me.deEnd_date = New DevExpress.XtraEditors.DateEdit()
        Me.deStart_date = New DevExpress.XtraEditors.DateEdit()
        Me.meMessage = New DevExpress.XtraEditors.MemoEdit()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.lblEnd_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblStart_time = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCategory = New DevExpress.XtraEditors.LabelControl()
        Me.cmbZone = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblZone = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepartment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDepartmet = New DevExpress.XtraEditors.LabelControl()
        Me.cmbMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.gcMessage_admin = New DevExpress.XtraGrid.GridControl()
        Me.gvMessage_admin = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.tabpTypes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEdit_type = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate_type = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_type = New DevExpress.XtraEditors.SimpleButton()
        Me.gcMessage_types = New DevExpress.XtraGrid.GridControl()
        Me.gvMessage_types = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCreate_type = New DevExpress.XtraEditors.SimpleButton()
        Me.lblType_name = New DevExpress.XtraEditors.LabelControl()
        Me.txtType_name = New DevExpress.XtraEditors.TextEdit()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        CType(Me.tabMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMessages.SuspendLayout()
        Me.tabpView.SuspendLayout()
        CType(Me.gcMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpAdmin.SuspendLayout()
        CType(Me.cmbMessage_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEnd_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEnd_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStart_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStart_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbZone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMessage_admin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMessage_admin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpTypes.SuspendLayout()
        CType(Me.gcMessage_types, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMessage_types, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtType_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMessages
        '
        Me.tabMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMessages.Location = New System.Drawing.Point(0, 0)
        Me.tabMessages.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMessages.Name = "tabMessages"
        Me.tabMessages.SelectedTabPage = Me.tabpView
        Me.tabMessages.Size = New System.Drawing.Size(859, 555)
        Me.tabMessages.TabIndex = 0
        Me.tabMessages.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpView, Me.tabpAdmin, Me.tabpTypes})
        '
        'tabpView
        '
        Me.tabpView.Controls.Add(Me.gcMessages)
        Me.tabpView.Name = "tabpView"
        Me.tabpView.Size = New System.Drawing.Size(857, 530)
        Me.tabpView.Text = "View"
        '
        'gcMessages
        '
        Me.gcMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMessages.Location = New System.Drawing.Point(0, 0)
        Me.gcMessages.MainView = Me.gvMessages
        Me.gcMessages.Name = "gcMessages"
        Me.gcMessages.Size = New System.Drawing.Size(857, 530)
        Me.gcMessages.TabIndex = 0
        Me.gcMessages.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMessages})
        '
        'gvMessages
        '
        Me.gvMessages.GridControl = Me.gcMessages
        Me.gvMessages.Name = "gvMessages"
        Me.gvMessages.OptionsBehavior.Editable = False
        Me.gvMessages.OptionsView.RowAutoHeight = True
        Me.gvMessages.OptionsView.ShowGroupPanel = False
        '
        'tabpAdmin
        '
        Me.tabpAdmin.Controls.Add(Me.cmbMessage_type)
        Me.tabpAdmin.Controls.Add(Me.lblMessage_type)
        Me.tabpAdmin.Controls.Add(Me.deEnd_date)
        Me.tabpAdmin.Controls.Add(Me.deStart_date)
        Me.tabpAdmin.Controls.Add(Me.meMessage)
        Me.tabpAdmin.Controls.Add(Me.lblMessage)
        Me.tabpAdmin.Controls.Add(Me.lblEnd_time)
        Me.tabpAdmin.Controls.Add(Me.lblStart_time)
        Me.tabpAdmin.Controls.Add(Me.cmbCategory)
        Me.tabpAdmin.Controls.Add(Me.lblCategory)
        Me.tabpAdmin.Controls.Add(Me.cmbZone)
        Me.tabpAdmin.Controls.Add(Me.lblZone)
        Me.tabpAdmin.Controls.Add(Me.cmbDepartment)
        Me.tabpAdmin.Controls.Add(Me.lblDepartmet)
        Me.tabpAdmin.Controls.Add(Me.cmbMachine)
        Me.tabpAdmin.Controls.Add(Me.lblMachine)
        Me.tabpAdmin.Controls.Add(Me.btnRemove)
        Me.tabpAdmin.Controls.Add(Me.gcMessage_admin)
        Me.tabpAdmin.Controls.Add(Me.btnEdit)
        Me.tabpAdmin.Controls.Add(Me.btnUpdate)
        Me.tabpAdmin.Controls.Add(Me.btnSave)
        Me.tabpAdmin.Name = "tabpAdmin"
        Me.tabpAdmin.Size = New System.Drawing.Size(857, 530)
        Me.tabpAdmin.Text = "Admin"
        '
        'cmbMessage_type
        '
        Me.cmbMessage_type.AllowDrop = True
        Me.cmbMessage_type.Location = New System.Drawing.Point(337, 15)
        Me.cmbMessage_type.Name = "cmbMessage_type"
        Me.cmbMessage_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMessage_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMessage_type.Size = New System.Drawing.Size(179, 20)
        Me.cmbMessage_type.TabIndex = 26
        '
        'lblMessage_type
        '
        Me.lblMessage_type.Location = New System.Drawing.Point(265, 18)
        Me.lblMessage_type.Name = "lblMessage_type"
        Me.lblMessage_type.Size = New System.Drawing.Size(22, 13)
        Me.lblMessage_type.TabIndex = 25
        Me.lblMessage_type.Text = "type"
        '
        'deEnd_date
        '
        Me.deEnd_date.EditValue = Nothing
        Me.deEnd_date.Location = New System.Drawing.Point(337, 67)
        Me.deEnd_date.Name = "deEnd_date"
        Me.deEnd_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEnd_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEnd_date.Properties.DisplayFormat.FormatString = "g"
        Me.deEnd_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deEnd_date.Properties.Mask.EditMask = "g"
        Me.deEnd_date.Size = New System.Drawing.Size(179, 20)
        Me.deEnd_date.TabIndex = 24
        '
        'deStart_date
        '
        Me.deStart_date.EditValue = Nothing
        Me.deStart_date.Location = New System.Drawing.Point(337, 41)
        Me.deStart_date.Name = "deStart_date"
        Me.deStart_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deStart_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deStart_date.Properties.DisplayFormat.FormatString = "g"
        Me.deStart_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deStart_date.Properties.Mask.EditMask = "g"
        Me.deStart_date.Size = New System.Drawing.Size(179, 20)
        Me.deStart_date.TabIndex = 23
        '
        'meMessage
        '
        Me.meMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meMessage.Location = New System.Drawing.Point(594, 16)
        Me.meMessage.Name = "meMessage"
        Me.meMessage.Size = New System.Drawing.Size(252, 71)
        Me.meMessage.TabIndex = 22
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(522, 18)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(42, 13)
        Me.lblMessage.TabIndex = 21
        Me.lblMessage.Text = "Message"
        '
        'lblEnd_time
        '
        Me.lblEnd_time.Location = New System.Drawing.Point(265, 70)
        Me.lblEnd_time.Name = "lblEnd_time"
        Me.lblEnd_time.Size = New System.Drawing.Size(43, 13)
        Me.lblEnd_time.TabIndex = 18
        Me.lblEnd_time.Text = "end Time"
        '
        'lblStart_time
        '
        Me.lblStart_time.Location = New System.Drawing.Point(265, 44)
        Me.lblStart_time.Name = "lblStart_time"
        Me.lblStart_time.Size = New System.Drawing.Size(47, 13)
        Me.lblStart_time.TabIndex = 16
        Me.lblStart_time.Text = "Start time"
        '
        'cmbCategory
        '
        Me.cmbCategory.AllowDrop = True
        Me.cmbCategory.Location = New System.Drawing.Point(83, 93)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCategory.Size = New System.Drawing.Size(176, 20)
        Me.cmbCategory.TabIndex = 15
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(8, 96)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(43, 13)
        Me.lblCategory.TabIndex = 14
        Me.lblCategory.Text = "category"
        '
        'cmbZone
        '
        Me.cmbZone.Location = New System.Drawing.Point(83, 67)
        Me.cmbZone.Name = "cmbZone"
        Me.cmbZone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbZone.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbZone.Size = New System.Drawing.Size(176, 20)
        Me.cmbZone.TabIndex = 13
        '
        'lblZone
        '
        Me.lblZone.Location = New System.Drawing.Point(11, 70)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(24, 13)
        Me.lblZone.TabIndex = 12
        Me.lblZone.Text = "Zone"
        '
        'cmbDepartment
        '
        Me.cmbDepartment.Location = New System.Drawing.Point(83, 41)
        Me.cmbDepartment.Name = "cmbDepartment"
        Me.cmbDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepartment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepartment.Size = New System.Drawing.Size(176, 20)
        Me.cmbDepartment.TabIndex = 11
        '
        'lblDepartmet
        '
        Me.lblDepartmet.Location = New System.Drawing.Point(11, 44)
        Me.lblDepartmet.Name = "lblDepartmet"
        Me.lblDepartmet.Size = New System.Drawing.Size(57, 13)
        Me.lblDepartmet.TabIndex = 10
        Me.lblDepartmet.Text = "Department"
        '
        'cmbMachine
        '
        Me.cmbMachine.Location = New System.Drawing.Point(83, 15)
        Me.cmbMachine.Name = "cmbMachine"
        Me.cmbMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine.Size = New System.Drawing.Size(176, 20)
        Me.cmbMachine.TabIndex = 9
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(11, 18)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(39, 13)
        Me.lblMachine.TabIndex = 8
        Me.lblMachine.Text = "machine"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Location = New System.Drawing.Point(528, 501)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "Remove"
        '
        'gcMessage_admin
        '
        Me.gcMessage_admin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMessage_admin.Location = New System.Drawing.Point(11, 119)
        Me.gcMessage_admin.MainView = Me.gvMessage_admin
        Me.gcMessage_admin.Name = "gcMessage_admin"
        Me.gcMessage_admin.Size = New System.Drawing.Size(835, 376)
        Me.gcMessage_admin.TabIndex = 4
        Me.gcMessage_admin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMessage_admin})
        '
        'gvMessage_admin
        '
        Me.gvMessage_admin.GridControl = Me.gcMessage_admin
        Me.gvMessage_admin.Name = "gvMessage_admin"
        Me.gvMessage_admin.OptionsBehavior.Editable = False
        Me.gvMessage_admin.OptionsView.RowAutoHeight = True
        Me.gvMessage_admin.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(609, 501)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(690, 501)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Update"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(771, 501)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        '
        'tabpTypes
        '
        Me.tabpTypes.Controls.Add(Me.btnEdit_type)
        Me.tabpTypes.Controls.Add(Me.btnUpdate_type)
        Me.tabpTypes.Controls.Add(Me.btnRemove_type)
        Me.tabpTypes.Controls.Add(Me.gcMessage_types)
        Me.tabpTypes.Controls.Add(Me.btnCreate_type)
        Me.tabpTypes.Controls.Add(Me.lblType_name)
        Me.tabpTypes.Controls.Add(Me.txtType_name)
        Me.tabpTypes.Name = "tabpTypes"
        Me.tabpTypes.Size = New System.Drawing.Size(857, 530)
        Me.tabpTypes.Text = "Types"
        '
        'btnEdit_type
        '
        Me.btnEdit_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_type.Location = New System.Drawing.Point(609, 501)
        Me.btnEdit_type.Name = "btnEdit_type"
        Me.btnEdit_type.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_type.TabIndex = 6
        Me.btnEdit_type.Text = "Edit"
        '
        'btnUpdate_type
        '
        Me.btnUpdate_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_type.Location = New System.Drawing.Point(690, 501)
        Me.btnUpdate_type.Name = "btnUpdate_type"
        Me.btnUpdate_type.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate_type.TabIndex = 5
        Me.btnUpdate_type.Text = "Update"
        '
        'btnRemove_type
        '
        Me.btnRemove_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove_type.Location = New System.Drawing.Point(528, 501)
        Me.btnRemove_type.Name = "btnRemove_type"
        Me.btnRemove_type.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove_type.TabIndex = 4
        Me.btnRemove_type.Text = "Remove type"
        '
        'gcMessage_types
        '
        Me.gcMessage_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMessage_types.Location = New System.Drawing.Point(3, 42)
        Me.gcMessage_types.MainView = Me.gvMessage_types
        Me.gcMessage_types.Name = "gcMessage_types"
        Me.gcMessage_types.Size = New System.Drawing.Size(847, 455)
        Me.gcMessage_types.TabIndex = 3
        Me.gcMessage_types.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMessage_types})
        '
        'gvMessage_types
        '
        Me.gvMessage_types.GridControl = Me.gcMessage_types
        Me.gvMessage_types.Name = "gvMessage_types"
        Me.gvMessage_types.OptionsBehavior.Editable = False
        Me.gvMessage_types.OptionsView.ShowGroupPanel = False
        '
        'btnCreate_type
        '
        Me.btnCreate_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate_type.Location = New System.Drawing.Point(771, 501)
        Me.btnCreate_type.Name = "btnCreate_type"
        Me.btnCreate_type.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate_type.TabIndex = 2
        Me.btnCreate_type.Text = "Create type"
        '
        'lblType_name
        '
        Me.lblType_name.Location = New System.Drawing.Point(11, 18)
        Me.lblType_name.Name = "lblType_name"
        Me.lblType_name.Size = New System.Drawing.Size(27, 13)
        Me.lblType_name.TabIndex = 1
        Me.lblType_name.Text = "Name"
        '
        'txtType_name
        '
        Me.txtType_name.Location = New System.Drawing.Point(83, 15)
        Me.txtType_name.Name = "txtType_name"
        Me.txtType_name.Size = New System.Drawing.Size(172, 20)
        Me.txtType_name.TabIndex = 0
        '
        'bgwLoad_data
        '
        '
        'frmMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(859, 555)
        Me.Controls.Add(Me.tabMessages)
        Me.IconOptions.Icon = CType(resources.GetObject("frmMessage.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmMessage"
        Me.Text = "frmMessage"
        CType(Me.tabMessages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMessages.ResumeLayout(False)
        Me.tabpView.ResumeLayout(False)
        CType(Me.gcMessages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMessages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAdmin.ResumeLayout(False)
        Me.tabpAdmin.PerformLayout()
        CType(Me.cmbMessage_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEnd_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEnd_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStart_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStart_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbZone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMessage_admin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMessage_admin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpTypes.ResumeLayout(False)
        Me.tabpTypes.PerformLayout()
        CType(Me.gcMessage_types, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMessage_types, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtType_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabMessages As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpView As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpAdmin As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcMessages As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMessages As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcMessage_admin As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMessage_admin As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents meMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEnd_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStart_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbZone As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblZone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDepartment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDepartmet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbMachine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents deEnd_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deStart_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents tabpTypes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtType_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCreate_type As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblType_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcMessage_types As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMessage_types As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbMessage_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMessage_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRemove_type As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit_type As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate_type As DevExpress.XtraEditors.SimpleButton
End Class
