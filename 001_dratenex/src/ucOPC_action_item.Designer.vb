<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOPC_action_item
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
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.lblOpc_actions = New DevExpress.XtraEditors.LabelControl()
        Me.cmbOpc_actions = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.cmbOpc_item = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOpc_item = New DevExpress.XtraEditors.LabelControl()
        Me.lblSet_value = New DevExpress.XtraEditors.LabelControl()
        Me.txtSet_value = New DevExpress.XtraEditors.TextEdit()
        Me.lblExecution_order = New DevExpress.XtraEditors.LabelControl()
        Me.seExecution_order = New DevExpress.XtraEditors.SpinEdit()
        Me.seDelay_ms = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDelay_ms = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.gcItems = New DevExpress.XtraGrid.GridControl()
        Me.gvItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ceFilter_machine = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.cmbOpc_actions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOpc_item.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSet_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seExecution_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seDelay_ms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceFilter_machine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(597, 364)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save new"
        '
        'lblOpc_actions
        '
        Me.lblOpc_actions.Location = New System.Drawing.Point(3, 10)
        Me.lblOpc_actions.Name = "lblOpc_actions"
        Me.lblOpc_actions.Size = New System.Drawing.Size(58, 13)
        Me.lblOpc_actions.TabIndex = 3
        Me.lblOpc_actions.Text = "OPC actions"
        '
        'cmbOpc_actions
        '
        Me.cmbOpc_actions.Location = New System.Drawing.Point(112, 7)
        Me.cmbOpc_actions.Name = "cmbOpc_actions"
        Me.cmbOpc_actions.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOpc_actions.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOpc_actions.Size = New System.Drawing.Size(209, 20)
        Me.cmbOpc_actions.TabIndex = 4
        '
        'cmbMachine
        '
        Me.cmbMachine.Location = New System.Drawing.Point(112, 33)
        Me.cmbMachine.Name = "cmbMachine"
        Me.cmbMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine.Size = New System.Drawing.Size(209, 20)
        Me.cmbMachine.TabIndex = 6
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(3, 36)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(42, 13)
        Me.lblMachine.TabIndex = 5
        Me.lblMachine.Text = "Machine "
        '
        'cmbOpc_item
        '
        Me.cmbOpc_item.Location = New System.Drawing.Point(112, 59)
        Me.cmbOpc_item.Name = "cmbOpc_item"
        Me.cmbOpc_item.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOpc_item.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOpc_item.Size = New System.Drawing.Size(209, 20)
        Me.cmbOpc_item.TabIndex = 8
        '
        'lblOpc_item
        '
        Me.lblOpc_item.Location = New System.Drawing.Point(3, 62)
        Me.lblOpc_item.Name = "lblOpc_item"
        Me.lblOpc_item.Size = New System.Drawing.Size(40, 13)
        Me.lblOpc_item.TabIndex = 7
        Me.lblOpc_item.Text = "opc item"
        '
        'lblSet_value
        '
        Me.lblSet_value.Location = New System.Drawing.Point(346, 10)
        Me.lblSet_value.Name = "lblSet_value"
        Me.lblSet_value.Size = New System.Drawing.Size(44, 13)
        Me.lblSet_value.TabIndex = 10
        Me.lblSet_value.Text = "set value"
        '
        'txtSet_value
        '
        Me.txtSet_value.Location = New System.Drawing.Point(455, 7)
        Me.txtSet_value.Name = "txtSet_value"
        Me.txtSet_value.Size = New System.Drawing.Size(217, 20)
        Me.txtSet_value.TabIndex = 9
        '
        'lblExecution_order
        '
        Me.lblExecution_order.Location = New System.Drawing.Point(346, 36)
        Me.lblExecution_order.Name = "lblExecution_order"
        Me.lblExecution_order.Size = New System.Drawing.Size(76, 13)
        Me.lblExecution_order.TabIndex = 11
        Me.lblExecution_order.Text = "execution order"
        '
        'seExecution_order
        '
        Me.seExecution_order.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seExecution_order.Location = New System.Drawing.Point(455, 33)
        Me.seExecution_order.Name = "seExecution_order"
        Me.seExecution_order.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seExecution_order.Properties.IsFloatValue = False
        Me.seExecution_order.Properties.Mask.EditMask = "N00"
        Me.seExecution_order.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seExecution_order.Size = New System.Drawing.Size(217, 20)
        Me.seExecution_order.TabIndex = 12
        '
        'seDelay_ms
        '
        Me.seDelay_ms.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seDelay_ms.Location = New System.Drawing.Point(455, 59)
        Me.seDelay_ms.Name = "seDelay_ms"
        Me.seDelay_ms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seDelay_ms.Properties.IsFloatValue = False
        Me.seDelay_ms.Properties.Mask.EditMask = "N00"
        Me.seDelay_ms.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seDelay_ms.Size = New System.Drawing.Size(217, 20)
        Me.seDelay_ms.TabIndex = 14
        '
        'lblDelay_ms
        '
        Me.lblDelay_ms.Location = New System.Drawing.Point(346, 62)
        Me.lblDelay_ms.Name = "lblDelay_ms"
        Me.lblDelay_ms.Size = New System.Drawing.Size(42, 13)
        Me.lblDelay_ms.TabIndex = 13
        Me.lblDelay_ms.Text = "delay ms"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(516, 364)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 15
        Me.btnUpdate.Text = "update"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(435, 364)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 16
        Me.btnEdit.Text = "edit"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(354, 364)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 17
        Me.btnDelete.Text = "delete"
        '
        'gcItems
        '
        Me.gcItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcItems.Location = New System.Drawing.Point(3, 85)
        Me.gcItems.MainView = Me.gvItems
        Me.gcItems.Name = "gcItems"
        Me.gcItems.Size = New System.Drawing.Size(669, 273)
        Me.gcItems.TabIndex = 18
        Me.gcItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvItems})
        '
        'gvItems
        '
        Me.gvItems.GridControl = Me.gcItems
        Me.gvItems.Name = "gvItems"
        Me.gvItems.OptionsBehavior.Editable = False
        Me.gvItems.OptionsView.ShowGroupPanel = False
        '
        'ceFilter_machine
        '
        Me.ceFilter_machine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceFilter_machine.Location = New System.Drawing.Point(3, 364)
        Me.ceFilter_machine.Name = "ceFilter_machine"
        Me.ceFilter_machine.Properties.Caption = "Filter on machine"
        Me.ceFilter_machine.Size = New System.Drawing.Size(260, 19)
        Me.ceFilter_machine.TabIndex = 19
        '
        'ucOPC_action_item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ceFilter_machine)
        Me.Controls.Add(Me.gcItems)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.seDelay_ms)
        Me.Controls.Add(Me.lblDelay_ms)
        Me.Controls.Add(Me.seExecution_order)
        Me.Controls.Add(Me.lblExecution_order)
        Me.Controls.Add(Me.lblSet_value)
        Me.Controls.Add(Me.txtSet_value)
        Me.Controls.Add(Me.cmbOpc_item)
        Me.Controls.Add(Me.lblOpc_item)
        Me.Controls.Add(Me.cmbMachine)
        Me.Controls.Add(Me.lblMachine)
        Me.Controls.Add(Me.cmbOpc_actions)
        Me.Controls.Add(Me.lblOpc_actions)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "ucOPC_action_item"
        Me.Size = New System.Drawing.Size(675, 390)
        CType(Me.cmbOpc_actions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOpc_item.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSet_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seExecution_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seDelay_ms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceFilter_machine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblOpc_actions As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOpc_actions As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbMachine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOpc_item As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOpc_item As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSet_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSet_value As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblExecution_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seExecution_order As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seDelay_ms As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDelay_ms As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ceFilter_machine As DevExpress.XtraEditors.CheckEdit
End Class
