Partial Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachine_machine_settings_main))
        Me.tblpMachine_property = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpPart_property = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_property_machine = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMachine_property_group = New DevExpress.XtraEditors.LabelControl()
        Me.cbeMachine_machine_property_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeSettings_property_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnRemove_selected_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_part_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_machine_property = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_machine_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_machine_property = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_part_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xtpMain = New DevExpress.XtraTab.XtraTabPage()
        Me.gpMachine_setting_property_grid = New DevExpress.XtraEditors.GroupControl()
        Me.gcMachine_machine_setting_machine_type_property = New DevExpress.XtraGrid.GridControl()
        Me.gvMachine_machine_setting_machine_type_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUpdate_machine_setting_part_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpMachine_stting_part_type_property = New DevExpress.XtraEditors.GroupControl()
        Me.btnAdd_part_no_part_setting = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeMachine_machine_setting_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_machine_machine_setting_machine_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeMachine_setting_machine_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.teMachine_setting_part_nos = New DevExpress.XtraEditors.TextEdit()
        Me.lblMachine_setting_machine_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_setting_machine_id = New DevExpress.XtraEditors.LabelControl()
        Me.xtpPart_property = New DevExpress.XtraTab.XtraTabPage()
        Me.btnProperty_delete = New DevExpress.XtraEditors.SimpleButton()
        Me.gvProperty = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcProperty = New DevExpress.XtraGrid.GridControl()
        Me.lblUnit = New DevExpress.XtraEditors.LabelControl()
        Me.cbeUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnProperty_save_as = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProperty_edit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProperty_update = New DevExpress.XtraEditors.SimpleButton()
        Me.gpProperty_grid = New DevExpress.XtraEditors.GroupControl()
        Me.bgwLoad_property = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_machine_property_machine_and_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_units = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_available_and_selected_machine_machine_properties = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_part_type_and_part_no = New System.ComponentModel.BackgroundWorker()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.gpProperty = New DevExpress.XtraEditors.GroupControl()
        Me.tblpProperties = New System.Windows.Forms.TableLayoutPanel()
        Me.cbeChecklist = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblChecklist = New DevExpress.XtraEditors.LabelControl()
        Me.cbeQuery = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSql_query = New DevExpress.XtraEditors.LabelControl()
        Me.cbeData_source = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblData_source = New DevExpress.XtraEditors.LabelControl()
        Me.lblProperty_description = New DevExpress.XtraEditors.LabelControl()
        Me.teProperty_description = New DevExpress.XtraEditors.TextEdit()
        Me.lblProperty_group_link = New DevExpress.XtraEditors.LabelControl()
        Me.seProperty_order = New DevExpress.XtraEditors.SpinEdit()
        Me.cbeProperty_group_link = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblProperty_order = New DevExpress.XtraEditors.LabelControl()
        Me.btnReload_group = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpProperty_group = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpProperty_group = New System.Windows.Forms.TableLayoutPanel()
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpProperty_parts_settings = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcProperty_parts = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblProperties = New DevExpress.XtraEditors.LabelControl()
        Me.cbxProperties = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_properties_parts = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_selected_parts = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_machines = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_property_parts = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_property_machines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_property_parts = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_property_machines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_property_machines = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_query_and_checklist = New System.ComponentModel.BackgroundWorker()
        Me.tblpMachine_property.SuspendLayout()
        CType(Me.gcpPart_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpPart_property.SuspendLayout()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cbeMachine_machine_property_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeSettings_property_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_properties.SuspendLayout()
        CType(Me.gcAvailable_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_properties.SuspendLayout()
        CType(Me.gcSelected_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_part_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpMain.SuspendLayout()
        CType(Me.gpMachine_setting_property_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpMachine_setting_property_grid.SuspendLayout()
        CType(Me.gcMachine_machine_setting_machine_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMachine_machine_setting_machine_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpMachine_stting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpMachine_stting_part_type_property.SuspendLayout()
        CType(Me.cbeMachine_machine_setting_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeMachine_setting_machine_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMachine_setting_part_nos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpPart_property.SuspendLayout()
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty_grid.SuspendLayout()
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty.SuspendLayout()
        Me.tblpProperties.SuspendLayout()
        CType(Me.cbeChecklist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeQuery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeData_source.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpProperty_group.SuspendLayout()
        Me.tblpProperty_group.SuspendLayout()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        Me.tabpProperty_parts_settings.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.gcProperty_parts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProperty_parts.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cbxProperties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.gcAvailable_property_parts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_property_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcSelected_property_parts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_property_machines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMachine_property
        '
        Me.tblpMachine_property.ColumnCount = 3
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.Controls.Add(Me.gcpPart_property, 0, 0)
        Me.tblpMachine_property.Controls.Add(Me.btnRemove_selected_machine_property, 1, 4)
        Me.tblpMachine_property.Controls.Add(Me.btnAdd_selected_part_property, 1, 3)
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
        Me.tblpMachine_property.Size = New System.Drawing.Size(1002, 633)
        Me.tblpMachine_property.TabIndex = 1
        '
        'gcpPart_property
        '
        Me.tblpMachine_property.SetColumnSpan(Me.gcpPart_property, 3)
        Me.gcpPart_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpPart_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpPart_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpPart_property.Name = "gcpPart_property"
        Me.gcpPart_property.Size = New System.Drawing.Size(996, 124)
        Me.gcpPart_property.TabIndex = 4
        Me.gcpPart_property.Text = "Maskiner"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblMachine_property_machine, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_machine_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblMachine_property_group, 0, 1)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeMachine_machine_property_machine_id, 1, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeSettings_property_group, 1, 1)
        Me.tblpMachine_property_search_selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 20)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(992, 102)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'lblMachine_property_machine
        '
        Me.lblMachine_property_machine.Appearance.Options.UseTextOptions = True
        Me.lblMachine_property_machine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_property_machine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_property_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_property_machine.Location = New System.Drawing.Point(3, 3)
        Me.lblMachine_property_machine.Name = "lblMachine_property_machine"
        Me.lblMachine_property_machine.Size = New System.Drawing.Size(144, 24)
        Me.lblMachine_property_machine.TabIndex = 1
        Me.lblMachine_property_machine.Text = "Maskin:"
        '
        'btnSearch_machine_property
        '
        Me.btnSearch_machine_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_machine_property.Location = New System.Drawing.Point(914, 76)
        Me.btnSearch_machine_property.Name = "btnSearch_machine_property"
        Me.btnSearch_machine_property.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_machine_property.TabIndex = 3
        Me.btnSearch_machine_property.Text = "Sök"
        '
        'lblMachine_property_group
        '
        Me.lblMachine_property_group.Appearance.Options.UseTextOptions = True
        Me.lblMachine_property_group.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_property_group.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_property_group.Location = New System.Drawing.Point(3, 33)
        Me.lblMachine_property_group.Name = "lblMachine_property_group"
        Me.lblMachine_property_group.Size = New System.Drawing.Size(144, 24)
        Me.lblMachine_property_group.TabIndex = 2
        Me.lblMachine_property_group.Text = "Grupp:"
        '
        'cbeMachine_machine_property_machine_id
        '
        Me.cbeMachine_machine_property_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMachine_machine_property_machine_id.Location = New System.Drawing.Point(153, 3)
        Me.cbeMachine_machine_property_machine_id.Name = "cbeMachine_machine_property_machine_id"
        Me.cbeMachine_machine_property_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_machine_property_machine_id.Size = New System.Drawing.Size(312, 20)
        Me.cbeMachine_machine_property_machine_id.TabIndex = 1
        '
        'cbeSettings_property_group
        '
        Me.cbeSettings_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeSettings_property_group.Location = New System.Drawing.Point(153, 33)
        Me.cbeSettings_property_group.Name = "cbeSettings_property_group"
        Me.cbeSettings_property_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeSettings_property_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeSettings_property_group.Size = New System.Drawing.Size(312, 20)
        Me.cbeSettings_property_group.TabIndex = 2
        '
        'btnRemove_selected_machine_property
        '
        Me.btnRemove_selected_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_machine_property.Location = New System.Drawing.Point(479, 397)
        Me.btnRemove_selected_machine_property.Name = "btnRemove_selected_machine_property"
        Me.btnRemove_selected_machine_property.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_machine_property.TabIndex = 6
        Me.btnRemove_selected_machine_property.Text = "<"
        '
        'btnAdd_selected_part_property
        '
        Me.btnAdd_selected_part_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_part_property.Location = New System.Drawing.Point(479, 372)
        Me.btnAdd_selected_part_property.Name = "btnAdd_selected_part_property"
        Me.btnAdd_selected_part_property.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_part_property.TabIndex = 5
        Me.btnAdd_selected_part_property.Text = ">"
        '
        'gcpAvailable_machine_properties
        '
        Me.gcpAvailable_machine_properties.Controls.Add(Me.gcAvailable_machine_property)
        Me.gcpAvailable_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_properties.Location = New System.Drawing.Point(3, 133)
        Me.gcpAvailable_machine_properties.Name = "gcpAvailable_machine_properties"
        Me.tblpMachine_property.SetRowSpan(Me.gcpAvailable_machine_properties, 5)
        Me.gcpAvailable_machine_properties.Size = New System.Drawing.Size(470, 497)
        Me.gcpAvailable_machine_properties.TabIndex = 6
        Me.gcpAvailable_machine_properties.Text = "Tillgängliga"
        '
        'gcAvailable_machine_property
        '
        Me.gcAvailable_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_machine_property.Location = New System.Drawing.Point(2, 20)
        Me.gcAvailable_machine_property.MainView = Me.gvAvailable_machine_property
        Me.gcAvailable_machine_property.Name = "gcAvailable_machine_property"
        Me.gcAvailable_machine_property.Size = New System.Drawing.Size(466, 475)
        Me.gcAvailable_machine_property.TabIndex = 0
        Me.gcAvailable_machine_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_machine_property})
        '
        'gvAvailable_machine_property
        '
        Me.gvAvailable_machine_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_machine_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_machine_property.GridControl = Me.gcAvailable_machine_property
        Me.gvAvailable_machine_property.Name = "gvAvailable_machine_property"
        Me.gvAvailable_machine_property.OptionsBehavior.Editable = False
        Me.gvAvailable_machine_property.OptionsSelection.MultiSelect = True
        Me.gvAvailable_machine_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_machine_property.OptionsView.ShowGroupPanel = False
        '
        'gcpSelected_machine_properties
        '
        Me.gcpSelected_machine_properties.Controls.Add(Me.gcSelected_machine_property)
        Me.gcpSelected_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_properties.Location = New System.Drawing.Point(529, 133)
        Me.gcpSelected_machine_properties.Name = "gcpSelected_machine_properties"
        Me.tblpMachine_property.SetRowSpan(Me.gcpSelected_machine_properties, 5)
        Me.gcpSelected_machine_properties.Size = New System.Drawing.Size(470, 497)
        Me.gcpSelected_machine_properties.TabIndex = 7
        Me.gcpSelected_machine_properties.Text = "Valda"
        '
        'gcSelected_machine_property
        '
        Me.gcSelected_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_machine_property.Location = New System.Drawing.Point(2, 20)
        Me.gcSelected_machine_property.MainView = Me.gvSelected_part_property
        Me.gcSelected_machine_property.Name = "gcSelected_machine_property"
        Me.gcSelected_machine_property.Size = New System.Drawing.Size(466, 475)
        Me.gcSelected_machine_property.TabIndex = 1
        Me.gcSelected_machine_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_part_property})
        '
        'gvSelected_part_property
        '
        Me.gvSelected_part_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_part_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_part_property.GridControl = Me.gcSelected_machine_property
        Me.gvSelected_part_property.Name = "gvSelected_part_property"
        Me.gvSelected_part_property.OptionsBehavior.Editable = False
        Me.gvSelected_part_property.OptionsSelection.MultiSelect = True
        Me.gvSelected_part_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_part_property.OptionsView.ShowGroupPanel = False
        '
        'xtpMain
        '
        Me.xtpMain.Controls.Add(Me.gpMachine_setting_property_grid)
        Me.xtpMain.Controls.Add(Me.gcpMachine_stting_part_type_property)
        Me.xtpMain.Name = "xtpMain"
        Me.xtpMain.Size = New System.Drawing.Size(1002, 633)
        Me.xtpMain.Text = "Produktionsinställningar"
        '
        'gpMachine_setting_property_grid
        '
        Me.gpMachine_setting_property_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.gcMachine_machine_setting_machine_type_property)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.btnUpdate_machine_setting_part_type_property)
        Me.gpMachine_setting_property_grid.Location = New System.Drawing.Point(3, 97)
        Me.gpMachine_setting_property_grid.Name = "gpMachine_setting_property_grid"
        Me.gpMachine_setting_property_grid.Size = New System.Drawing.Size(996, 529)
        Me.gpMachine_setting_property_grid.TabIndex = 3
        Me.gpMachine_setting_property_grid.Text = "Produktionsinställningar"
        '
        'gcMachine_machine_setting_machine_type_property
        '
        Me.gcMachine_machine_setting_machine_type_property.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMachine_machine_setting_machine_type_property.Location = New System.Drawing.Point(5, 23)
        Me.gcMachine_machine_setting_machine_type_property.MainView = Me.gvMachine_machine_setting_machine_type_property
        Me.gcMachine_machine_setting_machine_type_property.Name = "gcMachine_machine_setting_machine_type_property"
        Me.gcMachine_machine_setting_machine_type_property.Size = New System.Drawing.Size(986, 472)
        Me.gcMachine_machine_setting_machine_type_property.TabIndex = 1
        Me.gcMachine_machine_setting_machine_type_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMachine_machine_setting_machine_type_property})
        '
        'gvMachine_machine_setting_machine_type_property
        '
        Me.gvMachine_machine_setting_machine_type_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMachine_machine_setting_machine_type_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvMachine_machine_setting_machine_type_property.GridControl = Me.gcMachine_machine_setting_machine_type_property
        Me.gvMachine_machine_setting_machine_type_property.Name = "gvMachine_machine_setting_machine_type_property"
        Me.gvMachine_machine_setting_machine_type_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvMachine_machine_setting_machine_type_property.OptionsView.ShowGroupPanel = False
        '
        'btnUpdate_machine_setting_part_type_property
        '
        Me.btnUpdate_machine_setting_part_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_machine_setting_part_type_property.Enabled = False
        Me.btnUpdate_machine_setting_part_type_property.Location = New System.Drawing.Point(916, 501)
        Me.btnUpdate_machine_setting_part_type_property.Name = "btnUpdate_machine_setting_part_type_property"
        Me.btnUpdate_machine_setting_part_type_property.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate_machine_setting_part_type_property.TabIndex = 2
        Me.btnUpdate_machine_setting_part_type_property.Text = "Uppdatera"
        '
        'gcpMachine_stting_part_type_property
        '
        Me.gcpMachine_stting_part_type_property.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnAdd_part_no_part_setting)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbeMachine_machine_setting_machine_id)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnShow_machine_machine_setting_machine_type_property)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbeMachine_setting_machine_type)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.teMachine_setting_part_nos)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_machine_type)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_machine_id)
        Me.gcpMachine_stting_part_type_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpMachine_stting_part_type_property.Name = "gcpMachine_stting_part_type_property"
        Me.gcpMachine_stting_part_type_property.Size = New System.Drawing.Size(996, 88)
        Me.gcpMachine_stting_part_type_property.TabIndex = 0
        Me.gcpMachine_stting_part_type_property.Text = "Egenskaper"
        '
        'btnAdd_part_no_part_setting
        '
        Me.btnAdd_part_no_part_setting.Location = New System.Drawing.Point(685, 47)
        Me.btnAdd_part_no_part_setting.Name = "btnAdd_part_no_part_setting"
        Me.btnAdd_part_no_part_setting.Size = New System.Drawing.Size(32, 23)
        Me.btnAdd_part_no_part_setting.TabIndex = 5
        Me.btnAdd_part_no_part_setting.Text = "+"
        '
        'cbeMachine_machine_setting_machine_id
        '
        Me.cbeMachine_machine_setting_machine_id.Location = New System.Drawing.Point(475, 49)
        Me.cbeMachine_machine_setting_machine_id.Name = "cbeMachine_machine_setting_machine_id"
        Me.cbeMachine_machine_setting_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_machine_setting_machine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_machine_setting_machine_id.Size = New System.Drawing.Size(204, 20)
        Me.cbeMachine_machine_setting_machine_id.TabIndex = 4
        '
        'btnShow_machine_machine_setting_machine_type_property
        '
        Me.btnShow_machine_machine_setting_machine_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_machine_machine_setting_machine_type_property.Location = New System.Drawing.Point(891, 60)
        Me.btnShow_machine_machine_setting_machine_type_property.Name = "btnShow_machine_machine_setting_machine_type_property"
        Me.btnShow_machine_machine_setting_machine_type_property.Size = New System.Drawing.Size(100, 23)
        Me.btnShow_machine_machine_setting_machine_type_property.TabIndex = 6
        Me.btnShow_machine_machine_setting_machine_type_property.Text = "Visa"
        '
        'cbeMachine_setting_machine_type
        '
        Me.cbeMachine_setting_machine_type.Location = New System.Drawing.Point(221, 23)
        Me.cbeMachine_setting_machine_type.Name = "cbeMachine_setting_machine_type"
        Me.cbeMachine_setting_machine_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_setting_machine_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_setting_machine_type.Size = New System.Drawing.Size(496, 20)
        Me.cbeMachine_setting_machine_type.TabIndex = 2
        Me.cbeMachine_setting_machine_type.Visible = False
        '
        'teMachine_setting_part_nos
        '
        Me.teMachine_setting_part_nos.Location = New System.Drawing.Point(221, 49)
        Me.teMachine_setting_part_nos.Name = "teMachine_setting_part_nos"
        Me.teMachine_setting_part_nos.Size = New System.Drawing.Size(248, 20)
        Me.teMachine_setting_part_nos.TabIndex = 3
        '
        'lblMachine_setting_machine_type
        '
        Me.lblMachine_setting_machine_type.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_machine_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_setting_machine_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_setting_machine_type.Location = New System.Drawing.Point(80, 26)
        Me.lblMachine_setting_machine_type.Name = "lblMachine_setting_machine_type"
        Me.lblMachine_setting_machine_type.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_machine_type.TabIndex = 1
        Me.lblMachine_setting_machine_type.Text = "Maskintyp:"
        Me.lblMachine_setting_machine_type.Visible = False
        '
        'lblMachine_setting_machine_id
        '
        Me.lblMachine_setting_machine_id.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_machine_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_setting_machine_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_setting_machine_id.Location = New System.Drawing.Point(80, 52)
        Me.lblMachine_setting_machine_id.Name = "lblMachine_setting_machine_id"
        Me.lblMachine_setting_machine_id.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_machine_id.TabIndex = 0
        Me.lblMachine_setting_machine_id.Text = "Maskin:"
        '
        'xtpPart_property
        '
        Me.xtpPart_property.Controls.Add(Me.tblpMachine_property)
        Me.xtpPart_property.Name = "xtpPart_property"
        Me.xtpPart_property.Size = New System.Drawing.Size(1002, 633)
        Me.xtpPart_property.Text = "Maskiner - Egenskaper"
        '
        'btnProperty_delete
        '
        Me.btnProperty_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_delete.Location = New System.Drawing.Point(5, 432)
        Me.btnProperty_delete.Name = "btnProperty_delete"
        Me.btnProperty_delete.Size = New System.Drawing.Size(74, 23)
        Me.btnProperty_delete.TabIndex = 13
        Me.btnProperty_delete.Text = "Ta bort"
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
        'gcProperty
        '
        Me.gcProperty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProperty.Location = New System.Drawing.Point(5, 23)
        Me.gcProperty.MainView = Me.gvProperty
        Me.gcProperty.Name = "gcProperty"
        Me.gcProperty.Size = New System.Drawing.Size(986, 405)
        Me.gcProperty.TabIndex = 2
        Me.gcProperty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProperty})
        '
        'lblUnit
        '
        Me.lblUnit.Appearance.Options.UseTextOptions = True
        Me.lblUnit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUnit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnit.Location = New System.Drawing.Point(3, 55)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(159, 20)
        Me.lblUnit.TabIndex = 12
        Me.lblUnit.Text = "Enhet:"
        '
        'cbeUnit
        '
        Me.tblpProperties.SetColumnSpan(Me.cbeUnit, 2)
        Me.cbeUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeUnit.Location = New System.Drawing.Point(168, 55)
        Me.cbeUnit.Name = "cbeUnit"
        Me.cbeUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeUnit.Size = New System.Drawing.Size(324, 20)
        Me.cbeUnit.TabIndex = 9
        '
        'btnProperty_save_as
        '
        Me.btnProperty_save_as.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_save_as.Location = New System.Drawing.Point(835, 135)
        Me.btnProperty_save_as.Name = "btnProperty_save_as"
        Me.btnProperty_save_as.Size = New System.Drawing.Size(75, 23)
        Me.btnProperty_save_as.TabIndex = 11
        Me.btnProperty_save_as.Text = "Spara som"
        '
        'btnProperty_edit
        '
        Me.btnProperty_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_edit.Location = New System.Drawing.Point(920, 432)
        Me.btnProperty_edit.Name = "btnProperty_edit"
        Me.btnProperty_edit.Size = New System.Drawing.Size(74, 23)
        Me.btnProperty_edit.TabIndex = 14
        Me.btnProperty_edit.Text = "Redigera"
        '
        'btnProperty_update
        '
        Me.btnProperty_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_update.Enabled = False
        Me.btnProperty_update.Location = New System.Drawing.Point(916, 135)
        Me.btnProperty_update.Name = "btnProperty_update"
        Me.btnProperty_update.Size = New System.Drawing.Size(75, 23)
        Me.btnProperty_update.TabIndex = 12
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
        Me.gpProperty_grid.Size = New System.Drawing.Size(996, 458)
        Me.gpProperty_grid.TabIndex = 3
        Me.gpProperty_grid.Text = "Egenskaper"
        '
        'bgwLoad_property
        '
        '
        'bgwLoad_machine_property_machine_and_group
        '
        '
        'bgwLoad_property_group
        '
        '
        'bgwLoad_property_units
        '
        '
        'bgwLoad_available_and_selected_machine_machine_properties
        '
        '
        'bgwLoad_part_type_and_part_no
        '
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Location = New System.Drawing.Point(5, 135)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 10
        Me.btnClear.Text = "Rensa"
        '
        'gpProperty
        '
        Me.gpProperty.Controls.Add(Me.tblpProperties)
        Me.gpProperty.Controls.Add(Me.btnReload_group)
        Me.gpProperty.Controls.Add(Me.btnClear)
        Me.gpProperty.Controls.Add(Me.btnProperty_save_as)
        Me.gpProperty.Controls.Add(Me.btnProperty_update)
        Me.gpProperty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpProperty.Location = New System.Drawing.Point(3, 3)
        Me.gpProperty.Name = "gpProperty"
        Me.gpProperty.Size = New System.Drawing.Size(996, 163)
        Me.gpProperty.TabIndex = 2
        Me.gpProperty.Text = "Ny egenskap"
        '
        'tblpProperties
        '
        Me.tblpProperties.ColumnCount = 6
        Me.tblpProperties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpProperties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpProperties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpProperties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpProperties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpProperties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpProperties.Controls.Add(Me.cbeChecklist, 5, 3)
        Me.tblpProperties.Controls.Add(Me.lblChecklist, 4, 3)
        Me.tblpProperties.Controls.Add(Me.cbeQuery, 3, 3)
        Me.tblpProperties.Controls.Add(Me.lblSql_query, 2, 3)
        Me.tblpProperties.Controls.Add(Me.cbeData_source, 1, 3)
        Me.tblpProperties.Controls.Add(Me.lblData_source, 0, 3)
        Me.tblpProperties.Controls.Add(Me.lblProperty_description, 0, 0)
        Me.tblpProperties.Controls.Add(Me.teProperty_description, 1, 0)
        Me.tblpProperties.Controls.Add(Me.cbeUnit, 1, 2)
        Me.tblpProperties.Controls.Add(Me.lblProperty_group_link, 0, 1)
        Me.tblpProperties.Controls.Add(Me.lblUnit, 0, 2)
        Me.tblpProperties.Controls.Add(Me.seProperty_order, 4, 2)
        Me.tblpProperties.Controls.Add(Me.cbeProperty_group_link, 1, 1)
        Me.tblpProperties.Controls.Add(Me.lblProperty_order, 3, 2)
        Me.tblpProperties.Location = New System.Drawing.Point(0, 23)
        Me.tblpProperties.Name = "tblpProperties"
        Me.tblpProperties.RowCount = 4
        Me.tblpProperties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpProperties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpProperties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpProperties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpProperties.Size = New System.Drawing.Size(991, 106)
        Me.tblpProperties.TabIndex = 14
        '
        'cbeChecklist
        '
        Me.cbeChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeChecklist.Location = New System.Drawing.Point(828, 81)
        Me.cbeChecklist.Name = "cbeChecklist"
        Me.cbeChecklist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeChecklist.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeChecklist.Size = New System.Drawing.Size(160, 20)
        Me.cbeChecklist.TabIndex = 22
        '
        'lblChecklist
        '
        Me.lblChecklist.Appearance.Options.UseTextOptions = True
        Me.lblChecklist.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChecklist.Location = New System.Drawing.Point(663, 81)
        Me.lblChecklist.Name = "lblChecklist"
        Me.lblChecklist.Size = New System.Drawing.Size(159, 22)
        Me.lblChecklist.TabIndex = 21
        Me.lblChecklist.Text = "Checklist"
        '
        'cbeQuery
        '
        Me.cbeQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeQuery.Location = New System.Drawing.Point(498, 81)
        Me.cbeQuery.Name = "cbeQuery"
        Me.cbeQuery.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeQuery.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeQuery.Size = New System.Drawing.Size(159, 20)
        Me.cbeQuery.TabIndex = 20
        '
        'lblSql_query
        '
        Me.lblSql_query.Appearance.Options.UseTextOptions = True
        Me.lblSql_query.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSql_query.Location = New System.Drawing.Point(333, 81)
        Me.lblSql_query.Name = "lblSql_query"
        Me.lblSql_query.Size = New System.Drawing.Size(159, 22)
        Me.lblSql_query.TabIndex = 18
        Me.lblSql_query.Text = "Query:"
        '
        'cbeData_source
        '
        Me.cbeData_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeData_source.Location = New System.Drawing.Point(168, 81)
        Me.cbeData_source.Name = "cbeData_source"
        Me.cbeData_source.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeData_source.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeData_source.Size = New System.Drawing.Size(159, 20)
        Me.cbeData_source.TabIndex = 17
        '
        'lblData_source
        '
        Me.lblData_source.Appearance.Options.UseTextOptions = True
        Me.lblData_source.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblData_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_source.Location = New System.Drawing.Point(3, 81)
        Me.lblData_source.Name = "lblData_source"
        Me.lblData_source.Size = New System.Drawing.Size(159, 22)
        Me.lblData_source.TabIndex = 16
        Me.lblData_source.Text = "Data source:"
        '
        'lblProperty_description
        '
        Me.lblProperty_description.Appearance.Options.UseTextOptions = True
        Me.lblProperty_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_description.Location = New System.Drawing.Point(3, 3)
        Me.lblProperty_description.Name = "lblProperty_description"
        Me.lblProperty_description.Size = New System.Drawing.Size(159, 20)
        Me.lblProperty_description.TabIndex = 0
        Me.lblProperty_description.Text = "Beskrivning:"
        '
        'teProperty_description
        '
        Me.tblpProperties.SetColumnSpan(Me.teProperty_description, 5)
        Me.teProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProperty_description.Location = New System.Drawing.Point(168, 3)
        Me.teProperty_description.Name = "teProperty_description"
        Me.teProperty_description.Properties.MaxLength = 100
        Me.teProperty_description.Size = New System.Drawing.Size(820, 20)
        Me.teProperty_description.TabIndex = 6
        '
        'lblProperty_group_link
        '
        Me.lblProperty_group_link.Appearance.Options.UseTextOptions = True
        Me.lblProperty_group_link.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_group_link.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_group_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_group_link.Location = New System.Drawing.Point(3, 29)
        Me.lblProperty_group_link.Name = "lblProperty_group_link"
        Me.lblProperty_group_link.Size = New System.Drawing.Size(159, 20)
        Me.lblProperty_group_link.TabIndex = 1
        Me.lblProperty_group_link.Text = "Grupp:"
        '
        'seProperty_order
        '
        Me.tblpProperties.SetColumnSpan(Me.seProperty_order, 2)
        Me.seProperty_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seProperty_order.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seProperty_order.Location = New System.Drawing.Point(663, 55)
        Me.seProperty_order.Name = "seProperty_order"
        Me.seProperty_order.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seProperty_order.Properties.Mask.EditMask = "N00"
        Me.seProperty_order.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seProperty_order.Size = New System.Drawing.Size(325, 20)
        Me.seProperty_order.TabIndex = 8
        '
        'cbeProperty_group_link
        '
        Me.tblpProperties.SetColumnSpan(Me.cbeProperty_group_link, 5)
        Me.cbeProperty_group_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeProperty_group_link.Location = New System.Drawing.Point(168, 29)
        Me.cbeProperty_group_link.Name = "cbeProperty_group_link"
        Me.cbeProperty_group_link.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeProperty_group_link.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeProperty_group_link.Size = New System.Drawing.Size(820, 20)
        Me.cbeProperty_group_link.TabIndex = 7
        '
        'lblProperty_order
        '
        Me.lblProperty_order.Appearance.Options.UseTextOptions = True
        Me.lblProperty_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_order.Location = New System.Drawing.Point(498, 55)
        Me.lblProperty_order.Name = "lblProperty_order"
        Me.lblProperty_order.Size = New System.Drawing.Size(159, 20)
        Me.lblProperty_order.TabIndex = 2
        Me.lblProperty_order.Text = "Ordning:"
        '
        'btnReload_group
        '
        Me.btnReload_group.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReload_group.Location = New System.Drawing.Point(86, 135)
        Me.btnReload_group.Name = "btnReload_group"
        Me.btnReload_group.Size = New System.Drawing.Size(75, 23)
        Me.btnReload_group.TabIndex = 13
        Me.btnReload_group.Text = "Ladda grupp"
        '
        'xtpProperty_group
        '
        Me.xtpProperty_group.Controls.Add(Me.tblpProperty_group)
        Me.xtpProperty_group.Name = "xtpProperty_group"
        Me.xtpProperty_group.Size = New System.Drawing.Size(1002, 633)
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
        Me.tblpProperty_group.Size = New System.Drawing.Size(1002, 633)
        Me.tblpProperty_group.TabIndex = 2
        '
        'xtcMain
        '
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(0, 0)
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpMain
        Me.xtcMain.Size = New System.Drawing.Size(1008, 661)
        Me.xtcMain.TabIndex = 1
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMain, Me.xtpProperty_group, Me.xtpPart_property, Me.tabpProperty_parts_settings})
        '
        'tabpProperty_parts_settings
        '
        Me.tabpProperty_parts_settings.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpProperty_parts_settings.Name = "tabpProperty_parts_settings"
        Me.tabpProperty_parts_settings.Size = New System.Drawing.Size(1002, 633)
        Me.tabpProperty_parts_settings.Text = "Egenskaper - Maskiner"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcProperty_parts, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRemove_selected_parts, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAdd_selected_machines, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl3, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1002, 633)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'gcProperty_parts
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gcProperty_parts, 3)
        Me.gcProperty_parts.Controls.Add(Me.TableLayoutPanel2)
        Me.gcProperty_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProperty_parts.Location = New System.Drawing.Point(3, 3)
        Me.gcProperty_parts.Name = "gcProperty_parts"
        Me.gcProperty_parts.Size = New System.Drawing.Size(996, 94)
        Me.gcProperty_parts.TabIndex = 4
        Me.gcProperty_parts.Text = "Egenskaper"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblProperties, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxProperties, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow_properties_parts, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(992, 72)
        Me.TableLayoutPanel2.TabIndex = 3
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
        'btnShow_properties_parts
        '
        Me.btnShow_properties_parts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_properties_parts.Location = New System.Drawing.Point(914, 46)
        Me.btnShow_properties_parts.Name = "btnShow_properties_parts"
        Me.btnShow_properties_parts.Size = New System.Drawing.Size(75, 23)
        Me.btnShow_properties_parts.TabIndex = 3
        Me.btnShow_properties_parts.Text = "Sök"
        '
        'btnRemove_selected_parts
        '
        Me.btnRemove_selected_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_parts.Location = New System.Drawing.Point(479, 382)
        Me.btnRemove_selected_parts.Name = "btnRemove_selected_parts"
        Me.btnRemove_selected_parts.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_parts.TabIndex = 6
        Me.btnRemove_selected_parts.Text = "<"
        '
        'btnAdd_selected_machines
        '
        Me.btnAdd_selected_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_machines.Location = New System.Drawing.Point(479, 357)
        Me.btnAdd_selected_machines.Name = "btnAdd_selected_machines"
        Me.btnAdd_selected_machines.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_machines.TabIndex = 5
        Me.btnAdd_selected_machines.Text = ">"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.gcAvailable_property_parts)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(3, 103)
        Me.GroupControl2.Name = "GroupControl2"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupControl2, 5)
        Me.GroupControl2.Size = New System.Drawing.Size(470, 527)
        Me.GroupControl2.TabIndex = 6
        Me.GroupControl2.Text = "Tillgängliga"
        '
        'gcAvailable_property_parts
        '
        Me.gcAvailable_property_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_property_parts.Location = New System.Drawing.Point(2, 20)
        Me.gcAvailable_property_parts.MainView = Me.gvAvailable_property_machines
        Me.gcAvailable_property_parts.Name = "gcAvailable_property_parts"
        Me.gcAvailable_property_parts.Size = New System.Drawing.Size(466, 505)
        Me.gcAvailable_property_parts.TabIndex = 0
        Me.gcAvailable_property_parts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_property_machines})
        '
        'gvAvailable_property_machines
        '
        Me.gvAvailable_property_machines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_property_machines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_property_machines.GridControl = Me.gcAvailable_property_parts
        Me.gvAvailable_property_machines.Name = "gvAvailable_property_machines"
        Me.gvAvailable_property_machines.OptionsBehavior.Editable = False
        Me.gvAvailable_property_machines.OptionsSelection.MultiSelect = True
        Me.gvAvailable_property_machines.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_property_machines.OptionsView.ShowGroupPanel = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.gcSelected_property_parts)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(529, 103)
        Me.GroupControl3.Name = "GroupControl3"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupControl3, 5)
        Me.GroupControl3.Size = New System.Drawing.Size(470, 527)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Valda"
        '
        'gcSelected_property_parts
        '
        Me.gcSelected_property_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_property_parts.Location = New System.Drawing.Point(2, 20)
        Me.gcSelected_property_parts.MainView = Me.gvSelected_property_machines
        Me.gcSelected_property_parts.Name = "gcSelected_property_parts"
        Me.gcSelected_property_parts.Size = New System.Drawing.Size(466, 505)
        Me.gcSelected_property_parts.TabIndex = 1
        Me.gcSelected_property_parts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_property_machines})
        '
        'gvSelected_property_machines
        '
        Me.gvSelected_property_machines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_property_machines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_property_machines.GridControl = Me.gcSelected_property_parts
        Me.gvSelected_property_machines.Name = "gvSelected_property_machines"
        Me.gvSelected_property_machines.OptionsBehavior.Editable = False
        Me.gvSelected_property_machines.OptionsSelection.MultiSelect = True
        Me.gvSelected_property_machines.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_property_machines.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_property_machines
        '
        '
        'bgwLoad_query_and_checklist
        '
        '
        'frmMachine_machine_settings_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.xtcMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMachine_machine_settings_main"
        Me.Text = "Maskininställningar"
        Me.tblpMachine_property.ResumeLayout(False)
        CType(Me.gcpPart_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpPart_property.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cbeMachine_machine_property_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeSettings_property_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_properties.ResumeLayout(False)
        CType(Me.gcAvailable_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_properties.ResumeLayout(False)
        CType(Me.gcSelected_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_part_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpMain.ResumeLayout(False)
        CType(Me.gpMachine_setting_property_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpMachine_setting_property_grid.ResumeLayout(False)
        CType(Me.gcMachine_machine_setting_machine_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMachine_machine_setting_machine_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpMachine_stting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpMachine_stting_part_type_property.ResumeLayout(False)
        CType(Me.cbeMachine_machine_setting_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeMachine_setting_machine_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMachine_setting_part_nos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpPart_property.ResumeLayout(False)
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty_grid.ResumeLayout(False)
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty.ResumeLayout(False)
        Me.tblpProperties.ResumeLayout(False)
        Me.tblpProperties.PerformLayout()
        CType(Me.cbeChecklist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeQuery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeData_source.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpProperty_group.ResumeLayout(False)
        Me.tblpProperty_group.ResumeLayout(False)
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        Me.tabpProperty_parts_settings.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.gcProperty_parts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcProperty_parts.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cbxProperties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.gcAvailable_property_parts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_property_machines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcSelected_property_parts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_property_machines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
