Partial Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTool_machine_settings_main))
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpMain = New DevExpress.XtraTab.XtraTabPage()
        Me.gpMachine_setting_property_grid = New DevExpress.XtraEditors.GroupControl()
        Me.gcTool_machine_setting_tool_type_property = New DevExpress.XtraGrid.GridControl()
        Me.gvTool_machine_setting_tool_type_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUpdate_tool_machine_setting_tool_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpTool_machine_setting_tool_type_property = New DevExpress.XtraEditors.GroupControl()
        Me.btnAdd_tool_id_tool_machine_setting = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeTool_machine_setting_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_tool_machine_setting_tool_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeTool_setting_tool_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeTool_machine_setting_tool_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.teTool_machine_setting_machine_ids = New DevExpress.XtraEditors.TextEdit()
        Me.lblTool_machine_setting_machine_ids = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_setting_tool_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool_machine_setting_tool_id = New DevExpress.XtraEditors.LabelControl()
        Me.xtpProperty_group = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpProperty_group = New System.Windows.Forms.TableLayoutPanel()
        Me.gpProperty = New DevExpress.XtraEditors.GroupControl()
        Me.btnReload_group = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.teProperty_note = New DevExpress.XtraEditors.TextEdit()
        Me.lblProperty_note = New DevExpress.XtraEditors.LabelControl()
        Me.lblProperty_description = New DevExpress.XtraEditors.LabelControl()
        Me.teProperty_description = New DevExpress.XtraEditors.TextEdit()
        Me.lblProperty_group_link = New DevExpress.XtraEditors.LabelControl()
        Me.cbeProperty_group_link = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblProperty_order = New DevExpress.XtraEditors.LabelControl()
        Me.seProperty_order = New DevExpress.XtraEditors.SpinEdit()
        Me.lblUnit = New DevExpress.XtraEditors.LabelControl()
        Me.cbeUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblProperty_field_length = New DevExpress.XtraEditors.LabelControl()
        Me.seProperty_field_length = New DevExpress.XtraEditors.SpinEdit()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProperty_save_as = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProperty_update = New DevExpress.XtraEditors.SimpleButton()
        Me.gpProperty_grid = New DevExpress.XtraEditors.GroupControl()
        Me.btnProperty_edit = New DevExpress.XtraEditors.SimpleButton()
        Me.gcProperty = New DevExpress.XtraGrid.GridControl()
        Me.gvProperty = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnProperty_delete = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpMachine_property = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpMachine_property = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpTool_machine_property = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTool_machine_property_machine = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_tool_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTool_machine_property_group = New DevExpress.XtraEditors.LabelControl()
        Me.cbeTool_machine_property_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeTool_machine_property_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnRemove_selected_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_tool_machine_property = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_tool_machine_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_tool_machine_property = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_tool_machine_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xtpProperty_machine_settings = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcProperty_tool = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblProperties = New DevExpress.XtraEditors.LabelControl()
        Me.cbxProperties = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_properties_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_selected_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machines = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_property_machines = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_property_machines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_machines = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_property_machines = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_property_machines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_property = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_machine_property_machine_and_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_available_and_selected_tool_machine_properties = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_machine_id_tool_type = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_units = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_machine_tools = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_machines = New System.ComponentModel.BackgroundWorker()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        Me.xtpMain.SuspendLayout()
        CType(Me.gpMachine_setting_property_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpMachine_setting_property_grid.SuspendLayout()
        CType(Me.gcTool_machine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTool_machine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpTool_machine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_machine_setting_tool_type_property.SuspendLayout()
        CType(Me.cbeTool_machine_setting_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeTool_setting_tool_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeTool_machine_setting_tool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teTool_machine_setting_machine_ids.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpProperty_group.SuspendLayout()
        Me.tblpProperty_group.SuspendLayout()
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.teProperty_note.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seProperty_field_length.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty_grid.SuspendLayout()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpMachine_property.SuspendLayout()
        Me.tblpMachine_property.SuspendLayout()
        CType(Me.gcpTool_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_machine_property.SuspendLayout()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cbeTool_machine_property_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeTool_machine_property_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_properties.SuspendLayout()
        CType(Me.gcAvailable_tool_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_tool_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_properties.SuspendLayout()
        CType(Me.gcSelected_tool_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_tool_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpProperty_machine_settings.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.gcProperty_tool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProperty_tool.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.cbxProperties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machines.SuspendLayout()
        CType(Me.gcAvailable_property_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_property_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machines.SuspendLayout()
        CType(Me.gcSelected_property_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_property_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xtcMain
        '
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(0, 0)
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpMain
        Me.xtcMain.Size = New System.Drawing.Size(1008, 661)
        Me.xtcMain.TabIndex = 0
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMain, Me.xtpProperty_group, Me.xtpMachine_property, Me.xtpProperty_machine_settings})
        '
        'xtpMain
        '
        Me.xtpMain.Controls.Add(Me.gpMachine_setting_property_grid)
        Me.xtpMain.Controls.Add(Me.gcpTool_machine_setting_tool_type_property)
        Me.xtpMain.Name = "xtpMain"
        Me.xtpMain.Size = New System.Drawing.Size(1006, 636)
        Me.xtpMain.Text = "Produktionsinställningar"
        '
        'gpMachine_setting_property_grid
        '
        Me.gpMachine_setting_property_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.gcTool_machine_setting_tool_type_property)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.btnUpdate_tool_machine_setting_tool_type_property)
        Me.gpMachine_setting_property_grid.Location = New System.Drawing.Point(3, 134)
        Me.gpMachine_setting_property_grid.Name = "gpMachine_setting_property_grid"
        Me.gpMachine_setting_property_grid.Size = New System.Drawing.Size(996, 492)
        Me.gpMachine_setting_property_grid.TabIndex = 3
        Me.gpMachine_setting_property_grid.Text = "Produktionsinställningar"
        '
        'gcTool_machine_setting_tool_type_property
        '
        Me.gcTool_machine_setting_tool_type_property.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTool_machine_setting_tool_type_property.Location = New System.Drawing.Point(5, 23)
        Me.gcTool_machine_setting_tool_type_property.MainView = Me.gvTool_machine_setting_tool_type_property
        Me.gcTool_machine_setting_tool_type_property.Name = "gcTool_machine_setting_tool_type_property"
        Me.gcTool_machine_setting_tool_type_property.Size = New System.Drawing.Size(986, 435)
        Me.gcTool_machine_setting_tool_type_property.TabIndex = 1
        Me.gcTool_machine_setting_tool_type_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTool_machine_setting_tool_type_property})
        '
        'gvTool_machine_setting_tool_type_property
        '
        Me.gvTool_machine_setting_tool_type_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvTool_machine_setting_tool_type_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvTool_machine_setting_tool_type_property.GridControl = Me.gcTool_machine_setting_tool_type_property
        Me.gvTool_machine_setting_tool_type_property.Name = "gvTool_machine_setting_tool_type_property"
        Me.gvTool_machine_setting_tool_type_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvTool_machine_setting_tool_type_property.OptionsView.ShowGroupPanel = False
        '
        'btnUpdate_tool_machine_setting_tool_type_property
        '
        Me.btnUpdate_tool_machine_setting_tool_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_tool_machine_setting_tool_type_property.Enabled = False
        Me.btnUpdate_tool_machine_setting_tool_type_property.Location = New System.Drawing.Point(916, 464)
        Me.btnUpdate_tool_machine_setting_tool_type_property.Name = "btnUpdate_tool_machine_setting_tool_type_property"
        Me.btnUpdate_tool_machine_setting_tool_type_property.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate_tool_machine_setting_tool_type_property.TabIndex = 2
        Me.btnUpdate_tool_machine_setting_tool_type_property.Text = "Uppdatera"
        '
        'gcpTool_machine_setting_tool_type_property
        '
        Me.gcpTool_machine_setting_tool_type_property.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.btnAdd_tool_id_tool_machine_setting)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.cbeTool_machine_setting_machine_id)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.btnShow_tool_machine_setting_tool_type_property)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.cbeTool_setting_tool_type)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.cbeTool_machine_setting_tool_id)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.teTool_machine_setting_machine_ids)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.lblTool_machine_setting_machine_ids)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.lblMachine_setting_tool_type)
        Me.gcpTool_machine_setting_tool_type_property.Controls.Add(Me.lblTool_machine_setting_tool_id)
        Me.gcpTool_machine_setting_tool_type_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_machine_setting_tool_type_property.Name = "gcpTool_machine_setting_tool_type_property"
        Me.gcpTool_machine_setting_tool_type_property.Size = New System.Drawing.Size(996, 125)
        Me.gcpTool_machine_setting_tool_type_property.TabIndex = 0
        Me.gcpTool_machine_setting_tool_type_property.Text = "Egenskaper"
        '
        'btnAdd_tool_id_tool_machine_setting
        '
        Me.btnAdd_tool_id_tool_machine_setting.Location = New System.Drawing.Point(685, 47)
        Me.btnAdd_tool_id_tool_machine_setting.Name = "btnAdd_tool_id_tool_machine_setting"
        Me.btnAdd_tool_id_tool_machine_setting.Size = New System.Drawing.Size(32, 23)
        Me.btnAdd_tool_id_tool_machine_setting.TabIndex = 5
        Me.btnAdd_tool_id_tool_machine_setting.Text = "+"
        '
        'cbeTool_machine_setting_machine_id
        '
        Me.cbeTool_machine_setting_machine_id.Location = New System.Drawing.Point(475, 49)
        Me.cbeTool_machine_setting_machine_id.Name = "cbeTool_machine_setting_machine_id"
        Me.cbeTool_machine_setting_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_machine_setting_machine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeTool_machine_setting_machine_id.Size = New System.Drawing.Size(204, 20)
        Me.cbeTool_machine_setting_machine_id.TabIndex = 4
        '
        'btnShow_tool_machine_setting_tool_type_property
        '
        Me.btnShow_tool_machine_setting_tool_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_tool_machine_setting_tool_type_property.Location = New System.Drawing.Point(872, 97)
        Me.btnShow_tool_machine_setting_tool_type_property.Name = "btnShow_tool_machine_setting_tool_type_property"
        Me.btnShow_tool_machine_setting_tool_type_property.Size = New System.Drawing.Size(119, 23)
        Me.btnShow_tool_machine_setting_tool_type_property.TabIndex = 6
        Me.btnShow_tool_machine_setting_tool_type_property.Text = "Visa"
        '
        'cbeTool_setting_tool_type
        '
        Me.cbeTool_setting_tool_type.Location = New System.Drawing.Point(221, 23)
        Me.cbeTool_setting_tool_type.Name = "cbeTool_setting_tool_type"
        Me.cbeTool_setting_tool_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_setting_tool_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeTool_setting_tool_type.Size = New System.Drawing.Size(496, 20)
        Me.cbeTool_setting_tool_type.TabIndex = 2
        Me.cbeTool_setting_tool_type.Visible = False
        '
        'cbeTool_machine_setting_tool_id
        '
        Me.cbeTool_machine_setting_tool_id.Location = New System.Drawing.Point(221, 76)
        Me.cbeTool_machine_setting_tool_id.Name = "cbeTool_machine_setting_tool_id"
        Me.cbeTool_machine_setting_tool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_machine_setting_tool_id.Size = New System.Drawing.Size(496, 20)
        Me.cbeTool_machine_setting_tool_id.TabIndex = 1
        '
        'teTool_machine_setting_machine_ids
        '
        Me.teTool_machine_setting_machine_ids.Location = New System.Drawing.Point(221, 49)
        Me.teTool_machine_setting_machine_ids.Name = "teTool_machine_setting_machine_ids"
        Me.teTool_machine_setting_machine_ids.Size = New System.Drawing.Size(248, 20)
        Me.teTool_machine_setting_machine_ids.TabIndex = 3
        '
        'lblTool_machine_setting_machine_ids
        '
        Me.lblTool_machine_setting_machine_ids.Appearance.Options.UseTextOptions = True
        Me.lblTool_machine_setting_machine_ids.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_machine_setting_machine_ids.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool_machine_setting_machine_ids.Location = New System.Drawing.Point(80, 52)
        Me.lblTool_machine_setting_machine_ids.Name = "lblTool_machine_setting_machine_ids"
        Me.lblTool_machine_setting_machine_ids.Size = New System.Drawing.Size(135, 13)
        Me.lblTool_machine_setting_machine_ids.TabIndex = 2
        Me.lblTool_machine_setting_machine_ids.Text = "Maskin:"
        '
        'lblMachine_setting_tool_type
        '
        Me.lblMachine_setting_tool_type.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_tool_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_setting_tool_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_setting_tool_type.Location = New System.Drawing.Point(80, 26)
        Me.lblMachine_setting_tool_type.Name = "lblMachine_setting_tool_type"
        Me.lblMachine_setting_tool_type.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_tool_type.TabIndex = 1
        Me.lblMachine_setting_tool_type.Text = "Verktygstyp:"
        Me.lblMachine_setting_tool_type.Visible = False
        '
        'lblTool_machine_setting_tool_id
        '
        Me.lblTool_machine_setting_tool_id.Appearance.Options.UseTextOptions = True
        Me.lblTool_machine_setting_tool_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_machine_setting_tool_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool_machine_setting_tool_id.Location = New System.Drawing.Point(80, 79)
        Me.lblTool_machine_setting_tool_id.Name = "lblTool_machine_setting_tool_id"
        Me.lblTool_machine_setting_tool_id.Size = New System.Drawing.Size(135, 13)
        Me.lblTool_machine_setting_tool_id.TabIndex = 0
        Me.lblTool_machine_setting_tool_id.Text = "Verktyg:"
        '
        'xtpProperty_group
        '
        Me.xtpProperty_group.Controls.Add(Me.tblpProperty_group)
        Me.xtpProperty_group.Name = "xtpProperty_group"
        Me.xtpProperty_group.Size = New System.Drawing.Size(1006, 636)
        Me.xtpProperty_group.Text = "Egenskaper"
        '
        'tblpProperty_group
        '
        Me.tblpProperty_group.ColumnCount = 1
        Me.tblpProperty_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpProperty_group.Controls.Add(Me.gpProperty, 0, 0)
        Me.tblpProperty_group.Controls.Add(Me.gpProperty_grid, 0, 1)
        Me.tblpProperty_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProperty_group.Location = New System.Drawing.Point(0, 0)
        Me.tblpProperty_group.Name = "tblpProperty_group"
        Me.tblpProperty_group.RowCount = 2
        Me.tblpProperty_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.tblpProperty_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProperty_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpProperty_group.Size = New System.Drawing.Size(1006, 636)
        Me.tblpProperty_group.TabIndex = 2
        '
        'gpProperty
        '
        Me.gpProperty.Controls.Add(Me.btnReload_group)
        Me.gpProperty.Controls.Add(Me.TableLayoutPanel1)
        Me.gpProperty.Controls.Add(Me.btnClear)
        Me.gpProperty.Controls.Add(Me.btnProperty_save_as)
        Me.gpProperty.Controls.Add(Me.btnProperty_update)
        Me.gpProperty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpProperty.Location = New System.Drawing.Point(3, 3)
        Me.gpProperty.Name = "gpProperty"
        Me.gpProperty.Size = New System.Drawing.Size(1000, 163)
        Me.gpProperty.TabIndex = 2
        Me.gpProperty.Text = "Ny egenskap"
        '
        'btnReload_group
        '
        Me.btnReload_group.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReload_group.Location = New System.Drawing.Point(86, 135)
        Me.btnReload_group.Name = "btnReload_group"
        Me.btnReload_group.Size = New System.Drawing.Size(75, 23)
        Me.btnReload_group.TabIndex = 15
        Me.btnReload_group.Text = "Ladda grupp"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.teProperty_note, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProperty_note, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProperty_description, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.teProperty_description, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProperty_group_link, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbeProperty_group_link, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProperty_order, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.seProperty_order, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnit, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbeUnit, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProperty_field_length, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.seProperty_field_length, 3, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 21)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(989, 108)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'teProperty_note
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.teProperty_note, 3)
        Me.teProperty_note.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProperty_note.Location = New System.Drawing.Point(250, 84)
        Me.teProperty_note.Name = "teProperty_note"
        Me.teProperty_note.Properties.MaxLength = 100
        Me.teProperty_note.Size = New System.Drawing.Size(736, 20)
        Me.teProperty_note.TabIndex = 17
        '
        'lblProperty_note
        '
        Me.lblProperty_note.Appearance.Options.UseTextOptions = True
        Me.lblProperty_note.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_note.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_note.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_note.Location = New System.Drawing.Point(3, 84)
        Me.lblProperty_note.Name = "lblProperty_note"
        Me.lblProperty_note.Size = New System.Drawing.Size(241, 21)
        Me.lblProperty_note.TabIndex = 15
        Me.lblProperty_note.Text = "Anteckning:"
        '
        'lblProperty_description
        '
        Me.lblProperty_description.Appearance.Options.UseTextOptions = True
        Me.lblProperty_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_description.Location = New System.Drawing.Point(3, 3)
        Me.lblProperty_description.Name = "lblProperty_description"
        Me.lblProperty_description.Size = New System.Drawing.Size(241, 21)
        Me.lblProperty_description.TabIndex = 0
        Me.lblProperty_description.Text = "Beskrivning:"
        '
        'teProperty_description
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.teProperty_description, 3)
        Me.teProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProperty_description.Location = New System.Drawing.Point(250, 3)
        Me.teProperty_description.Name = "teProperty_description"
        Me.teProperty_description.Properties.MaxLength = 100
        Me.teProperty_description.Size = New System.Drawing.Size(736, 20)
        Me.teProperty_description.TabIndex = 6
        '
        'lblProperty_group_link
        '
        Me.lblProperty_group_link.Appearance.Options.UseTextOptions = True
        Me.lblProperty_group_link.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_group_link.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_group_link.Location = New System.Drawing.Point(3, 30)
        Me.lblProperty_group_link.Name = "lblProperty_group_link"
        Me.lblProperty_group_link.Size = New System.Drawing.Size(241, 13)
        Me.lblProperty_group_link.TabIndex = 1
        Me.lblProperty_group_link.Text = "Grupp:"
        '
        'cbeProperty_group_link
        '
        Me.cbeProperty_group_link.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbeProperty_group_link.Location = New System.Drawing.Point(250, 30)
        Me.cbeProperty_group_link.Name = "cbeProperty_group_link"
        Me.cbeProperty_group_link.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeProperty_group_link.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeProperty_group_link.Size = New System.Drawing.Size(241, 20)
        Me.cbeProperty_group_link.TabIndex = 7
        '
        'lblProperty_order
        '
        Me.lblProperty_order.Appearance.Options.UseTextOptions = True
        Me.lblProperty_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_order.Location = New System.Drawing.Point(497, 30)
        Me.lblProperty_order.Name = "lblProperty_order"
        Me.lblProperty_order.Size = New System.Drawing.Size(241, 13)
        Me.lblProperty_order.TabIndex = 2
        Me.lblProperty_order.Text = "Ordning:"
        '
        'seProperty_order
        '
        Me.seProperty_order.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seProperty_order.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seProperty_order.Location = New System.Drawing.Point(744, 30)
        Me.seProperty_order.Name = "seProperty_order"
        Me.seProperty_order.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seProperty_order.Properties.Mask.EditMask = "N00"
        Me.seProperty_order.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seProperty_order.Size = New System.Drawing.Size(242, 20)
        Me.seProperty_order.TabIndex = 8
        '
        'lblUnit
        '
        Me.lblUnit.Appearance.Options.UseTextOptions = True
        Me.lblUnit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUnit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUnit.Location = New System.Drawing.Point(3, 57)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(241, 13)
        Me.lblUnit.TabIndex = 12
        Me.lblUnit.Text = "Enhet:"
        '
        'cbeUnit
        '
        Me.cbeUnit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbeUnit.Location = New System.Drawing.Point(250, 57)
        Me.cbeUnit.Name = "cbeUnit"
        Me.cbeUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeUnit.Size = New System.Drawing.Size(241, 20)
        Me.cbeUnit.TabIndex = 13
        '
        'lblProperty_field_length
        '
        Me.lblProperty_field_length.Appearance.Options.UseTextOptions = True
        Me.lblProperty_field_length.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_field_length.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_field_length.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_field_length.Location = New System.Drawing.Point(497, 57)
        Me.lblProperty_field_length.Name = "lblProperty_field_length"
        Me.lblProperty_field_length.Size = New System.Drawing.Size(241, 21)
        Me.lblProperty_field_length.TabIndex = 14
        Me.lblProperty_field_length.Text = "Längd:"
        '
        'seProperty_field_length
        '
        Me.seProperty_field_length.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seProperty_field_length.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seProperty_field_length.Location = New System.Drawing.Point(744, 57)
        Me.seProperty_field_length.Name = "seProperty_field_length"
        Me.seProperty_field_length.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seProperty_field_length.Properties.Mask.EditMask = "N00"
        Me.seProperty_field_length.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seProperty_field_length.Size = New System.Drawing.Size(242, 20)
        Me.seProperty_field_length.TabIndex = 16
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Location = New System.Drawing.Point(5, 135)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Rensa"
        '
        'btnProperty_save_as
        '
        Me.btnProperty_save_as.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_save_as.Location = New System.Drawing.Point(839, 135)
        Me.btnProperty_save_as.Name = "btnProperty_save_as"
        Me.btnProperty_save_as.Size = New System.Drawing.Size(75, 23)
        Me.btnProperty_save_as.TabIndex = 10
        Me.btnProperty_save_as.Text = "Spara som"
        '
        'btnProperty_update
        '
        Me.btnProperty_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_update.Enabled = False
        Me.btnProperty_update.Location = New System.Drawing.Point(920, 135)
        Me.btnProperty_update.Name = "btnProperty_update"
        Me.btnProperty_update.Size = New System.Drawing.Size(75, 23)
        Me.btnProperty_update.TabIndex = 11
        Me.btnProperty_update.Text = "Uppdatera"
        '
        'gpProperty_grid
        '
        Me.gpProperty_grid.Controls.Add(Me.btnProperty_edit)
        Me.gpProperty_grid.Controls.Add(Me.gcProperty)
        Me.gpProperty_grid.Controls.Add(Me.btnProperty_delete)
        Me.gpProperty_grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpProperty_grid.Location = New System.Drawing.Point(3, 172)
        Me.gpProperty_grid.Name = "gpProperty_grid"
        Me.gpProperty_grid.Size = New System.Drawing.Size(1000, 461)
        Me.gpProperty_grid.TabIndex = 3
        Me.gpProperty_grid.Text = "Egenskaper"
        '
        'btnProperty_edit
        '
        Me.btnProperty_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_edit.Location = New System.Drawing.Point(924, 435)
        Me.btnProperty_edit.Name = "btnProperty_edit"
        Me.btnProperty_edit.Size = New System.Drawing.Size(74, 23)
        Me.btnProperty_edit.TabIndex = 0
        Me.btnProperty_edit.Text = "Redigera"
        '
        'gcProperty
        '
        Me.gcProperty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProperty.Location = New System.Drawing.Point(5, 23)
        Me.gcProperty.MainView = Me.gvProperty
        Me.gcProperty.Name = "gcProperty"
        Me.gcProperty.Size = New System.Drawing.Size(990, 408)
        Me.gcProperty.TabIndex = 2
        Me.gcProperty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProperty})
        '
        'gvProperty
        '
        Me.gvProperty.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvProperty.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProperty.GridControl = Me.gcProperty
        Me.gvProperty.Name = "gvProperty"
        Me.gvProperty.OptionsBehavior.Editable = False
        Me.gvProperty.OptionsView.EnableAppearanceOddRow = True
        Me.gvProperty.OptionsView.ShowGroupPanel = False
        '
        'btnProperty_delete
        '
        Me.btnProperty_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_delete.Location = New System.Drawing.Point(5, 435)
        Me.btnProperty_delete.Name = "btnProperty_delete"
        Me.btnProperty_delete.Size = New System.Drawing.Size(74, 23)
        Me.btnProperty_delete.TabIndex = 1
        Me.btnProperty_delete.Text = "Ta bort"
        '
        'xtpMachine_property
        '
        Me.xtpMachine_property.Controls.Add(Me.tblpMachine_property)
        Me.xtpMachine_property.Name = "xtpMachine_property"
        Me.xtpMachine_property.Size = New System.Drawing.Size(1006, 636)
        Me.xtpMachine_property.Text = "Maskiner - Egenskaper"
        '
        'tblpMachine_property
        '
        Me.tblpMachine_property.ColumnCount = 3
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.Controls.Add(Me.gcpTool_machine_property, 0, 0)
        Me.tblpMachine_property.Controls.Add(Me.btnRemove_selected_machine_property, 1, 4)
        Me.tblpMachine_property.Controls.Add(Me.btnAdd_selected_machine_property, 1, 3)
        Me.tblpMachine_property.Controls.Add(Me.gcpAvailable_machine_properties, 0, 1)
        Me.tblpMachine_property.Controls.Add(Me.gcpSelected_machine_properties, 2, 1)
        Me.tblpMachine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMachine_property.Location = New System.Drawing.Point(0, 0)
        Me.tblpMachine_property.Name = "tblpMachine_property"
        Me.tblpMachine_property.RowCount = 6
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMachine_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMachine_property.Size = New System.Drawing.Size(1006, 636)
        Me.tblpMachine_property.TabIndex = 1
        '
        'gcpTool_machine_property
        '
        Me.tblpMachine_property.SetColumnSpan(Me.gcpTool_machine_property, 3)
        Me.gcpTool_machine_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpTool_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTool_machine_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_machine_property.Name = "gcpTool_machine_property"
        Me.gcpTool_machine_property.Size = New System.Drawing.Size(1000, 124)
        Me.gcpTool_machine_property.TabIndex = 4
        Me.gcpTool_machine_property.Text = "Maskinegenskaper"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblTool_machine_property_machine, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_machine_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblTool_machine_property_group, 0, 1)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeTool_machine_property_machine_id, 1, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeTool_machine_property_group, 1, 1)
        Me.tblpMachine_property_search_selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 23)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(996, 99)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'lblTool_machine_property_machine
        '
        Me.lblTool_machine_property_machine.Appearance.Options.UseTextOptions = True
        Me.lblTool_machine_property_machine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_machine_property_machine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool_machine_property_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_machine_property_machine.Location = New System.Drawing.Point(3, 3)
        Me.lblTool_machine_property_machine.Name = "lblTool_machine_property_machine"
        Me.lblTool_machine_property_machine.Size = New System.Drawing.Size(144, 24)
        Me.lblTool_machine_property_machine.TabIndex = 1
        Me.lblTool_machine_property_machine.Text = "Maskin:"
        '
        'btnSearch_tool_machine_property
        '
        Me.btnSearch_tool_machine_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_tool_machine_property.Location = New System.Drawing.Point(918, 73)
        Me.btnSearch_tool_machine_property.Name = "btnSearch_tool_machine_property"
        Me.btnSearch_tool_machine_property.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_tool_machine_property.TabIndex = 3
        Me.btnSearch_tool_machine_property.Text = "Sök"
        '
        'lblTool_machine_property_group
        '
        Me.lblTool_machine_property_group.Appearance.Options.UseTextOptions = True
        Me.lblTool_machine_property_group.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_machine_property_group.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool_machine_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_machine_property_group.Location = New System.Drawing.Point(3, 33)
        Me.lblTool_machine_property_group.Name = "lblTool_machine_property_group"
        Me.lblTool_machine_property_group.Size = New System.Drawing.Size(144, 24)
        Me.lblTool_machine_property_group.TabIndex = 2
        Me.lblTool_machine_property_group.Text = "Grupp:"
        '
        'cbeTool_machine_property_machine_id
        '
        Me.cbeTool_machine_property_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeTool_machine_property_machine_id.Location = New System.Drawing.Point(153, 3)
        Me.cbeTool_machine_property_machine_id.Name = "cbeTool_machine_property_machine_id"
        Me.cbeTool_machine_property_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_machine_property_machine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeTool_machine_property_machine_id.Size = New System.Drawing.Size(312, 20)
        Me.cbeTool_machine_property_machine_id.TabIndex = 1
        '
        'cbeTool_machine_property_group
        '
        Me.cbeTool_machine_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeTool_machine_property_group.Location = New System.Drawing.Point(153, 33)
        Me.cbeTool_machine_property_group.Name = "cbeTool_machine_property_group"
        Me.cbeTool_machine_property_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_machine_property_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeTool_machine_property_group.Size = New System.Drawing.Size(312, 20)
        Me.cbeTool_machine_property_group.TabIndex = 2
        '
        'btnRemove_selected_machine_property
        '
        Me.btnRemove_selected_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_machine_property.Location = New System.Drawing.Point(481, 398)
        Me.btnRemove_selected_machine_property.Name = "btnRemove_selected_machine_property"
        Me.btnRemove_selected_machine_property.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_machine_property.TabIndex = 6
        Me.btnRemove_selected_machine_property.Text = "<"
        '
        'btnAdd_selected_machine_property
        '
        Me.btnAdd_selected_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_machine_property.Location = New System.Drawing.Point(481, 373)
        Me.btnAdd_selected_machine_property.Name = "btnAdd_selected_machine_property"
        Me.btnAdd_selected_machine_property.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_machine_property.TabIndex = 5
        Me.btnAdd_selected_machine_property.Text = ">"
        '
        'gcpAvailable_machine_properties
        '
        Me.gcpAvailable_machine_properties.Controls.Add(Me.gcAvailable_tool_machine_property)
        Me.gcpAvailable_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_properties.Location = New System.Drawing.Point(3, 133)
        Me.gcpAvailable_machine_properties.Name = "gcpAvailable_machine_properties"
        Me.tblpMachine_property.SetRowSpan(Me.gcpAvailable_machine_properties, 5)
        Me.gcpAvailable_machine_properties.Size = New System.Drawing.Size(472, 500)
        Me.gcpAvailable_machine_properties.TabIndex = 6
        Me.gcpAvailable_machine_properties.Text = "Tillgängliga"
        '
        'gcAvailable_tool_machine_property
        '
        Me.gcAvailable_tool_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_tool_machine_property.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_tool_machine_property.MainView = Me.gvAvailable_tool_machine_property
        Me.gcAvailable_tool_machine_property.Name = "gcAvailable_tool_machine_property"
        Me.gcAvailable_tool_machine_property.Size = New System.Drawing.Size(468, 475)
        Me.gcAvailable_tool_machine_property.TabIndex = 0
        Me.gcAvailable_tool_machine_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_tool_machine_property})
        '
        'gvAvailable_tool_machine_property
        '
        Me.gvAvailable_tool_machine_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_tool_machine_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_tool_machine_property.GridControl = Me.gcAvailable_tool_machine_property
        Me.gvAvailable_tool_machine_property.Name = "gvAvailable_tool_machine_property"
        Me.gvAvailable_tool_machine_property.OptionsBehavior.Editable = False
        Me.gvAvailable_tool_machine_property.OptionsSelection.MultiSelect = True
        Me.gvAvailable_tool_machine_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_tool_machine_property.OptionsView.ShowGroupPanel = False
        '
        'gcpSelected_machine_properties
        '
        Me.gcpSelected_machine_properties.Controls.Add(Me.gcSelected_tool_machine_property)
        Me.gcpSelected_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_properties.Location = New System.Drawing.Point(531, 133)
        Me.gcpSelected_machine_properties.Name = "gcpSelected_machine_properties"
        Me.tblpMachine_property.SetRowSpan(Me.gcpSelected_machine_properties, 5)
        Me.gcpSelected_machine_properties.Size = New System.Drawing.Size(472, 500)
        Me.gcpSelected_machine_properties.TabIndex = 7
        Me.gcpSelected_machine_properties.Text = "Valda"
        '
        'gcSelected_tool_machine_property
        '
        Me.gcSelected_tool_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_tool_machine_property.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_tool_machine_property.MainView = Me.gvSelected_tool_machine_property
        Me.gcSelected_tool_machine_property.Name = "gcSelected_tool_machine_property"
        Me.gcSelected_tool_machine_property.Size = New System.Drawing.Size(468, 475)
        Me.gcSelected_tool_machine_property.TabIndex = 1
        Me.gcSelected_tool_machine_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_tool_machine_property})
        '
        'gvSelected_tool_machine_property
        '
        Me.gvSelected_tool_machine_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_tool_machine_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_tool_machine_property.GridControl = Me.gcSelected_tool_machine_property
        Me.gvSelected_tool_machine_property.Name = "gvSelected_tool_machine_property"
        Me.gvSelected_tool_machine_property.OptionsBehavior.Editable = False
        Me.gvSelected_tool_machine_property.OptionsSelection.MultiSelect = True
        Me.gvSelected_tool_machine_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_tool_machine_property.OptionsView.ShowGroupPanel = False
        '
        'xtpProperty_machine_settings
        '
        Me.xtpProperty_machine_settings.Controls.Add(Me.TableLayoutPanel2)
        Me.xtpProperty_machine_settings.Name = "xtpProperty_machine_settings"
        Me.xtpProperty_machine_settings.Size = New System.Drawing.Size(1006, 636)
        Me.xtpProperty_machine_settings.Text = "Egenskaper - Maskiner"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.gcProperty_tool, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnRemove_selected_tool, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAdd_selected_tool, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.gcpAvailable_machines, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.gcpSelected_machines, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1006, 636)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'gcProperty_tool
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.gcProperty_tool, 3)
        Me.gcProperty_tool.Controls.Add(Me.TableLayoutPanel3)
        Me.gcProperty_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProperty_tool.Location = New System.Drawing.Point(3, 3)
        Me.gcProperty_tool.Name = "gcProperty_tool"
        Me.gcProperty_tool.Size = New System.Drawing.Size(1000, 94)
        Me.gcProperty_tool.TabIndex = 4
        Me.gcProperty_tool.Text = "Egenskaper"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblProperties, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxProperties, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnShow_properties_tool, 2, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(996, 69)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'lblProperties
        '
        Me.lblProperties.Appearance.Options.UseTextOptions = True
        Me.lblProperties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperties.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperties.Location = New System.Drawing.Point(3, 3)
        Me.lblProperties.Name = "lblProperties"
        Me.lblProperties.Size = New System.Drawing.Size(144, 24)
        Me.lblProperties.TabIndex = 1
        Me.lblProperties.Text = "Egenskaper:"
        '
        'cbxProperties
        '
        Me.cbxProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProperties.Location = New System.Drawing.Point(153, 3)
        Me.cbxProperties.Name = "cbxProperties"
        Me.cbxProperties.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProperties.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxProperties.Size = New System.Drawing.Size(312, 20)
        Me.cbxProperties.TabIndex = 1
        '
        'btnShow_properties_tool
        '
        Me.btnShow_properties_tool.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_properties_tool.Location = New System.Drawing.Point(918, 43)
        Me.btnShow_properties_tool.Name = "btnShow_properties_tool"
        Me.btnShow_properties_tool.Size = New System.Drawing.Size(75, 23)
        Me.btnShow_properties_tool.TabIndex = 3
        Me.btnShow_properties_tool.Text = "Sök"
        '
        'btnRemove_selected_tool
        '
        Me.btnRemove_selected_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_tool.Location = New System.Drawing.Point(481, 383)
        Me.btnRemove_selected_tool.Name = "btnRemove_selected_tool"
        Me.btnRemove_selected_tool.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_tool.TabIndex = 6
        Me.btnRemove_selected_tool.Text = "<"
        '
        'btnAdd_selected_tool
        '
        Me.btnAdd_selected_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_tool.Location = New System.Drawing.Point(481, 358)
        Me.btnAdd_selected_tool.Name = "btnAdd_selected_tool"
        Me.btnAdd_selected_tool.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_tool.TabIndex = 5
        Me.btnAdd_selected_tool.Text = ">"
        '
        'gcpAvailable_machines
        '
        Me.gcpAvailable_machines.Controls.Add(Me.gcAvailable_property_machines)
        Me.gcpAvailable_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machines.Location = New System.Drawing.Point(3, 103)
        Me.gcpAvailable_machines.Name = "gcpAvailable_machines"
        Me.TableLayoutPanel2.SetRowSpan(Me.gcpAvailable_machines, 5)
        Me.gcpAvailable_machines.Size = New System.Drawing.Size(472, 530)
        Me.gcpAvailable_machines.TabIndex = 6
        Me.gcpAvailable_machines.Text = "Tillgängliga"
        '
        'gcAvailable_property_machines
        '
        Me.gcAvailable_property_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_property_machines.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_property_machines.MainView = Me.gvAvailable_property_machines
        Me.gcAvailable_property_machines.Name = "gcAvailable_property_machines"
        Me.gcAvailable_property_machines.Size = New System.Drawing.Size(468, 505)
        Me.gcAvailable_property_machines.TabIndex = 0
        Me.gcAvailable_property_machines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_property_machines})
        '
        'gvAvailable_property_machines
        '
        Me.gvAvailable_property_machines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_property_machines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_property_machines.GridControl = Me.gcAvailable_property_machines
        Me.gvAvailable_property_machines.Name = "gvAvailable_property_machines"
        Me.gvAvailable_property_machines.OptionsBehavior.Editable = False
        Me.gvAvailable_property_machines.OptionsSelection.MultiSelect = True
        Me.gvAvailable_property_machines.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_property_machines.OptionsView.ShowGroupPanel = False
        '
        'gcpSelected_machines
        '
        Me.gcpSelected_machines.Controls.Add(Me.gcSelected_property_machines)
        Me.gcpSelected_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machines.Location = New System.Drawing.Point(531, 103)
        Me.gcpSelected_machines.Name = "gcpSelected_machines"
        Me.TableLayoutPanel2.SetRowSpan(Me.gcpSelected_machines, 5)
        Me.gcpSelected_machines.Size = New System.Drawing.Size(472, 530)
        Me.gcpSelected_machines.TabIndex = 7
        Me.gcpSelected_machines.Text = "Valda"
        '
        'gcSelected_property_machines
        '
        Me.gcSelected_property_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_property_machines.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_property_machines.MainView = Me.gvSelected_property_machines
        Me.gcSelected_property_machines.Name = "gcSelected_property_machines"
        Me.gcSelected_property_machines.Size = New System.Drawing.Size(468, 505)
        Me.gcSelected_property_machines.TabIndex = 1
        Me.gcSelected_property_machines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_property_machines})
        '
        'gvSelected_property_machines
        '
        Me.gvSelected_property_machines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_property_machines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_property_machines.GridControl = Me.gcSelected_property_machines
        Me.gvSelected_property_machines.Name = "gvSelected_property_machines"
        Me.gvSelected_property_machines.OptionsBehavior.Editable = False
        Me.gvSelected_property_machines.OptionsSelection.MultiSelect = True
        Me.gvSelected_property_machines.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_property_machines.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_property
        '
        '
        'bgwLoad_machine_property_machine_and_group
        '
        '
        'bgwLoad_available_and_selected_tool_machine_properties
        '
        '
        'bgwLoad_machine_id_tool_type
        '
        '
        'bgwLoad_property_units
        '
        '
        'bgwLoad_property_group
        '
        '
        'bgwLoad_property_machine_tools
        '
        '
        'bgwLoad_property_machines
        '
        '
        'frmTool_machine_settings_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.xtcMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmTool_machine_settings_main.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmTool_machine_settings_main"
        Me.Text = "Maskininställningar"
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        Me.xtpMain.ResumeLayout(False)
        CType(Me.gpMachine_setting_property_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpMachine_setting_property_grid.ResumeLayout(False)
        CType(Me.gcTool_machine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTool_machine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpTool_machine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_machine_setting_tool_type_property.ResumeLayout(False)
        CType(Me.cbeTool_machine_setting_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeTool_setting_tool_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeTool_machine_setting_tool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teTool_machine_setting_machine_ids.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpProperty_group.ResumeLayout(False)
        Me.tblpProperty_group.ResumeLayout(False)
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.teProperty_note.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seProperty_field_length.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty_grid.ResumeLayout(False)
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpMachine_property.ResumeLayout(False)
        Me.tblpMachine_property.ResumeLayout(False)
        CType(Me.gcpTool_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_machine_property.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cbeTool_machine_property_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeTool_machine_property_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_properties.ResumeLayout(False)
        CType(Me.gcAvailable_tool_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_tool_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_properties.ResumeLayout(False)
        CType(Me.gcSelected_tool_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_tool_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpProperty_machine_settings.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.gcProperty_tool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcProperty_tool.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.cbxProperties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machines.ResumeLayout(False)
        CType(Me.gcAvailable_property_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_property_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_machines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machines.ResumeLayout(False)
        CType(Me.gcSelected_property_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_property_machines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
