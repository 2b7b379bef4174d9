<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_scheduled_targets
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
        Me.gcTargets = New DevExpress.XtraGrid.GridControl()
        Me.gvTargets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblSchedule = New DevExpress.XtraEditors.LabelControl()
        Me.slueSchedules = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.teStartTime = New DevExpress.XtraEditors.TimeEdit()
        Me.cmbTargetType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seMinutesForward = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMachines = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarget_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinutes_forward = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarget_start_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblDepartment = New DevExpress.XtraEditors.LabelControl()
        Me.lblCategory = New DevExpress.XtraEditors.LabelControl()
        Me.lblZone = New DevExpress.XtraEditors.LabelControl()
        Me.slueMachine = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbDepartment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbZone = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbTargetGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTarget_group = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_type = New DevExpress.XtraEditors.LabelControl()
        Me.cmbProductionType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTargetDataType = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTargetDataType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTargetQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.seTargetQuantity = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.gcTargets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTargets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueSchedules.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMinutesForward.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbZone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProductionType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetDataType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seTargetQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcTargets
        '
        Me.gcTargets.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcTargets.Location = New System.Drawing.Point(0, 156)
        Me.gcTargets.MainView = Me.gvTargets
        Me.gcTargets.Name = "gcTargets"
        Me.gcTargets.Size = New System.Drawing.Size(715, 323)
        Me.gcTargets.TabIndex = 0
        Me.gcTargets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTargets})
        '
        'gvTargets
        '
        Me.gvTargets.GridControl = Me.gcTargets
        Me.gvTargets.Name = "gvTargets"
        Me.gvTargets.OptionsBehavior.Editable = False
        Me.gvTargets.OptionsView.ShowGroupPanel = False
        '
        'lblSchedule
        '
        Me.lblSchedule.Location = New System.Drawing.Point(21, 14)
        Me.lblSchedule.Name = "lblSchedule"
        Me.lblSchedule.Size = New System.Drawing.Size(42, 13)
        Me.lblSchedule.TabIndex = 1
        Me.lblSchedule.Text = "schedule"
        '
        'slueSchedules
        '
        Me.slueSchedules.Location = New System.Drawing.Point(123, 11)
        Me.slueSchedules.Name = "slueSchedules"
        Me.slueSchedules.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueSchedules.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.slueSchedules.Size = New System.Drawing.Size(100, 20)
        Me.slueSchedules.TabIndex = 0
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'teStartTime
        '
        Me.teStartTime.EditValue = New Date(2022, 7, 7, 0, 0, 0, 0)
        Me.teStartTime.Location = New System.Drawing.Point(123, 34)
        Me.teStartTime.Name = "teStartTime"
        Me.teStartTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teStartTime.Size = New System.Drawing.Size(100, 20)
        Me.teStartTime.TabIndex = 1
        '
        'cmbTargetType
        '
        Me.cmbTargetType.Location = New System.Drawing.Point(123, 103)
        Me.cmbTargetType.Name = "cmbTargetType"
        Me.cmbTargetType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTargetType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTargetType.Size = New System.Drawing.Size(100, 20)
        Me.cmbTargetType.TabIndex = 4
        '
        'seMinutesForward
        '
        Me.seMinutesForward.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMinutesForward.Location = New System.Drawing.Point(123, 57)
        Me.seMinutesForward.Name = "seMinutesForward"
        Me.seMinutesForward.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMinutesForward.Properties.IsFloatValue = False
        Me.seMinutesForward.Properties.MaskSettings.Set("mask", "N00")
        Me.seMinutesForward.Size = New System.Drawing.Size(100, 20)
        Me.seMinutesForward.TabIndex = 2
        '
        'lblMachines
        '
        Me.lblMachines.Location = New System.Drawing.Point(313, 60)
        Me.lblMachines.Name = "lblMachines"
        Me.lblMachines.Size = New System.Drawing.Size(39, 13)
        Me.lblMachines.TabIndex = 9
        Me.lblMachines.Text = "machine"
        '
        'lblTarget_type
        '
        Me.lblTarget_type.Location = New System.Drawing.Point(21, 108)
        Me.lblTarget_type.Name = "lblTarget_type"
        Me.lblTarget_type.Size = New System.Drawing.Size(55, 13)
        Me.lblTarget_type.TabIndex = 10
        Me.lblTarget_type.Text = "target type"
        '
        'lblMinutes_forward
        '
        Me.lblMinutes_forward.Location = New System.Drawing.Point(21, 60)
        Me.lblMinutes_forward.Name = "lblMinutes_forward"
        Me.lblMinutes_forward.Size = New System.Drawing.Size(78, 13)
        Me.lblMinutes_forward.TabIndex = 11
        Me.lblMinutes_forward.Text = "minutes forward"
        '
        'lblTarget_start_time
        '
        Me.lblTarget_start_time.Location = New System.Drawing.Point(21, 37)
        Me.lblTarget_start_time.Name = "lblTarget_start_time"
        Me.lblTarget_start_time.Size = New System.Drawing.Size(79, 13)
        Me.lblTarget_start_time.TabIndex = 12
        Me.lblTarget_start_time.Text = "target start time"
        '
        'lblDepartment
        '
        Me.lblDepartment.Location = New System.Drawing.Point(313, 83)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(56, 13)
        Me.lblDepartment.TabIndex = 13
        Me.lblDepartment.Text = "department"
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(313, 106)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(43, 13)
        Me.lblCategory.TabIndex = 14
        Me.lblCategory.Text = "category"
        '
        'lblZone
        '
        Me.lblZone.Location = New System.Drawing.Point(313, 130)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(23, 13)
        Me.lblZone.TabIndex = 15
        Me.lblZone.Text = "zone"
        '
        'slueMachine
        '
        Me.slueMachine.EditValue = ""
        Me.slueMachine.Location = New System.Drawing.Point(415, 57)
        Me.slueMachine.Name = "slueMachine"
        Me.slueMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueMachine.Properties.PopupView = Me.GridView2
        Me.slueMachine.Size = New System.Drawing.Size(100, 20)
        Me.slueMachine.TabIndex = 8
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'cmbDepartment
        '
        Me.cmbDepartment.Location = New System.Drawing.Point(415, 80)
        Me.cmbDepartment.Name = "cmbDepartment"
        Me.cmbDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepartment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepartment.Size = New System.Drawing.Size(100, 20)
        Me.cmbDepartment.TabIndex = 9
        '
        'cmbCategory
        '
        Me.cmbCategory.Location = New System.Drawing.Point(415, 103)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCategory.Size = New System.Drawing.Size(100, 20)
        Me.cmbCategory.TabIndex = 10
        '
        'cmbZone
        '
        Me.cmbZone.Location = New System.Drawing.Point(415, 127)
        Me.cmbZone.Name = "cmbZone"
        Me.cmbZone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbZone.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbZone.Size = New System.Drawing.Size(100, 20)
        Me.cmbZone.TabIndex = 11
        '
        'cmbTargetGroup
        '
        Me.cmbTargetGroup.Location = New System.Drawing.Point(415, 34)
        Me.cmbTargetGroup.Name = "cmbTargetGroup"
        Me.cmbTargetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTargetGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTargetGroup.Size = New System.Drawing.Size(100, 20)
        Me.cmbTargetGroup.TabIndex = 7
        '
        'lblTarget_group
        '
        Me.lblTarget_group.Location = New System.Drawing.Point(313, 37)
        Me.lblTarget_group.Name = "lblTarget_group"
        Me.lblTarget_group.Size = New System.Drawing.Size(61, 13)
        Me.lblTarget_group.TabIndex = 20
        Me.lblTarget_group.Text = "target group"
        '
        'lblProduction_type
        '
        Me.lblProduction_type.Location = New System.Drawing.Point(21, 83)
        Me.lblProduction_type.Name = "lblProduction_type"
        Me.lblProduction_type.Size = New System.Drawing.Size(79, 13)
        Me.lblProduction_type.TabIndex = 23
        Me.lblProduction_type.Text = "production_type"
        '
        'cmbProductionType
        '
        Me.cmbProductionType.Location = New System.Drawing.Point(123, 80)
        Me.cmbProductionType.Name = "cmbProductionType"
        Me.cmbProductionType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProductionType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbProductionType.Size = New System.Drawing.Size(100, 20)
        Me.cmbProductionType.TabIndex = 3
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(478, 485)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 13
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(397, 485)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 12
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(559, 485)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 14
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(640, 485)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 15
        Me.btnCreate.Text = "Create"
        '
        'lblTargetDataType
        '
        Me.lblTargetDataType.Location = New System.Drawing.Point(313, 14)
        Me.lblTargetDataType.Name = "lblTargetDataType"
        Me.lblTargetDataType.Size = New System.Drawing.Size(80, 13)
        Me.lblTargetDataType.TabIndex = 29
        Me.lblTargetDataType.Text = "target data type"
        '
        'cmbTargetDataType
        '
        Me.cmbTargetDataType.Location = New System.Drawing.Point(415, 11)
        Me.cmbTargetDataType.Name = "cmbTargetDataType"
        Me.cmbTargetDataType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTargetDataType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTargetDataType.Size = New System.Drawing.Size(100, 20)
        Me.cmbTargetDataType.TabIndex = 6
        '
        'lblTargetQuantity
        '
        Me.lblTargetQuantity.Location = New System.Drawing.Point(21, 130)
        Me.lblTargetQuantity.Name = "lblTargetQuantity"
        Me.lblTargetQuantity.Size = New System.Drawing.Size(73, 13)
        Me.lblTargetQuantity.TabIndex = 31
        Me.lblTargetQuantity.Text = "target quantity"
        '
        'seTargetQuantity
        '
        Me.seTargetQuantity.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seTargetQuantity.Enabled = False
        Me.seTargetQuantity.Location = New System.Drawing.Point(123, 127)
        Me.seTargetQuantity.Name = "seTargetQuantity"
        Me.seTargetQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seTargetQuantity.Size = New System.Drawing.Size(100, 20)
        Me.seTargetQuantity.TabIndex = 5
        '
        'ucAdmin_scheduled_targets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.seTargetQuantity)
        Me.Controls.Add(Me.lblTargetQuantity)
        Me.Controls.Add(Me.lblTargetDataType)
        Me.Controls.Add(Me.cmbTargetDataType)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.lblProduction_type)
        Me.Controls.Add(Me.cmbProductionType)
        Me.Controls.Add(Me.cmbTargetGroup)
        Me.Controls.Add(Me.lblTarget_group)
        Me.Controls.Add(Me.cmbZone)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.cmbDepartment)
        Me.Controls.Add(Me.slueMachine)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.lblDepartment)
        Me.Controls.Add(Me.lblTarget_start_time)
        Me.Controls.Add(Me.lblMinutes_forward)
        Me.Controls.Add(Me.lblTarget_type)
        Me.Controls.Add(Me.lblMachines)
        Me.Controls.Add(Me.seMinutesForward)
        Me.Controls.Add(Me.cmbTargetType)
        Me.Controls.Add(Me.teStartTime)
        Me.Controls.Add(Me.slueSchedules)
        Me.Controls.Add(Me.lblSchedule)
        Me.Controls.Add(Me.gcTargets)
        Me.Name = "ucAdmin_scheduled_targets"
        Me.Size = New System.Drawing.Size(718, 511)
        CType(Me.gcTargets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTargets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueSchedules.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMinutesForward.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbZone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProductionType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetDataType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seTargetQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gcTargets As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTargets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSchedule As DevExpress.XtraEditors.LabelControl
    Friend WithEvents slueSchedules As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents teStartTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents cmbTargetType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents seMinutesForward As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblMachines As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTarget_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinutes_forward As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTarget_start_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDepartment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblZone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents slueMachine As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbDepartment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbZone As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbTargetGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTarget_group As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbProductionType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTargetDataType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTargetDataType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTargetQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seTargetQuantity As DevExpress.XtraEditors.SpinEdit
End Class
