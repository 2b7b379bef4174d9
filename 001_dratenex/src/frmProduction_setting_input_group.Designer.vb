<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProduction_setting_input_group
    Inherits DevExpress.XtraEditors.XtraForm

    'Formuläråsidan åsidosätter dispose för att rengöra komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Krävs av Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Form Designer
    'Kan ändras med Windows Form Designer.  
    'Ändra inte med kodredigeraren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProduction_setting_input_group))
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpInput_group = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpInput_group = New System.Windows.Forms.TableLayoutPanel()
        Me.gcEdit_input_group = New DevExpress.XtraEditors.GroupControl()
        Me.tblpEdit_input_group = New System.Windows.Forms.TableLayoutPanel()
        Me.teInput_group_description = New DevExpress.XtraEditors.TextEdit()
        Me.lblInput_group_description_label = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate_new = New DevExpress.XtraEditors.SimpleButton()
        Me.ceInput = New DevExpress.XtraEditors.CheckEdit()
        Me.ceOutput = New DevExpress.XtraEditors.CheckEdit()
        Me.btnInput = New DevExpress.XtraEditors.SimpleButton()
        Me.ceMachine_specific = New DevExpress.XtraEditors.CheckEdit()
        Me.gcInput_group_container = New DevExpress.XtraEditors.GroupControl()
        Me.tblpInput_groups = New System.Windows.Forms.TableLayoutPanel()
        Me.gcInput_groups = New DevExpress.XtraGrid.GridControl()
        Me.gvInput_groups = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpInput_group_link = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpMain_edit_groups = New System.Windows.Forms.TableLayoutPanel()
        Me.gcEdit_input_groups = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbeInput_groups = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_input_groups = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEdit_input_group_label = New DevExpress.XtraEditors.LabelControl()
        Me.gcSelected_and_not_selected_properties = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcNot_selected = New DevExpress.XtraGrid.GridControl()
        Me.gvNot_selected = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSelected = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeselect = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpMachine_coupling = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpTool_property = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpTool_property = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTool_property_machine = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbMachine_coupling_input_groups = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_machine_coupling = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_machine_coupling = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_machine_coupling = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_machine_coupling = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_input_groups = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_machine_coupling = New System.ComponentModel.BackgroundWorker()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        Me.xtpInput_group.SuspendLayout()
        Me.tblpInput_group.SuspendLayout()
        CType(Me.gcEdit_input_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcEdit_input_group.SuspendLayout()
        Me.tblpEdit_input_group.SuspendLayout()
        CType(Me.teInput_group_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOutput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMachine_specific.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcInput_group_container, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcInput_group_container.SuspendLayout()
        Me.tblpInput_groups.SuspendLayout()
        CType(Me.gcInput_groups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInput_groups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpInput_group_link.SuspendLayout()
        Me.tblpMain_edit_groups.SuspendLayout()
        CType(Me.gcEdit_input_groups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcEdit_input_groups.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cbeInput_groups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected_and_not_selected_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelected_and_not_selected_properties.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.gcNot_selected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNot_selected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpMachine_coupling.SuspendLayout()
        Me.tblpTool_property.SuspendLayout()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_property.SuspendLayout()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cmbMachine_coupling_input_groups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_properties.SuspendLayout()
        CType(Me.gcAvailable_machine_coupling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_machine_coupling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_properties.SuspendLayout()
        CType(Me.gcSelected_machine_coupling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_machine_coupling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xtcMain
        '
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(0, 0)
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpInput_group
        Me.xtcMain.Size = New System.Drawing.Size(869, 607)
        Me.xtcMain.TabIndex = 0
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpInput_group, Me.xtpInput_group_link, Me.xtpMachine_coupling})
        '
        'xtpInput_group
        '
        Me.xtpInput_group.Controls.Add(Me.tblpInput_group)
        Me.xtpInput_group.Name = "xtpInput_group"
        Me.xtpInput_group.Size = New System.Drawing.Size(863, 579)
        Me.xtpInput_group.Text = "Inmatningsgrupp"
        '
        'tblpInput_group
        '
        Me.tblpInput_group.ColumnCount = 1
        Me.tblpInput_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInput_group.Controls.Add(Me.gcEdit_input_group, 0, 0)
        Me.tblpInput_group.Controls.Add(Me.gcInput_group_container, 0, 1)
        Me.tblpInput_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInput_group.Location = New System.Drawing.Point(0, 0)
        Me.tblpInput_group.Name = "tblpInput_group"
        Me.tblpInput_group.RowCount = 2
        Me.tblpInput_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.68048!))
        Me.tblpInput_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.31952!))
        Me.tblpInput_group.Size = New System.Drawing.Size(863, 579)
        Me.tblpInput_group.TabIndex = 0
        '
        'gcEdit_input_group
        '
        Me.gcEdit_input_group.Controls.Add(Me.tblpEdit_input_group)
        Me.gcEdit_input_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcEdit_input_group.Location = New System.Drawing.Point(3, 3)
        Me.gcEdit_input_group.Name = "gcEdit_input_group"
        Me.gcEdit_input_group.Size = New System.Drawing.Size(857, 78)
        Me.gcEdit_input_group.TabIndex = 0
        Me.gcEdit_input_group.Text = "Skapa inmatningsgrupp"
        '
        'tblpEdit_input_group
        '
        Me.tblpEdit_input_group.ColumnCount = 5
        Me.tblpEdit_input_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpEdit_input_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpEdit_input_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.tblpEdit_input_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.tblpEdit_input_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.tblpEdit_input_group.Controls.Add(Me.teInput_group_description, 1, 0)
        Me.tblpEdit_input_group.Controls.Add(Me.lblInput_group_description_label, 0, 0)
        Me.tblpEdit_input_group.Controls.Add(Me.btnUpdate, 0, 1)
        Me.tblpEdit_input_group.Controls.Add(Me.btnCreate_new, 3, 1)
        Me.tblpEdit_input_group.Controls.Add(Me.ceInput, 2, 0)
        Me.tblpEdit_input_group.Controls.Add(Me.ceOutput, 3, 0)
        Me.tblpEdit_input_group.Controls.Add(Me.btnInput, 2, 1)
        Me.tblpEdit_input_group.Controls.Add(Me.ceMachine_specific, 4, 0)
        Me.tblpEdit_input_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpEdit_input_group.Location = New System.Drawing.Point(2, 20)
        Me.tblpEdit_input_group.Name = "tblpEdit_input_group"
        Me.tblpEdit_input_group.RowCount = 2
        Me.tblpEdit_input_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.12281!))
        Me.tblpEdit_input_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.87719!))
        Me.tblpEdit_input_group.Size = New System.Drawing.Size(853, 56)
        Me.tblpEdit_input_group.TabIndex = 0
        '
        'teInput_group_description
        '
        Me.teInput_group_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teInput_group_description.Location = New System.Drawing.Point(103, 3)
        Me.teInput_group_description.Name = "teInput_group_description"
        Me.teInput_group_description.Size = New System.Drawing.Size(467, 20)
        Me.teInput_group_description.TabIndex = 0
        '
        'lblInput_group_description_label
        '
        Me.lblInput_group_description_label.Appearance.Options.UseTextOptions = True
        Me.lblInput_group_description_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInput_group_description_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInput_group_description_label.Location = New System.Drawing.Point(3, 3)
        Me.lblInput_group_description_label.Name = "lblInput_group_description_label"
        Me.lblInput_group_description_label.Size = New System.Drawing.Size(94, 21)
        Me.lblInput_group_description_label.TabIndex = 1
        Me.lblInput_group_description_label.Text = "Beskrivning:"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(3, 30)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 3
        Me.btnUpdate.Text = "Uppdatera"
        '
        'btnCreate_new
        '
        Me.btnCreate_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate_new.Location = New System.Drawing.Point(660, 30)
        Me.btnCreate_new.Name = "btnCreate_new"
        Me.btnCreate_new.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate_new.TabIndex = 2
        Me.btnCreate_new.Text = "Spara ny"
        '
        'ceInput
        '
        Me.ceInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceInput.EditValue = True
        Me.ceInput.Location = New System.Drawing.Point(576, 3)
        Me.ceInput.Name = "ceInput"
        Me.ceInput.Properties.Caption = "Input"
        Me.ceInput.Size = New System.Drawing.Size(77, 21)
        Me.ceInput.TabIndex = 4
        '
        'ceOutput
        '
        Me.ceOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceOutput.EditValue = True
        Me.ceOutput.Location = New System.Drawing.Point(659, 3)
        Me.ceOutput.Name = "ceOutput"
        Me.ceOutput.Properties.Caption = "Output"
        Me.ceOutput.Size = New System.Drawing.Size(76, 21)
        Me.ceOutput.TabIndex = 5
        '
        'btnInput
        '
        Me.btnInput.Location = New System.Drawing.Point(576, 30)
        Me.btnInput.Name = "btnInput"
        Me.btnInput.Size = New System.Drawing.Size(75, 23)
        Me.btnInput.TabIndex = 7
        Me.btnInput.Text = "Inmatning"
        '
        'ceMachine_specific
        '
        Me.ceMachine_specific.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceMachine_specific.Location = New System.Drawing.Point(741, 3)
        Me.ceMachine_specific.Name = "ceMachine_specific"
        Me.ceMachine_specific.Properties.Caption = "machine specific"
        Me.ceMachine_specific.Size = New System.Drawing.Size(109, 21)
        Me.ceMachine_specific.TabIndex = 8
        '
        'gcInput_group_container
        '
        Me.gcInput_group_container.Controls.Add(Me.tblpInput_groups)
        Me.gcInput_group_container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInput_group_container.Location = New System.Drawing.Point(3, 87)
        Me.gcInput_group_container.Name = "gcInput_group_container"
        Me.gcInput_group_container.Size = New System.Drawing.Size(857, 489)
        Me.gcInput_group_container.TabIndex = 1
        Me.gcInput_group_container.Text = "Inmatningsgrupper"
        '
        'tblpInput_groups
        '
        Me.tblpInput_groups.ColumnCount = 3
        Me.tblpInput_groups.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpInput_groups.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInput_groups.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpInput_groups.Controls.Add(Me.gcInput_groups, 0, 0)
        Me.tblpInput_groups.Controls.Add(Me.btnEdit, 2, 1)
        Me.tblpInput_groups.Controls.Add(Me.btnDelete, 0, 1)
        Me.tblpInput_groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInput_groups.Location = New System.Drawing.Point(2, 20)
        Me.tblpInput_groups.Name = "tblpInput_groups"
        Me.tblpInput_groups.RowCount = 2
        Me.tblpInput_groups.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInput_groups.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tblpInput_groups.Size = New System.Drawing.Size(853, 467)
        Me.tblpInput_groups.TabIndex = 0
        '
        'gcInput_groups
        '
        Me.tblpInput_groups.SetColumnSpan(Me.gcInput_groups, 3)
        Me.gcInput_groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInput_groups.Location = New System.Drawing.Point(3, 3)
        Me.gcInput_groups.MainView = Me.gvInput_groups
        Me.gcInput_groups.Name = "gcInput_groups"
        Me.gcInput_groups.Size = New System.Drawing.Size(847, 426)
        Me.gcInput_groups.TabIndex = 0
        Me.gcInput_groups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInput_groups})
        '
        'gvInput_groups
        '
        Me.gvInput_groups.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvInput_groups.Appearance.OddRow.Options.UseBackColor = True
        Me.gvInput_groups.GridControl = Me.gcInput_groups
        Me.gvInput_groups.Name = "gvInput_groups"
        Me.gvInput_groups.OptionsBehavior.Editable = False
        Me.gvInput_groups.OptionsView.EnableAppearanceOddRow = True
        Me.gvInput_groups.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit.Location = New System.Drawing.Point(756, 435)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(94, 29)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Redigera"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(3, 435)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(94, 29)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Ta bort"
        '
        'xtpInput_group_link
        '
        Me.xtpInput_group_link.Controls.Add(Me.tblpMain_edit_groups)
        Me.xtpInput_group_link.Name = "xtpInput_group_link"
        Me.xtpInput_group_link.Size = New System.Drawing.Size(863, 579)
        Me.xtpInput_group_link.Text = "Redigera grupper"
        '
        'tblpMain_edit_groups
        '
        Me.tblpMain_edit_groups.ColumnCount = 1
        Me.tblpMain_edit_groups.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_edit_groups.Controls.Add(Me.gcEdit_input_groups, 0, 0)
        Me.tblpMain_edit_groups.Controls.Add(Me.gcSelected_and_not_selected_properties, 0, 1)
        Me.tblpMain_edit_groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain_edit_groups.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain_edit_groups.Name = "tblpMain_edit_groups"
        Me.tblpMain_edit_groups.RowCount = 2
        Me.tblpMain_edit_groups.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.50777!))
        Me.tblpMain_edit_groups.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.49223!))
        Me.tblpMain_edit_groups.Size = New System.Drawing.Size(863, 579)
        Me.tblpMain_edit_groups.TabIndex = 0
        '
        'gcEdit_input_groups
        '
        Me.gcEdit_input_groups.Controls.Add(Me.TableLayoutPanel2)
        Me.gcEdit_input_groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcEdit_input_groups.Location = New System.Drawing.Point(3, 3)
        Me.gcEdit_input_groups.Name = "gcEdit_input_groups"
        Me.gcEdit_input_groups.Size = New System.Drawing.Size(857, 77)
        Me.gcEdit_input_groups.TabIndex = 0
        Me.gcEdit_input_groups.Text = "Inmatningsgrupper"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.17819!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 83.82181!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbeInput_groups, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow_input_groups, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblEdit_input_group_label, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(853, 55)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'cbeInput_groups
        '
        Me.cbeInput_groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeInput_groups.Location = New System.Drawing.Point(140, 3)
        Me.cbeInput_groups.Name = "cbeInput_groups"
        Me.cbeInput_groups.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeInput_groups.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeInput_groups.Size = New System.Drawing.Size(710, 20)
        Me.cbeInput_groups.TabIndex = 1
        '
        'btnShow_input_groups
        '
        Me.btnShow_input_groups.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_input_groups.Location = New System.Drawing.Point(775, 28)
        Me.btnShow_input_groups.Name = "btnShow_input_groups"
        Me.btnShow_input_groups.Size = New System.Drawing.Size(75, 23)
        Me.btnShow_input_groups.TabIndex = 2
        Me.btnShow_input_groups.Text = "Visa"
        '
        'lblEdit_input_group_label
        '
        Me.lblEdit_input_group_label.Appearance.Options.UseTextOptions = True
        Me.lblEdit_input_group_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblEdit_input_group_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEdit_input_group_label.Location = New System.Drawing.Point(3, 3)
        Me.lblEdit_input_group_label.Name = "lblEdit_input_group_label"
        Me.lblEdit_input_group_label.Size = New System.Drawing.Size(131, 19)
        Me.lblEdit_input_group_label.TabIndex = 3
        Me.lblEdit_input_group_label.Text = "Inmatningsgrupp:"
        '
        'gcSelected_and_not_selected_properties
        '
        Me.gcSelected_and_not_selected_properties.Controls.Add(Me.TableLayoutPanel1)
        Me.gcSelected_and_not_selected_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_and_not_selected_properties.Location = New System.Drawing.Point(3, 86)
        Me.gcSelected_and_not_selected_properties.Name = "gcSelected_and_not_selected_properties"
        Me.gcSelected_and_not_selected_properties.Size = New System.Drawing.Size(857, 490)
        Me.gcSelected_and_not_selected_properties.TabIndex = 1
        Me.gcSelected_and_not_selected_properties.Text = "Produktionsinställningar"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcNot_selected, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gcSelected, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSelect, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDeselect, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(853, 468)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'gcNot_selected
        '
        Me.gcNot_selected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcNot_selected.Location = New System.Drawing.Point(3, 3)
        Me.gcNot_selected.MainView = Me.gvNot_selected
        Me.gcNot_selected.Name = "gcNot_selected"
        Me.TableLayoutPanel1.SetRowSpan(Me.gcNot_selected, 4)
        Me.gcNot_selected.Size = New System.Drawing.Size(395, 462)
        Me.gcNot_selected.TabIndex = 0
        Me.gcNot_selected.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNot_selected})
        '
        'gvNot_selected
        '
        Me.gvNot_selected.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvNot_selected.Appearance.OddRow.Options.UseBackColor = True
        Me.gvNot_selected.GridControl = Me.gcNot_selected
        Me.gvNot_selected.Name = "gvNot_selected"
        Me.gvNot_selected.OptionsBehavior.Editable = False
        Me.gvNot_selected.OptionsSelection.MultiSelect = True
        Me.gvNot_selected.OptionsView.EnableAppearanceOddRow = True
        Me.gvNot_selected.OptionsView.ShowGroupPanel = False
        '
        'gcSelected
        '
        Me.gcSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected.Location = New System.Drawing.Point(454, 3)
        Me.gcSelected.MainView = Me.gvSelected
        Me.gcSelected.Name = "gcSelected"
        Me.TableLayoutPanel1.SetRowSpan(Me.gcSelected, 4)
        Me.gcSelected.Size = New System.Drawing.Size(396, 462)
        Me.gcSelected.TabIndex = 1
        Me.gcSelected.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected})
        '
        'gvSelected
        '
        Me.gvSelected.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected.GridControl = Me.gcSelected
        Me.gvSelected.Name = "gvSelected"
        Me.gvSelected.OptionsBehavior.Editable = False
        Me.gvSelected.OptionsSelection.MultiSelect = True
        Me.gvSelected.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected.OptionsView.ShowGroupPanel = False
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(404, 207)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(44, 23)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = ">"
        '
        'btnDeselect
        '
        Me.btnDeselect.Location = New System.Drawing.Point(404, 237)
        Me.btnDeselect.Name = "btnDeselect"
        Me.btnDeselect.Size = New System.Drawing.Size(44, 23)
        Me.btnDeselect.TabIndex = 3
        Me.btnDeselect.Text = "<"
        '
        'xtpMachine_coupling
        '
        Me.xtpMachine_coupling.Controls.Add(Me.tblpTool_property)
        Me.xtpMachine_coupling.Name = "xtpMachine_coupling"
        Me.xtpMachine_coupling.Size = New System.Drawing.Size(863, 579)
        Me.xtpMachine_coupling.Text = "Maskinkoppling"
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
        Me.tblpTool_property.Controls.Add(Me.gcpAvailable_machine_properties, 0, 1)
        Me.tblpTool_property.Controls.Add(Me.gcpSelected_machine_properties, 2, 1)
        Me.tblpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTool_property.Location = New System.Drawing.Point(0, 0)
        Me.tblpTool_property.Name = "tblpTool_property"
        Me.tblpTool_property.RowCount = 6
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.Size = New System.Drawing.Size(863, 579)
        Me.tblpTool_property.TabIndex = 2
        '
        'gcpTool_property
        '
        Me.tblpTool_property.SetColumnSpan(Me.gcpTool_property, 3)
        Me.gcpTool_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTool_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_property.Name = "gcpTool_property"
        Me.gcpTool_property.Size = New System.Drawing.Size(857, 78)
        Me.gcpTool_property.TabIndex = 4
        Me.gcpTool_property.Text = "Maskinkoppling"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 244.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblTool_property_machine, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cmbMachine_coupling_input_groups, 1, 0)
        Me.tblpMachine_property_search_selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 20)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(853, 56)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'lblTool_property_machine
        '
        Me.lblTool_property_machine.Appearance.Options.UseTextOptions = True
        Me.lblTool_property_machine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_property_machine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool_property_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_property_machine.Location = New System.Drawing.Point(3, 3)
        Me.lblTool_property_machine.Name = "lblTool_property_machine"
        Me.lblTool_property_machine.Size = New System.Drawing.Size(122, 20)
        Me.lblTool_property_machine.TabIndex = 1
        Me.lblTool_property_machine.Text = "Inmatningsgrupp"
        '
        'btnSearch_tool_property
        '
        Me.btnSearch_tool_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_tool_property.Location = New System.Drawing.Point(775, 63)
        Me.btnSearch_tool_property.Name = "btnSearch_tool_property"
        Me.btnSearch_tool_property.Size = New System.Drawing.Size(75, 1)
        Me.btnSearch_tool_property.TabIndex = 3
        Me.btnSearch_tool_property.Text = "Sök"
        '
        'cmbMachine_coupling_input_groups
        '
        Me.cmbMachine_coupling_input_groups.Location = New System.Drawing.Point(131, 3)
        Me.cmbMachine_coupling_input_groups.Name = "cmbMachine_coupling_input_groups"
        Me.cmbMachine_coupling_input_groups.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine_coupling_input_groups.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine_coupling_input_groups.Size = New System.Drawing.Size(238, 20)
        Me.cmbMachine_coupling_input_groups.TabIndex = 4
        '
        'btnRemove
        '
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove.Location = New System.Drawing.Point(409, 345)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "<"
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd.Location = New System.Drawing.Point(409, 316)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = ">"
        '
        'gcpAvailable_machine_properties
        '
        Me.gcpAvailable_machine_properties.Controls.Add(Me.gcAvailable_machine_coupling)
        Me.gcpAvailable_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_properties.Location = New System.Drawing.Point(3, 87)
        Me.gcpAvailable_machine_properties.Name = "gcpAvailable_machine_properties"
        Me.tblpTool_property.SetRowSpan(Me.gcpAvailable_machine_properties, 5)
        Me.gcpAvailable_machine_properties.Size = New System.Drawing.Size(400, 489)
        Me.gcpAvailable_machine_properties.TabIndex = 6
        Me.gcpAvailable_machine_properties.Text = "Tillgängliga"
        '
        'gcAvailable_machine_coupling
        '
        Me.gcAvailable_machine_coupling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_machine_coupling.Location = New System.Drawing.Point(2, 20)
        Me.gcAvailable_machine_coupling.MainView = Me.gvAvailable_machine_coupling
        Me.gcAvailable_machine_coupling.Name = "gcAvailable_machine_coupling"
        Me.gcAvailable_machine_coupling.Size = New System.Drawing.Size(396, 467)
        Me.gcAvailable_machine_coupling.TabIndex = 0
        Me.gcAvailable_machine_coupling.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_machine_coupling})
        '
        'gvAvailable_machine_coupling
        '
        Me.gvAvailable_machine_coupling.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_machine_coupling.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_machine_coupling.GridControl = Me.gcAvailable_machine_coupling
        Me.gvAvailable_machine_coupling.Name = "gvAvailable_machine_coupling"
        Me.gvAvailable_machine_coupling.OptionsBehavior.Editable = False
        Me.gvAvailable_machine_coupling.OptionsSelection.MultiSelect = True
        Me.gvAvailable_machine_coupling.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_machine_coupling.OptionsView.ShowGroupPanel = False
        '
        'gcpSelected_machine_properties
        '
        Me.gcpSelected_machine_properties.Controls.Add(Me.gcSelected_machine_coupling)
        Me.gcpSelected_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_properties.Location = New System.Drawing.Point(459, 87)
        Me.gcpSelected_machine_properties.Name = "gcpSelected_machine_properties"
        Me.tblpTool_property.SetRowSpan(Me.gcpSelected_machine_properties, 5)
        Me.gcpSelected_machine_properties.Size = New System.Drawing.Size(401, 489)
        Me.gcpSelected_machine_properties.TabIndex = 7
        Me.gcpSelected_machine_properties.Text = "Valda"
        '
        'gcSelected_machine_coupling
        '
        Me.gcSelected_machine_coupling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_machine_coupling.Location = New System.Drawing.Point(2, 20)
        Me.gcSelected_machine_coupling.MainView = Me.gvSelected_machine_coupling
        Me.gcSelected_machine_coupling.Name = "gcSelected_machine_coupling"
        Me.gcSelected_machine_coupling.Size = New System.Drawing.Size(397, 467)
        Me.gcSelected_machine_coupling.TabIndex = 1
        Me.gcSelected_machine_coupling.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_machine_coupling})
        '
        'gvSelected_machine_coupling
        '
        Me.gvSelected_machine_coupling.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_machine_coupling.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_machine_coupling.GridControl = Me.gcSelected_machine_coupling
        Me.gvSelected_machine_coupling.Name = "gvSelected_machine_coupling"
        Me.gvSelected_machine_coupling.OptionsBehavior.Editable = False
        Me.gvSelected_machine_coupling.OptionsSelection.MultiSelect = True
        Me.gvSelected_machine_coupling.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_machine_coupling.OptionsView.ShowGroupPanel = False
        '
        'frmProduction_setting_input_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 607)
        Me.Controls.Add(Me.xtcMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProduction_setting_input_group"
        Me.Text = "Inmatningsgrupper"
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        Me.xtpInput_group.ResumeLayout(False)
        Me.tblpInput_group.ResumeLayout(False)
        CType(Me.gcEdit_input_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcEdit_input_group.ResumeLayout(False)
        Me.tblpEdit_input_group.ResumeLayout(False)
        Me.tblpEdit_input_group.PerformLayout()
        CType(Me.teInput_group_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOutput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMachine_specific.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcInput_group_container, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcInput_group_container.ResumeLayout(False)
        Me.tblpInput_groups.ResumeLayout(False)
        CType(Me.gcInput_groups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInput_groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpInput_group_link.ResumeLayout(False)
        Me.tblpMain_edit_groups.ResumeLayout(False)
        CType(Me.gcEdit_input_groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcEdit_input_groups.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cbeInput_groups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected_and_not_selected_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelected_and_not_selected_properties.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.gcNot_selected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNot_selected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpMachine_coupling.ResumeLayout(False)
        Me.tblpTool_property.ResumeLayout(False)
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_property.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cmbMachine_coupling_input_groups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_properties.ResumeLayout(False)
        CType(Me.gcAvailable_machine_coupling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_machine_coupling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_properties.ResumeLayout(False)
        CType(Me.gcSelected_machine_coupling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_machine_coupling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents xtcMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpInput_group As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblpInput_group As TableLayoutPanel
    Friend WithEvents gcEdit_input_group As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xtpInput_group_link As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcInput_group_container As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpEdit_input_group As TableLayoutPanel
    Friend WithEvents tblpInput_groups As TableLayoutPanel
    Friend WithEvents gcInput_groups As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInput_groups As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents teInput_group_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblInput_group_description_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreate_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_input_groups As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpMain_edit_groups As TableLayoutPanel
    Friend WithEvents gcEdit_input_groups As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents cbeInput_groups As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnShow_input_groups As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEdit_input_group_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcSelected_and_not_selected_properties As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents gcNot_selected As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNot_selected As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcSelected As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeselect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceInput As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceOutput As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnInput As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtpMachine_coupling As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblpTool_property As TableLayoutPanel
    Friend WithEvents gcpTool_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpMachine_property_search_selection As TableLayoutPanel
    Friend WithEvents lblTool_property_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpAvailable_machine_properties As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_machine_coupling As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_machine_coupling As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcpSelected_machine_properties As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_machine_coupling As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_machine_coupling As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_machine_coupling As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmbMachine_coupling_input_groups As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ceMachine_specific As DevExpress.XtraEditors.CheckEdit
End Class
