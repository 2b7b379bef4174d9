<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_machines_having_scrap_reasons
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_machines_having_scrap_reasons))
        Me.gcpTool_property = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblMachine_having_scrap_reasons = New System.Windows.Forms.Label()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblScrap_reason = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbMachine_specific_scrap_reasons = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.gcAvailable_machines = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_machines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSelected_machines = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_machines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tblpTool_property = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_scrap_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.gcpSelected_machine_scrap_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.btnAdd_all = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_all = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwMachines_having_scrap_reasons = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_property.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cmbMachine_specific_scrap_reasons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvailable_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpTool_property.SuspendLayout()
        CType(Me.gcpAvailable_machine_scrap_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_scrap_reasons.SuspendLayout()
        CType(Me.gcpSelected_machine_scrap_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_scrap_reasons.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcpTool_property
        '
        Me.tblpTool_property.SetColumnSpan(Me.gcpTool_property, 3)
        Me.gcpTool_property.Controls.Add(Me.PictureBox2)
        Me.gcpTool_property.Controls.Add(Me.lblMachine_having_scrap_reasons)
        Me.gcpTool_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpTool_property.Controls.Add(Me.Label1)
        Me.gcpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTool_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_property.Name = "gcpTool_property"
        Me.gcpTool_property.Size = New System.Drawing.Size(879, 78)
        Me.gcpTool_property.TabIndex = 4
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'lblMachine_having_scrap_reasons
        '
        Me.lblMachine_having_scrap_reasons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_having_scrap_reasons.Location = New System.Drawing.Point(34, 11)
        Me.lblMachine_having_scrap_reasons.Name = "lblMachine_having_scrap_reasons"
        Me.lblMachine_having_scrap_reasons.Size = New System.Drawing.Size(862, 20)
        Me.lblMachine_having_scrap_reasons.TabIndex = 4
        Me.lblMachine_having_scrap_reasons.Text = "Machines having scrap reasons"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 244.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblScrap_reason, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cmbMachine_specific_scrap_reasons, 1, 0)
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 39)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(875, 37)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'lblScrap_reason
        '
        Me.lblScrap_reason.Appearance.Options.UseTextOptions = True
        Me.lblScrap_reason.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblScrap_reason.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblScrap_reason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason.Location = New System.Drawing.Point(3, 3)
        Me.lblScrap_reason.Name = "lblScrap_reason"
        Me.lblScrap_reason.Size = New System.Drawing.Size(122, 20)
        Me.lblScrap_reason.TabIndex = 1
        Me.lblScrap_reason.Text = "Scrap reason"
        '
        'btnSearch_tool_property
        '
        Me.btnSearch_tool_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_tool_property.Location = New System.Drawing.Point(797, 63)
        Me.btnSearch_tool_property.Name = "btnSearch_tool_property"
        Me.btnSearch_tool_property.Size = New System.Drawing.Size(75, 1)
        Me.btnSearch_tool_property.TabIndex = 3
        Me.btnSearch_tool_property.Text = "Sök"
        '
        'cmbMachine_specific_scrap_reasons
        '
        Me.cmbMachine_specific_scrap_reasons.Location = New System.Drawing.Point(131, 3)
        Me.cmbMachine_specific_scrap_reasons.Name = "cmbMachine_specific_scrap_reasons"
        Me.cmbMachine_specific_scrap_reasons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine_specific_scrap_reasons.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine_specific_scrap_reasons.Size = New System.Drawing.Size(238, 20)
        Me.cmbMachine_specific_scrap_reasons.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-9, -13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1398, 50)
        Me.Label1.TabIndex = 10
        '
        'btnRemove
        '
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove.Location = New System.Drawing.Point(420, 329)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "<"
        '
        'gcAvailable_machines
        '
        Me.gcAvailable_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_machines.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_machines.MainView = Me.gvAvailable_machines
        Me.gcAvailable_machines.Name = "gcAvailable_machines"
        Me.gcAvailable_machines.Size = New System.Drawing.Size(407, 531)
        Me.gcAvailable_machines.TabIndex = 0
        Me.gcAvailable_machines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_machines})
        '
        'gvAvailable_machines
        '
        Me.gvAvailable_machines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_machines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_machines.GridControl = Me.gcAvailable_machines
        Me.gvAvailable_machines.Name = "gvAvailable_machines"
        Me.gvAvailable_machines.OptionsBehavior.Editable = False
        Me.gvAvailable_machines.OptionsSelection.MultiSelect = True
        Me.gvAvailable_machines.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_machines.OptionsView.ShowGroupPanel = False
        '
        'gcSelected_machines
        '
        Me.gcSelected_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_machines.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_machines.MainView = Me.gvSelected_machines
        Me.gcSelected_machines.Name = "gcSelected_machines"
        Me.gcSelected_machines.Size = New System.Drawing.Size(408, 531)
        Me.gcSelected_machines.TabIndex = 1
        Me.gcSelected_machines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_machines})
        '
        'gvSelected_machines
        '
        Me.gvSelected_machines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_machines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_machines.GridControl = Me.gcSelected_machines
        Me.gvSelected_machines.Name = "gvSelected_machines"
        Me.gvSelected_machines.OptionsBehavior.Editable = False
        Me.gvSelected_machines.OptionsSelection.MultiSelect = True
        Me.gvSelected_machines.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_machines.OptionsView.ShowGroupPanel = False
        '
        'tblpTool_property
        '
        Me.tblpTool_property.ColumnCount = 3
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.Controls.Add(Me.gcpTool_property, 0, 0)
        Me.tblpTool_property.Controls.Add(Me.btnRemove, 1, 4)
        Me.tblpTool_property.Controls.Add(Me.btnAdd, 1, 3)
        Me.tblpTool_property.Controls.Add(Me.gcpAvailable_machine_scrap_reasons, 0, 1)
        Me.tblpTool_property.Controls.Add(Me.gcpSelected_machine_scrap_reasons, 2, 1)
        Me.tblpTool_property.Controls.Add(Me.btnAdd_all, 1, 6)
        Me.tblpTool_property.Controls.Add(Me.btnRemove_all, 1, 7)
        Me.tblpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTool_property.Location = New System.Drawing.Point(0, 0)
        Me.tblpTool_property.Name = "tblpTool_property"
        Me.tblpTool_property.RowCount = 9
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.Size = New System.Drawing.Size(885, 646)
        Me.tblpTool_property.TabIndex = 4
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd.Location = New System.Drawing.Point(420, 300)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = ">"
        '
        'gcpAvailable_machine_scrap_reasons
        '
        Me.gcpAvailable_machine_scrap_reasons.Controls.Add(Me.gcAvailable_machines)
        Me.gcpAvailable_machine_scrap_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_scrap_reasons.Location = New System.Drawing.Point(3, 87)
        Me.gcpAvailable_machine_scrap_reasons.Name = "gcpAvailable_machine_scrap_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpAvailable_machine_scrap_reasons, 8)
        Me.gcpAvailable_machine_scrap_reasons.Size = New System.Drawing.Size(411, 556)
        Me.gcpAvailable_machine_scrap_reasons.TabIndex = 6
        Me.gcpAvailable_machine_scrap_reasons.Text = "Available machines"
        '
        'gcpSelected_machine_scrap_reasons
        '
        Me.gcpSelected_machine_scrap_reasons.Controls.Add(Me.gcSelected_machines)
        Me.gcpSelected_machine_scrap_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_scrap_reasons.Location = New System.Drawing.Point(470, 87)
        Me.gcpSelected_machine_scrap_reasons.Name = "gcpSelected_machine_scrap_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpSelected_machine_scrap_reasons, 8)
        Me.gcpSelected_machine_scrap_reasons.Size = New System.Drawing.Size(412, 556)
        Me.gcpSelected_machine_scrap_reasons.TabIndex = 7
        Me.gcpSelected_machine_scrap_reasons.Text = "Selected machines"
        '
        'btnAdd_all
        '
        Me.btnAdd_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_all.Location = New System.Drawing.Point(420, 398)
        Me.btnAdd_all.Name = "btnAdd_all"
        Me.btnAdd_all.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd_all.TabIndex = 8
        Me.btnAdd_all.Text = ">>"
        '
        'btnRemove_all
        '
        Me.btnRemove_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_all.Location = New System.Drawing.Point(420, 427)
        Me.btnRemove_all.Name = "btnRemove_all"
        Me.btnRemove_all.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove_all.TabIndex = 9
        Me.btnRemove_all.Text = "<<"
        '
        'bgwMachines_having_scrap_reasons
        '
        '
        'ucAdmin_machines_having_scrap_reasons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpTool_property)
        Me.Name = "ucAdmin_machines_having_scrap_reasons"
        Me.Size = New System.Drawing.Size(885, 646)
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_property.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cmbMachine_specific_scrap_reasons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvailable_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_machines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpTool_property.ResumeLayout(False)
        CType(Me.gcpAvailable_machine_scrap_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_scrap_reasons.ResumeLayout(False)
        CType(Me.gcpSelected_machine_scrap_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_scrap_reasons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcpTool_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpTool_property As Windows.Forms.TableLayoutPanel
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpAvailable_machine_scrap_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_machines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_machines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcpSelected_machine_scrap_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_machines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_machines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAdd_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblMachine_having_scrap_reasons As Label
    Friend WithEvents tblpMachine_property_search_selection As Windows.Forms.TableLayoutPanel
    Friend WithEvents lblScrap_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbMachine_specific_scrap_reasons As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwMachines_having_scrap_reasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As Label
End Class
