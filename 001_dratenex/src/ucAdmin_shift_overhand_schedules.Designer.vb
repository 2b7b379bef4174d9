<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_shift_overhand_schedules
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
        Me.lblSchedule = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinutes_back = New DevExpress.XtraEditors.LabelControl()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbSchedule = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seMinutes_back = New DevExpress.XtraEditors.SpinEdit()
        Me.gcSchedules = New DevExpress.XtraGrid.GridControl()
        Me.gvSchedules = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbZon = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbDepartment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDepartment = New DevExpress.XtraEditors.LabelControl()
        Me.lblCategory = New DevExpress.XtraEditors.LabelControl()
        Me.lblZone = New DevExpress.XtraEditors.LabelControl()
        Me.lblReport_setting = New DevExpress.XtraEditors.LabelControl()
        Me.cmbReport_setting = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.bgwLoad_templates = New System.ComponentModel.BackgroundWorker()
        CType(Me.cmbSchedule.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMinutes_back.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbZon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbReport_setting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSchedule
        '
        Me.lblSchedule.Location = New System.Drawing.Point(3, 6)
        Me.lblSchedule.Name = "lblSchedule"
        Me.lblSchedule.Size = New System.Drawing.Size(43, 13)
        Me.lblSchedule.TabIndex = 254
        Me.lblSchedule.Text = "Schedule"
        '
        'lblMinutes_back
        '
        Me.lblMinutes_back.Location = New System.Drawing.Point(3, 32)
        Me.lblMinutes_back.Name = "lblMinutes_back"
        Me.lblMinutes_back.Size = New System.Drawing.Size(62, 13)
        Me.lblMinutes_back.TabIndex = 253
        Me.lblMinutes_back.Text = "Minutes back"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(798, 495)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 9
        Me.btnCreate.Text = "create"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(717, 495)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "Edit"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(555, 495)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(636, 495)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "Update"
        '
        'cmbSchedule
        '
        Me.cmbSchedule.Location = New System.Drawing.Point(111, 3)
        Me.cmbSchedule.Name = "cmbSchedule"
        Me.cmbSchedule.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSchedule.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSchedule.Size = New System.Drawing.Size(253, 20)
        Me.cmbSchedule.TabIndex = 1
        '
        'seMinutes_back
        '
        Me.seMinutes_back.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMinutes_back.Location = New System.Drawing.Point(111, 29)
        Me.seMinutes_back.Name = "seMinutes_back"
        Me.seMinutes_back.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMinutes_back.Properties.IsFloatValue = False
        Me.seMinutes_back.Properties.Mask.EditMask = "N00"
        Me.seMinutes_back.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seMinutes_back.Size = New System.Drawing.Size(253, 20)
        Me.seMinutes_back.TabIndex = 2
        '
        'gcSchedules
        '
        Me.gcSchedules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSchedules.Location = New System.Drawing.Point(0, 81)
        Me.gcSchedules.MainView = Me.gvSchedules
        Me.gcSchedules.Name = "gcSchedules"
        Me.gcSchedules.Size = New System.Drawing.Size(873, 408)
        Me.gcSchedules.TabIndex = 10
        Me.gcSchedules.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSchedules})
        '
        'gvSchedules
        '
        Me.gvSchedules.GridControl = Me.gcSchedules
        Me.gvSchedules.Name = "gvSchedules"
        Me.gvSchedules.OptionsBehavior.Editable = False
        Me.gvSchedules.OptionsView.ShowGroupPanel = False
        '
        'cmbCategory
        '
        Me.cmbCategory.Location = New System.Drawing.Point(513, 3)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCategory.Size = New System.Drawing.Size(253, 20)
        Me.cmbCategory.TabIndex = 4
        '
        'cmbZon
        '
        Me.cmbZon.Location = New System.Drawing.Point(513, 29)
        Me.cmbZon.Name = "cmbZon"
        Me.cmbZon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbZon.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbZon.Size = New System.Drawing.Size(253, 20)
        Me.cmbZon.TabIndex = 5
        '
        'cmbDepartment
        '
        Me.cmbDepartment.Location = New System.Drawing.Point(111, 55)
        Me.cmbDepartment.Name = "cmbDepartment"
        Me.cmbDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepartment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepartment.Size = New System.Drawing.Size(253, 20)
        Me.cmbDepartment.TabIndex = 3
        '
        'lblDepartment
        '
        Me.lblDepartment.Location = New System.Drawing.Point(3, 58)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(57, 13)
        Me.lblDepartment.TabIndex = 265
        Me.lblDepartment.Text = "Department"
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(391, 6)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(45, 13)
        Me.lblCategory.TabIndex = 266
        Me.lblCategory.Text = "Category"
        '
        'lblZone
        '
        Me.lblZone.Location = New System.Drawing.Point(391, 32)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(24, 13)
        Me.lblZone.TabIndex = 267
        Me.lblZone.Text = "Zone"
        '
        'lblReport_setting
        '
        Me.lblReport_setting.Location = New System.Drawing.Point(391, 58)
        Me.lblReport_setting.Name = "lblReport_setting"
        Me.lblReport_setting.Size = New System.Drawing.Size(83, 13)
        Me.lblReport_setting.TabIndex = 272
        Me.lblReport_setting.Text = "rapportinställning"
        '
        'cmbReport_setting
        '
        Me.cmbReport_setting.Location = New System.Drawing.Point(513, 55)
        Me.cmbReport_setting.Name = "cmbReport_setting"
        Me.cmbReport_setting.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbReport_setting.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbReport_setting.Size = New System.Drawing.Size(253, 20)
        Me.cmbReport_setting.TabIndex = 270
        '
        'bgwLoad_templates
        '
        '
        'ucAdmin_shift_overhand_schedules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblReport_setting)
        Me.Controls.Add(Me.cmbReport_setting)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.lblDepartment)
        Me.Controls.Add(Me.cmbDepartment)
        Me.Controls.Add(Me.cmbZon)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.gcSchedules)
        Me.Controls.Add(Me.seMinutes_back)
        Me.Controls.Add(Me.cmbSchedule)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblSchedule)
        Me.Controls.Add(Me.lblMinutes_back)
        Me.Name = "ucAdmin_shift_overhand_schedules"
        Me.Size = New System.Drawing.Size(876, 521)
        CType(Me.cmbSchedule.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMinutes_back.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbZon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbReport_setting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSchedule As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinutes_back As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbSchedule As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents seMinutes_back As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents gcSchedules As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSchedules As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbCategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbZon As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbDepartment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDepartment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblZone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReport_setting As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbReport_setting As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwLoad_templates As System.ComponentModel.BackgroundWorker
End Class
