<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_auto_stopreasons
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_auto_stopreasons))
        Me.gcAuto_stopreasons = New DevExpress.XtraGrid.GridControl()
        Me.gvAuto_stopreasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblSet_stopreason = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSet_stopreason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblWhen_stopreason = New DevExpress.XtraEditors.LabelControl()
        Me.teVerify_from_time = New DevExpress.XtraEditors.TimeEdit()
        Me.lblVerify_from_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblVerify_to_time = New DevExpress.XtraEditors.LabelControl()
        Me.teVerify_to_time = New DevExpress.XtraEditors.TimeEdit()
        Me.lblApply_rule = New DevExpress.XtraEditors.LabelControl()
        Me.cmbApply_rule = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblCalendar = New System.Windows.Forms.Label()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.lblDepartment = New System.Windows.Forms.Label()
        Me.bgwLoad_department = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_Zone = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_category = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_calendar = New System.ComponentModel.BackgroundWorker()
        Me.lblDayofWeek = New System.Windows.Forms.Label()
        Me.ccbWhen_stop_reason = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbCalendar = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbWeekday = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbMachine = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbDepartment = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbZone = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbCategory = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        CType(Me.gcAuto_stopreasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAuto_stopreasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSet_stopreason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVerify_from_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVerify_to_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbApply_rule.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbWhen_stop_reason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbCalendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbWeekday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbZone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcAuto_stopreasons
        '
        Me.gcAuto_stopreasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAuto_stopreasons.Location = New System.Drawing.Point(3, 221)
        Me.gcAuto_stopreasons.MainView = Me.gvAuto_stopreasons
        Me.gcAuto_stopreasons.Name = "gcAuto_stopreasons"
        Me.gcAuto_stopreasons.Size = New System.Drawing.Size(839, 255)
        Me.gcAuto_stopreasons.TabIndex = 0
        Me.gcAuto_stopreasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAuto_stopreasons})
        '
        'gvAuto_stopreasons
        '
        Me.gvAuto_stopreasons.GridControl = Me.gcAuto_stopreasons
        Me.gvAuto_stopreasons.Name = "gvAuto_stopreasons"
        Me.gvAuto_stopreasons.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvAuto_stopreasons.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvAuto_stopreasons.OptionsBehavior.Editable = False
        Me.gvAuto_stopreasons.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(605, 482)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 12
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(524, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 13
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(686, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 11
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(767, 482)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 14
        Me.btnCreate.Text = "Create"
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
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 159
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
        Me.lblHeader.Text = "Automatic stopreasons"
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Location = New System.Drawing.Point(8, 63)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(39, 13)
        Me.lblMachine_id.TabIndex = 163
        Me.lblMachine_id.Text = "Machine"
        '
        'lblSet_stopreason
        '
        Me.lblSet_stopreason.Location = New System.Drawing.Point(8, 90)
        Me.lblSet_stopreason.Name = "lblSet_stopreason"
        Me.lblSet_stopreason.Size = New System.Drawing.Size(73, 13)
        Me.lblSet_stopreason.TabIndex = 165
        Me.lblSet_stopreason.Text = "Set stopreason"
        '
        'cmbSet_stopreason
        '
        Me.cmbSet_stopreason.Location = New System.Drawing.Point(122, 87)
        Me.cmbSet_stopreason.Name = "cmbSet_stopreason"
        Me.cmbSet_stopreason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSet_stopreason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSet_stopreason.Size = New System.Drawing.Size(253, 20)
        Me.cmbSet_stopreason.TabIndex = 2
        '
        'lblWhen_stopreason
        '
        Me.lblWhen_stopreason.Location = New System.Drawing.Point(8, 115)
        Me.lblWhen_stopreason.Name = "lblWhen_stopreason"
        Me.lblWhen_stopreason.Size = New System.Drawing.Size(85, 13)
        Me.lblWhen_stopreason.TabIndex = 167
        Me.lblWhen_stopreason.Text = "When stopreason"
        '
        'teVerify_from_time
        '
        Me.teVerify_from_time.EditValue = New Date(2018, 8, 15, 0, 0, 0, 0)
        Me.teVerify_from_time.Location = New System.Drawing.Point(619, 60)
        Me.teVerify_from_time.Name = "teVerify_from_time"
        Me.teVerify_from_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teVerify_from_time.Size = New System.Drawing.Size(193, 20)
        Me.teVerify_from_time.TabIndex = 6
        '
        'lblVerify_from_time
        '
        Me.lblVerify_from_time.Location = New System.Drawing.Point(505, 63)
        Me.lblVerify_from_time.Name = "lblVerify_from_time"
        Me.lblVerify_from_time.Size = New System.Drawing.Size(76, 13)
        Me.lblVerify_from_time.TabIndex = 169
        Me.lblVerify_from_time.Text = "Verify from time"
        '
        'lblVerify_to_time
        '
        Me.lblVerify_to_time.Location = New System.Drawing.Point(505, 89)
        Me.lblVerify_to_time.Name = "lblVerify_to_time"
        Me.lblVerify_to_time.Size = New System.Drawing.Size(64, 13)
        Me.lblVerify_to_time.TabIndex = 171
        Me.lblVerify_to_time.Text = "Verify to time"
        '
        'teVerify_to_time
        '
        Me.teVerify_to_time.EditValue = New Date(2018, 8, 15, 0, 0, 0, 0)
        Me.teVerify_to_time.Location = New System.Drawing.Point(619, 86)
        Me.teVerify_to_time.Name = "teVerify_to_time"
        Me.teVerify_to_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teVerify_to_time.Size = New System.Drawing.Size(193, 20)
        Me.teVerify_to_time.TabIndex = 7
        '
        'lblApply_rule
        '
        Me.lblApply_rule.Location = New System.Drawing.Point(505, 115)
        Me.lblApply_rule.Name = "lblApply_rule"
        Me.lblApply_rule.Size = New System.Drawing.Size(48, 13)
        Me.lblApply_rule.TabIndex = 173
        Me.lblApply_rule.Text = "Apply rule"
        '
        'cmbApply_rule
        '
        Me.cmbApply_rule.Location = New System.Drawing.Point(619, 112)
        Me.cmbApply_rule.Name = "cmbApply_rule"
        Me.cmbApply_rule.Properties.AutoComplete = False
        Me.cmbApply_rule.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbApply_rule.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbApply_rule.Size = New System.Drawing.Size(193, 20)
        Me.cmbApply_rule.TabIndex = 8
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(502, 193)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(49, 13)
        Me.lblCategory.TabIndex = 175
        Me.lblCategory.Text = "Category"
        '
        'lblCalendar
        '
        Me.lblCalendar.AutoSize = True
        Me.lblCalendar.Location = New System.Drawing.Point(5, 141)
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Size = New System.Drawing.Size(49, 13)
        Me.lblCalendar.TabIndex = 176
        Me.lblCalendar.Text = "Calendar"
        '
        'lblZone
        '
        Me.lblZone.AutoSize = True
        Me.lblZone.Location = New System.Drawing.Point(502, 167)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(32, 13)
        Me.lblZone.TabIndex = 177
        Me.lblZone.Text = "Zone"
        '
        'lblDepartment
        '
        Me.lblDepartment.AutoSize = True
        Me.lblDepartment.Location = New System.Drawing.Point(502, 141)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(62, 13)
        Me.lblDepartment.TabIndex = 178
        Me.lblDepartment.Text = "Department"
        '
        'bgwLoad_department
        '
        '
        'bgwLoad_Zone
        '
        '
        'bgwLoad_category
        '
        '
        'bgwLoad_calendar
        '
        '
        'lblDayofWeek
        '
        Me.lblDayofWeek.AutoSize = True
        Me.lblDayofWeek.Location = New System.Drawing.Point(5, 167)
        Me.lblDayofWeek.Name = "lblDayofWeek"
        Me.lblDayofWeek.Size = New System.Drawing.Size(56, 13)
        Me.lblDayofWeek.TabIndex = 180
        Me.lblDayofWeek.Text = "Veckodag"
        '
        'ccbWhen_stop_reason
        '
        Me.ccbWhen_stop_reason.Location = New System.Drawing.Point(122, 113)
        Me.ccbWhen_stop_reason.Name = "ccbWhen_stop_reason"
        Me.ccbWhen_stop_reason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbWhen_stop_reason.Properties.IncrementalSearch = True
        Me.ccbWhen_stop_reason.Size = New System.Drawing.Size(253, 20)
        Me.ccbWhen_stop_reason.TabIndex = 181
        '
        'ccbCalendar
        '
        Me.ccbCalendar.Location = New System.Drawing.Point(122, 139)
        Me.ccbCalendar.Name = "ccbCalendar"
        Me.ccbCalendar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbCalendar.Properties.IncrementalSearch = True
        Me.ccbCalendar.Size = New System.Drawing.Size(253, 20)
        Me.ccbCalendar.TabIndex = 182
        '
        'ccbWeekday
        '
        Me.ccbWeekday.Location = New System.Drawing.Point(122, 165)
        Me.ccbWeekday.Name = "ccbWeekday"
        Me.ccbWeekday.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbWeekday.Properties.IncrementalSearch = True
        Me.ccbWeekday.Size = New System.Drawing.Size(253, 20)
        Me.ccbWeekday.TabIndex = 183
        '
        'ccbMachine
        '
        Me.ccbMachine.Location = New System.Drawing.Point(122, 60)
        Me.ccbMachine.Name = "ccbMachine"
        Me.ccbMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbMachine.Properties.IncrementalSearch = True
        Me.ccbMachine.Size = New System.Drawing.Size(253, 20)
        Me.ccbMachine.TabIndex = 184
        '
        'ccbDepartment
        '
        Me.ccbDepartment.Location = New System.Drawing.Point(619, 139)
        Me.ccbDepartment.Name = "ccbDepartment"
        Me.ccbDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbDepartment.Size = New System.Drawing.Size(193, 20)
        Me.ccbDepartment.TabIndex = 185
        '
        'ccbZone
        '
        Me.ccbZone.Location = New System.Drawing.Point(619, 165)
        Me.ccbZone.Name = "ccbZone"
        Me.ccbZone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbZone.Size = New System.Drawing.Size(193, 20)
        Me.ccbZone.TabIndex = 186
        '
        'ccbCategory
        '
        Me.ccbCategory.Location = New System.Drawing.Point(619, 190)
        Me.ccbCategory.Name = "ccbCategory"
        Me.ccbCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbCategory.Size = New System.Drawing.Size(193, 20)
        Me.ccbCategory.TabIndex = 187
        '
        'ucAdmin_auto_stopreasons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ccbCategory)
        Me.Controls.Add(Me.ccbZone)
        Me.Controls.Add(Me.ccbDepartment)
        Me.Controls.Add(Me.ccbMachine)
        Me.Controls.Add(Me.ccbWeekday)
        Me.Controls.Add(Me.ccbCalendar)
        Me.Controls.Add(Me.ccbWhen_stop_reason)
        Me.Controls.Add(Me.lblDayofWeek)
        Me.Controls.Add(Me.lblDepartment)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.lblCalendar)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.lblApply_rule)
        Me.Controls.Add(Me.cmbApply_rule)
        Me.Controls.Add(Me.lblVerify_to_time)
        Me.Controls.Add(Me.teVerify_to_time)
        Me.Controls.Add(Me.lblVerify_from_time)
        Me.Controls.Add(Me.teVerify_from_time)
        Me.Controls.Add(Me.lblWhen_stopreason)
        Me.Controls.Add(Me.lblSet_stopreason)
        Me.Controls.Add(Me.cmbSet_stopreason)
        Me.Controls.Add(Me.lblMachine_id)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gcAuto_stopreasons)
        Me.Name = "ucAdmin_auto_stopreasons"
        Me.Size = New System.Drawing.Size(847, 508)
        CType(Me.gcAuto_stopreasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAuto_stopreasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSet_stopreason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVerify_from_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVerify_to_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbApply_rule.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbWhen_stop_reason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbCalendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbWeekday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbZone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gcAuto_stopreasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAuto_stopreasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSet_stopreason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSet_stopreason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblWhen_stopreason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teVerify_from_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lblVerify_from_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVerify_to_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teVerify_to_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lblApply_rule As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbApply_rule As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCategory As Label
    Friend WithEvents lblCalendar As Label
    Friend WithEvents lblZone As Label
    Friend WithEvents lblDepartment As Label
    Friend WithEvents bgwLoad_department As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_Zone As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_category As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_calendar As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblDayofWeek As Label
    Friend WithEvents ccbWhen_stop_reason As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbCalendar As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbWeekday As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbMachine As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbDepartment As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbZone As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbCategory As DevExpress.XtraEditors.CheckedComboBoxEdit
End Class
