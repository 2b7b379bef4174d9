Partial Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPart_settings_main))
        Me.tblpMachine_property = New System.Windows.Forms.TableLayoutPanel
        Me.gcpPart_property = New DevExpress.XtraEditors.GroupControl
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel
        Me.lblPart_property_machine = New DevExpress.XtraEditors.LabelControl
        Me.btnSearch_machine_property = New DevExpress.XtraEditors.SimpleButton
        Me.lblMachine_property_group = New DevExpress.XtraEditors.LabelControl
        Me.cbePart_property_part = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbePart_property_group = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnRemove_selected_machine_property = New DevExpress.XtraEditors.SimpleButton
        Me.btnAdd_selected_part_property = New DevExpress.XtraEditors.SimpleButton
        Me.gcpAvailable_machine_properties = New DevExpress.XtraEditors.GroupControl
        Me.gcAvailable_machine_property = New DevExpress.XtraGrid.GridControl
        Me.gvAvailable_machine_property = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.gcpSelected_machine_properties = New DevExpress.XtraEditors.GroupControl
        Me.gcSelected_machine_property = New DevExpress.XtraGrid.GridControl
        Me.gvSelected_part_property = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.xtpMain = New DevExpress.XtraTab.XtraTabPage
        Me.gpMachine_setting_property_grid = New DevExpress.XtraEditors.GroupControl
        Me.gcPart_setting_part_type_property = New DevExpress.XtraGrid.GridControl
        Me.gvPart_setting_part_type_property = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnUpdate_machine_setting_part_type_property = New DevExpress.XtraEditors.SimpleButton
        Me.gcpMachine_stting_part_type_property = New DevExpress.XtraEditors.GroupControl
        Me.btnShow_machine_view = New DevExpress.XtraEditors.SimpleButton
        Me.btnAdd_part_no_part_setting = New DevExpress.XtraEditors.SimpleButton
        Me.cbePart_setting_part_no = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnShow_part_setting_part_type_property = New DevExpress.XtraEditors.SimpleButton
        Me.cbePart_setting_part_type = New DevExpress.XtraEditors.ComboBoxEdit
        Me.tePart_setting_part_nos = New DevExpress.XtraEditors.TextEdit
        Me.lblMachine_setting_part_type = New DevExpress.XtraEditors.LabelControl
        Me.lblMachine_setting_part_no = New DevExpress.XtraEditors.LabelControl
        Me.xtpPart_property = New DevExpress.XtraTab.XtraTabPage
        Me.btnProperty_delete = New DevExpress.XtraEditors.SimpleButton
        Me.gvProperty = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.gcProperty = New DevExpress.XtraGrid.GridControl
        Me.lblUnit = New DevExpress.XtraEditors.LabelControl
        Me.cbeUnit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnProperty_save_as = New DevExpress.XtraEditors.SimpleButton
        Me.btnProperty_edit = New DevExpress.XtraEditors.SimpleButton
        Me.btnProperty_update = New DevExpress.XtraEditors.SimpleButton
        Me.gpProperty_grid = New DevExpress.XtraEditors.GroupControl
        Me.bgwLoad_property = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_machine_property_machine_and_group = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_property_group = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_property_units = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_available_and_selected_part_properties = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_part_type_and_part_no = New System.ComponentModel.BackgroundWorker
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton
        Me.gpProperty = New DevExpress.XtraEditors.GroupControl
        Me.tblpPart_settings_properties = New System.Windows.Forms.TableLayoutPanel
        Me.cbeChecklist = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbeQuery = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbeData_source = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblChecklist = New DevExpress.XtraEditors.LabelControl
        Me.lblSql_query = New DevExpress.XtraEditors.LabelControl
        Me.lblData_source = New DevExpress.XtraEditors.LabelControl
        Me.teProperty_description = New DevExpress.XtraEditors.TextEdit
        Me.lblProperty_group_link = New DevExpress.XtraEditors.LabelControl
        Me.cbeProperty_group_link = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblProperty_description = New DevExpress.XtraEditors.LabelControl
        Me.lblProperty_order = New DevExpress.XtraEditors.LabelControl
        Me.seProperty_order = New DevExpress.XtraEditors.SpinEdit
        Me.btnReload_group = New DevExpress.XtraEditors.SimpleButton
        Me.xtpProperty_group = New DevExpress.XtraTab.XtraTabPage
        Me.tblpProperty_group = New System.Windows.Forms.TableLayoutPanel
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl
        Me.tabpProperty_parts_settings = New DevExpress.XtraTab.XtraTabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.gcProperty_parts = New DevExpress.XtraEditors.GroupControl
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblProperties = New DevExpress.XtraEditors.LabelControl
        Me.cbxProperties = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnShow_properties_parts = New DevExpress.XtraEditors.SimpleButton
        Me.btnRemove_selected_parts = New DevExpress.XtraEditors.SimpleButton
        Me.btnAdd_selected_parts = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.gcAvailable_property_parts = New DevExpress.XtraGrid.GridControl
        Me.gvAvailable_property_parts = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.gcSelected_property_parts = New DevExpress.XtraGrid.GridControl
        Me.gvSelected_property_parts = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.tabpProperty_settings_default = New DevExpress.XtraTab.XtraTabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.gpDefault_part_settings = New DevExpress.XtraEditors.GroupControl
        Me.btnRemove_selected_default_part_settings = New DevExpress.XtraEditors.SimpleButton
        Me.btnAdd_selected_default_part_settings = New DevExpress.XtraEditors.SimpleButton
        Me.gcAvailable = New DevExpress.XtraEditors.GroupControl
        Me.gcAvailable_default_part_settings = New DevExpress.XtraGrid.GridControl
        Me.gvAvailable_default_part_settings = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.gcSelected = New DevExpress.XtraEditors.GroupControl
        Me.gcSelected_default_part_settings = New DevExpress.XtraGrid.GridControl
        Me.gvSelected_default_part_settings = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnApply_all = New DevExpress.XtraEditors.SimpleButton
        Me.bgwLoad_property_parts = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_query_and_checklist = New System.ComponentModel.BackgroundWorker
        Me.bgwLoad_default_setting_part = New System.ComponentModel.BackgroundWorker
        Me.tblpMachine_property.SuspendLayout()
        CType(Me.gcpPart_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpPart_property.SuspendLayout()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cbePart_property_part.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbePart_property_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.gcPart_setting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPart_setting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpMachine_stting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpMachine_stting_part_type_property.SuspendLayout()
        CType(Me.cbePart_setting_part_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbePart_setting_part_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePart_setting_part_nos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpPart_property.SuspendLayout()
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty_grid.SuspendLayout()
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty.SuspendLayout()
        Me.tblpPart_settings_properties.SuspendLayout()
        CType(Me.cbeChecklist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeQuery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeData_source.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.gvAvailable_property_parts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcSelected_property_parts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_property_parts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpProperty_settings_default.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.gpDefault_part_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcAvailable.SuspendLayout()
        CType(Me.gcAvailable_default_part_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_default_part_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelected.SuspendLayout()
        CType(Me.gcSelected_default_part_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_default_part_settings, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tblpMachine_property.Size = New System.Drawing.Size(1006, 636)
        Me.tblpMachine_property.TabIndex = 1
        '
        'gcpPart_property
        '
        Me.tblpMachine_property.SetColumnSpan(Me.gcpPart_property, 3)
        Me.gcpPart_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpPart_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpPart_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpPart_property.Name = "gcpPart_property"
        Me.gcpPart_property.Size = New System.Drawing.Size(1000, 124)
        Me.gcpPart_property.TabIndex = 4
        Me.gcpPart_property.Text = "Artiklar"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblPart_property_machine, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_machine_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblMachine_property_group, 0, 1)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbePart_property_part, 1, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbePart_property_group, 1, 1)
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
        'lblPart_property_machine
        '
        Me.lblPart_property_machine.Appearance.Options.UseTextOptions = True
        Me.lblPart_property_machine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_property_machine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPart_property_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_property_machine.Location = New System.Drawing.Point(3, 3)
        Me.lblPart_property_machine.Name = "lblPart_property_machine"
        Me.lblPart_property_machine.Size = New System.Drawing.Size(144, 24)
        Me.lblPart_property_machine.TabIndex = 1
        Me.lblPart_property_machine.Text = "Artikel:"
        '
        'btnSearch_machine_property
        '
        Me.btnSearch_machine_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_machine_property.Location = New System.Drawing.Point(918, 73)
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
        'cbePart_property_part
        '
        Me.cbePart_property_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbePart_property_part.Location = New System.Drawing.Point(153, 3)
        Me.cbePart_property_part.Name = "cbePart_property_part"
        Me.cbePart_property_part.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbePart_property_part.Size = New System.Drawing.Size(312, 20)
        Me.cbePart_property_part.TabIndex = 1
        '
        'cbePart_property_group
        '
        Me.cbePart_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbePart_property_group.Location = New System.Drawing.Point(153, 33)
        Me.cbePart_property_group.Name = "cbePart_property_group"
        Me.cbePart_property_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbePart_property_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbePart_property_group.Size = New System.Drawing.Size(312, 20)
        Me.cbePart_property_group.TabIndex = 2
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
        'btnAdd_selected_part_property
        '
        Me.btnAdd_selected_part_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_part_property.Location = New System.Drawing.Point(481, 373)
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
        Me.gcpAvailable_machine_properties.Size = New System.Drawing.Size(472, 500)
        Me.gcpAvailable_machine_properties.TabIndex = 6
        Me.gcpAvailable_machine_properties.Text = "Tillgängliga"
        '
        'gcAvailable_machine_property
        '
        Me.gcAvailable_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_machine_property.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_machine_property.MainView = Me.gvAvailable_machine_property
        Me.gcAvailable_machine_property.Name = "gcAvailable_machine_property"
        Me.gcAvailable_machine_property.Size = New System.Drawing.Size(468, 475)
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
        Me.gcpSelected_machine_properties.Location = New System.Drawing.Point(531, 133)
        Me.gcpSelected_machine_properties.Name = "gcpSelected_machine_properties"
        Me.tblpMachine_property.SetRowSpan(Me.gcpSelected_machine_properties, 5)
        Me.gcpSelected_machine_properties.Size = New System.Drawing.Size(472, 500)
        Me.gcpSelected_machine_properties.TabIndex = 7
        Me.gcpSelected_machine_properties.Text = "Valda"
        '
        'gcSelected_machine_property
        '
        Me.gcSelected_machine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_machine_property.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_machine_property.MainView = Me.gvSelected_part_property
        Me.gcSelected_machine_property.Name = "gcSelected_machine_property"
        Me.gcSelected_machine_property.Size = New System.Drawing.Size(468, 475)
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
        Me.xtpMain.Size = New System.Drawing.Size(1006, 636)
        Me.xtpMain.Text = "Produktionsinställningar"
        '
        'gpMachine_setting_property_grid
        '
        Me.gpMachine_setting_property_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.gcPart_setting_part_type_property)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.btnUpdate_machine_setting_part_type_property)
        Me.gpMachine_setting_property_grid.Location = New System.Drawing.Point(3, 97)
        Me.gpMachine_setting_property_grid.Name = "gpMachine_setting_property_grid"
        Me.gpMachine_setting_property_grid.Size = New System.Drawing.Size(996, 529)
        Me.gpMachine_setting_property_grid.TabIndex = 3
        Me.gpMachine_setting_property_grid.Text = "Produktionsinställningar"
        '
        'gcPart_setting_part_type_property
        '
        Me.gcPart_setting_part_type_property.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPart_setting_part_type_property.Location = New System.Drawing.Point(5, 23)
        Me.gcPart_setting_part_type_property.MainView = Me.gvPart_setting_part_type_property
        Me.gcPart_setting_part_type_property.Name = "gcPart_setting_part_type_property"
        Me.gcPart_setting_part_type_property.Size = New System.Drawing.Size(986, 472)
        Me.gcPart_setting_part_type_property.TabIndex = 1
        Me.gcPart_setting_part_type_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPart_setting_part_type_property})
        '
        'gvPart_setting_part_type_property
        '
        Me.gvPart_setting_part_type_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvPart_setting_part_type_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvPart_setting_part_type_property.GridControl = Me.gcPart_setting_part_type_property
        Me.gvPart_setting_part_type_property.Name = "gvPart_setting_part_type_property"
        Me.gvPart_setting_part_type_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvPart_setting_part_type_property.OptionsView.ShowGroupPanel = False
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
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnShow_machine_view)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnAdd_part_no_part_setting)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbePart_setting_part_no)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnShow_part_setting_part_type_property)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbePart_setting_part_type)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.tePart_setting_part_nos)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_part_type)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_part_no)
        Me.gcpMachine_stting_part_type_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpMachine_stting_part_type_property.Name = "gcpMachine_stting_part_type_property"
        Me.gcpMachine_stting_part_type_property.Size = New System.Drawing.Size(996, 88)
        Me.gcpMachine_stting_part_type_property.TabIndex = 0
        Me.gcpMachine_stting_part_type_property.Text = "Egenskaper"
        '
        'btnShow_machine_view
        '
        Me.btnShow_machine_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_machine_view.Location = New System.Drawing.Point(891, 30)
        Me.btnShow_machine_view.Name = "btnShow_machine_view"
        Me.btnShow_machine_view.Size = New System.Drawing.Size(100, 23)
        Me.btnShow_machine_view.TabIndex = 7
        Me.btnShow_machine_view.Text = "Visa maskinvy"
        '
        'btnAdd_part_no_part_setting
        '
        Me.btnAdd_part_no_part_setting.Location = New System.Drawing.Point(685, 47)
        Me.btnAdd_part_no_part_setting.Name = "btnAdd_part_no_part_setting"
        Me.btnAdd_part_no_part_setting.Size = New System.Drawing.Size(32, 23)
        Me.btnAdd_part_no_part_setting.TabIndex = 5
        Me.btnAdd_part_no_part_setting.Text = "+"
        '
        'cbePart_setting_part_no
        '
        Me.cbePart_setting_part_no.Location = New System.Drawing.Point(475, 49)
        Me.cbePart_setting_part_no.Name = "cbePart_setting_part_no"
        Me.cbePart_setting_part_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbePart_setting_part_no.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbePart_setting_part_no.Size = New System.Drawing.Size(204, 20)
        Me.cbePart_setting_part_no.TabIndex = 4
        '
        'btnShow_part_setting_part_type_property
        '
        Me.btnShow_part_setting_part_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_part_setting_part_type_property.Location = New System.Drawing.Point(891, 60)
        Me.btnShow_part_setting_part_type_property.Name = "btnShow_part_setting_part_type_property"
        Me.btnShow_part_setting_part_type_property.Size = New System.Drawing.Size(100, 23)
        Me.btnShow_part_setting_part_type_property.TabIndex = 6
        Me.btnShow_part_setting_part_type_property.Text = "Visa"
        '
        'cbePart_setting_part_type
        '
        Me.cbePart_setting_part_type.Location = New System.Drawing.Point(221, 23)
        Me.cbePart_setting_part_type.Name = "cbePart_setting_part_type"
        Me.cbePart_setting_part_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbePart_setting_part_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbePart_setting_part_type.Size = New System.Drawing.Size(496, 20)
        Me.cbePart_setting_part_type.TabIndex = 2
        '
        'tePart_setting_part_nos
        '
        Me.tePart_setting_part_nos.Location = New System.Drawing.Point(221, 49)
        Me.tePart_setting_part_nos.Name = "tePart_setting_part_nos"
        Me.tePart_setting_part_nos.Size = New System.Drawing.Size(248, 20)
        Me.tePart_setting_part_nos.TabIndex = 3
        '
        'lblMachine_setting_part_type
        '
        Me.lblMachine_setting_part_type.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_part_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_setting_part_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_setting_part_type.Location = New System.Drawing.Point(80, 26)
        Me.lblMachine_setting_part_type.Name = "lblMachine_setting_part_type"
        Me.lblMachine_setting_part_type.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_part_type.TabIndex = 1
        Me.lblMachine_setting_part_type.Text = "Artikeltyp:"
        '
        'lblMachine_setting_part_no
        '
        Me.lblMachine_setting_part_no.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_part_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_setting_part_no.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_setting_part_no.Location = New System.Drawing.Point(80, 52)
        Me.lblMachine_setting_part_no.Name = "lblMachine_setting_part_no"
        Me.lblMachine_setting_part_no.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_part_no.TabIndex = 0
        Me.lblMachine_setting_part_no.Text = "Artikelnummer:"
        '
        'xtpPart_property
        '
        Me.xtpPart_property.Controls.Add(Me.tblpMachine_property)
        Me.xtpPart_property.Name = "xtpPart_property"
        Me.xtpPart_property.Size = New System.Drawing.Size(1006, 636)
        Me.xtpPart_property.Text = "Artiklar - Egenskaper"
        '
        'btnProperty_delete
        '
        Me.btnProperty_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_delete.Location = New System.Drawing.Point(5, 435)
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
        'lblUnit
        '
        Me.lblUnit.Appearance.Options.UseTextOptions = True
        Me.lblUnit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUnit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnit.Location = New System.Drawing.Point(3, 55)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(158, 20)
        Me.lblUnit.TabIndex = 12
        Me.lblUnit.Text = "Enhet:"
        '
        'cbeUnit
        '
        Me.tblpPart_settings_properties.SetColumnSpan(Me.cbeUnit, 2)
        Me.cbeUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeUnit.Location = New System.Drawing.Point(167, 55)
        Me.cbeUnit.Name = "cbeUnit"
        Me.cbeUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeUnit.Size = New System.Drawing.Size(322, 20)
        Me.cbeUnit.TabIndex = 9
        '
        'btnProperty_save_as
        '
        Me.btnProperty_save_as.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_save_as.Location = New System.Drawing.Point(839, 135)
        Me.btnProperty_save_as.Name = "btnProperty_save_as"
        Me.btnProperty_save_as.Size = New System.Drawing.Size(75, 23)
        Me.btnProperty_save_as.TabIndex = 11
        Me.btnProperty_save_as.Text = "Spara som"
        '
        'btnProperty_edit
        '
        Me.btnProperty_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_edit.Location = New System.Drawing.Point(924, 435)
        Me.btnProperty_edit.Name = "btnProperty_edit"
        Me.btnProperty_edit.Size = New System.Drawing.Size(74, 23)
        Me.btnProperty_edit.TabIndex = 14
        Me.btnProperty_edit.Text = "Redigera"
        '
        'btnProperty_update
        '
        Me.btnProperty_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProperty_update.Enabled = False
        Me.btnProperty_update.Location = New System.Drawing.Point(920, 135)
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
        Me.gpProperty_grid.Size = New System.Drawing.Size(1000, 461)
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
        'bgwLoad_available_and_selected_part_properties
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
        Me.gpProperty.Controls.Add(Me.tblpPart_settings_properties)
        Me.gpProperty.Controls.Add(Me.btnReload_group)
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
        'tblpPart_settings_properties
        '
        Me.tblpPart_settings_properties.ColumnCount = 6
        Me.tblpPart_settings_properties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpPart_settings_properties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpPart_settings_properties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpPart_settings_properties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpPart_settings_properties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpPart_settings_properties.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpPart_settings_properties.Controls.Add(Me.cbeChecklist, 5, 3)
        Me.tblpPart_settings_properties.Controls.Add(Me.cbeQuery, 3, 3)
        Me.tblpPart_settings_properties.Controls.Add(Me.cbeData_source, 1, 3)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblChecklist, 4, 3)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblSql_query, 2, 3)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblData_source, 0, 3)
        Me.tblpPart_settings_properties.Controls.Add(Me.teProperty_description, 1, 0)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblProperty_group_link, 0, 1)
        Me.tblpPart_settings_properties.Controls.Add(Me.cbeUnit, 1, 2)
        Me.tblpPart_settings_properties.Controls.Add(Me.cbeProperty_group_link, 1, 1)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblUnit, 0, 2)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblProperty_description, 0, 0)
        Me.tblpPart_settings_properties.Controls.Add(Me.lblProperty_order, 3, 2)
        Me.tblpPart_settings_properties.Controls.Add(Me.seProperty_order, 4, 2)
        Me.tblpPart_settings_properties.Location = New System.Drawing.Point(5, 23)
        Me.tblpPart_settings_properties.Name = "tblpPart_settings_properties"
        Me.tblpPart_settings_properties.RowCount = 4
        Me.tblpPart_settings_properties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpPart_settings_properties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpPart_settings_properties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpPart_settings_properties.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpPart_settings_properties.Size = New System.Drawing.Size(987, 106)
        Me.tblpPart_settings_properties.TabIndex = 15
        '
        'cbeChecklist
        '
        Me.cbeChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeChecklist.Location = New System.Drawing.Point(823, 81)
        Me.cbeChecklist.Name = "cbeChecklist"
        Me.cbeChecklist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeChecklist.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeChecklist.Size = New System.Drawing.Size(161, 20)
        Me.cbeChecklist.TabIndex = 21
        '
        'cbeQuery
        '
        Me.cbeQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeQuery.Location = New System.Drawing.Point(495, 81)
        Me.cbeQuery.Name = "cbeQuery"
        Me.cbeQuery.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeQuery.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeQuery.Size = New System.Drawing.Size(158, 20)
        Me.cbeQuery.TabIndex = 20
        '
        'cbeData_source
        '
        Me.cbeData_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeData_source.Location = New System.Drawing.Point(167, 81)
        Me.cbeData_source.Name = "cbeData_source"
        Me.cbeData_source.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeData_source.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeData_source.Size = New System.Drawing.Size(158, 20)
        Me.cbeData_source.TabIndex = 17
        '
        'lblChecklist
        '
        Me.lblChecklist.Appearance.Options.UseTextOptions = True
        Me.lblChecklist.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblChecklist.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChecklist.Location = New System.Drawing.Point(659, 81)
        Me.lblChecklist.Name = "lblChecklist"
        Me.lblChecklist.Size = New System.Drawing.Size(158, 22)
        Me.lblChecklist.TabIndex = 15
        Me.lblChecklist.Text = "Checklist:"
        '
        'lblSql_query
        '
        Me.lblSql_query.Appearance.Options.UseTextOptions = True
        Me.lblSql_query.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSql_query.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSql_query.Location = New System.Drawing.Point(331, 81)
        Me.lblSql_query.Name = "lblSql_query"
        Me.lblSql_query.Size = New System.Drawing.Size(158, 22)
        Me.lblSql_query.TabIndex = 14
        Me.lblSql_query.Text = "Query:"
        '
        'lblData_source
        '
        Me.lblData_source.Appearance.Options.UseTextOptions = True
        Me.lblData_source.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblData_source.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblData_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_source.Location = New System.Drawing.Point(3, 81)
        Me.lblData_source.Name = "lblData_source"
        Me.lblData_source.Size = New System.Drawing.Size(158, 22)
        Me.lblData_source.TabIndex = 13
        Me.lblData_source.Text = "Data source:"
        '
        'teProperty_description
        '
        Me.tblpPart_settings_properties.SetColumnSpan(Me.teProperty_description, 5)
        Me.teProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProperty_description.Location = New System.Drawing.Point(167, 3)
        Me.teProperty_description.Name = "teProperty_description"
        Me.teProperty_description.Properties.MaxLength = 100
        Me.teProperty_description.Size = New System.Drawing.Size(817, 20)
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
        Me.lblProperty_group_link.Size = New System.Drawing.Size(158, 20)
        Me.lblProperty_group_link.TabIndex = 1
        Me.lblProperty_group_link.Text = "Grupp:"
        '
        'cbeProperty_group_link
        '
        Me.tblpPart_settings_properties.SetColumnSpan(Me.cbeProperty_group_link, 5)
        Me.cbeProperty_group_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeProperty_group_link.Location = New System.Drawing.Point(167, 29)
        Me.cbeProperty_group_link.Name = "cbeProperty_group_link"
        Me.cbeProperty_group_link.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeProperty_group_link.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeProperty_group_link.Size = New System.Drawing.Size(817, 20)
        Me.cbeProperty_group_link.TabIndex = 7
        '
        'lblProperty_description
        '
        Me.lblProperty_description.Appearance.Options.UseTextOptions = True
        Me.lblProperty_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_description.Location = New System.Drawing.Point(3, 3)
        Me.lblProperty_description.Name = "lblProperty_description"
        Me.lblProperty_description.Size = New System.Drawing.Size(158, 20)
        Me.lblProperty_description.TabIndex = 0
        Me.lblProperty_description.Text = "Beskrivning:"
        '
        'lblProperty_order
        '
        Me.lblProperty_order.Appearance.Options.UseTextOptions = True
        Me.lblProperty_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_order.Location = New System.Drawing.Point(495, 55)
        Me.lblProperty_order.Name = "lblProperty_order"
        Me.lblProperty_order.Size = New System.Drawing.Size(158, 20)
        Me.lblProperty_order.TabIndex = 2
        Me.lblProperty_order.Text = "Ordning:"
        '
        'seProperty_order
        '
        Me.tblpPart_settings_properties.SetColumnSpan(Me.seProperty_order, 2)
        Me.seProperty_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seProperty_order.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seProperty_order.Location = New System.Drawing.Point(659, 55)
        Me.seProperty_order.Name = "seProperty_order"
        Me.seProperty_order.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seProperty_order.Properties.Mask.EditMask = "N00"
        Me.seProperty_order.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seProperty_order.Size = New System.Drawing.Size(325, 20)
        Me.seProperty_order.TabIndex = 8
        '
        'btnReload_group
        '
        Me.btnReload_group.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReload_group.Location = New System.Drawing.Point(86, 135)
        Me.btnReload_group.Name = "btnReload_group"
        Me.btnReload_group.Size = New System.Drawing.Size(75, 23)
        Me.btnReload_group.TabIndex = 14
        Me.btnReload_group.Text = "Ladda grupp"
        '
        'xtpProperty_group
        '
        Me.xtpProperty_group.Controls.Add(Me.tblpProperty_group)
        Me.xtpProperty_group.Name = "xtpProperty_group"
        Me.xtpProperty_group.Size = New System.Drawing.Size(1006, 636)
        Me.xtpProperty_group.Text = "Egenskaper/Grupper"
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
        'xtcMain
        '
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(0, 0)
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpMain
        Me.xtcMain.Size = New System.Drawing.Size(1008, 661)
        Me.xtcMain.TabIndex = 1
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMain, Me.xtpProperty_group, Me.xtpPart_property, Me.tabpProperty_parts_settings, Me.tabpProperty_settings_default})
        '
        'tabpProperty_parts_settings
        '
        Me.tabpProperty_parts_settings.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpProperty_parts_settings.Name = "tabpProperty_parts_settings"
        Me.tabpProperty_parts_settings.Size = New System.Drawing.Size(1006, 636)
        Me.tabpProperty_parts_settings.Text = "Egenskaper - Artiklar"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcProperty_parts, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRemove_selected_parts, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAdd_selected_parts, 1, 3)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1006, 636)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'gcProperty_parts
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gcProperty_parts, 3)
        Me.gcProperty_parts.Controls.Add(Me.TableLayoutPanel2)
        Me.gcProperty_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProperty_parts.Location = New System.Drawing.Point(3, 3)
        Me.gcProperty_parts.Name = "gcProperty_parts"
        Me.gcProperty_parts.Size = New System.Drawing.Size(1000, 94)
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
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(996, 69)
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
        Me.btnShow_properties_parts.Location = New System.Drawing.Point(918, 43)
        Me.btnShow_properties_parts.Name = "btnShow_properties_parts"
        Me.btnShow_properties_parts.Size = New System.Drawing.Size(75, 23)
        Me.btnShow_properties_parts.TabIndex = 3
        Me.btnShow_properties_parts.Text = "Sök"
        '
        'btnRemove_selected_parts
        '
        Me.btnRemove_selected_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_parts.Location = New System.Drawing.Point(481, 383)
        Me.btnRemove_selected_parts.Name = "btnRemove_selected_parts"
        Me.btnRemove_selected_parts.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_parts.TabIndex = 6
        Me.btnRemove_selected_parts.Text = "<"
        '
        'btnAdd_selected_parts
        '
        Me.btnAdd_selected_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_parts.Location = New System.Drawing.Point(481, 358)
        Me.btnAdd_selected_parts.Name = "btnAdd_selected_parts"
        Me.btnAdd_selected_parts.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_parts.TabIndex = 5
        Me.btnAdd_selected_parts.Text = ">"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.gcAvailable_property_parts)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(3, 103)
        Me.GroupControl2.Name = "GroupControl2"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupControl2, 5)
        Me.GroupControl2.Size = New System.Drawing.Size(472, 530)
        Me.GroupControl2.TabIndex = 6
        Me.GroupControl2.Text = "Tillgängliga"
        '
        'gcAvailable_property_parts
        '
        Me.gcAvailable_property_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_property_parts.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_property_parts.MainView = Me.gvAvailable_property_parts
        Me.gcAvailable_property_parts.Name = "gcAvailable_property_parts"
        Me.gcAvailable_property_parts.Size = New System.Drawing.Size(468, 505)
        Me.gcAvailable_property_parts.TabIndex = 0
        Me.gcAvailable_property_parts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_property_parts})
        '
        'gvAvailable_property_parts
        '
        Me.gvAvailable_property_parts.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_property_parts.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_property_parts.GridControl = Me.gcAvailable_property_parts
        Me.gvAvailable_property_parts.Name = "gvAvailable_property_parts"
        Me.gvAvailable_property_parts.OptionsBehavior.Editable = False
        Me.gvAvailable_property_parts.OptionsSelection.MultiSelect = True
        Me.gvAvailable_property_parts.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_property_parts.OptionsView.ShowGroupPanel = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.gcSelected_property_parts)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(531, 103)
        Me.GroupControl3.Name = "GroupControl3"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupControl3, 5)
        Me.GroupControl3.Size = New System.Drawing.Size(472, 530)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Valda"
        '
        'gcSelected_property_parts
        '
        Me.gcSelected_property_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_property_parts.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_property_parts.MainView = Me.gvSelected_property_parts
        Me.gcSelected_property_parts.Name = "gcSelected_property_parts"
        Me.gcSelected_property_parts.Size = New System.Drawing.Size(468, 505)
        Me.gcSelected_property_parts.TabIndex = 1
        Me.gcSelected_property_parts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_property_parts})
        '
        'gvSelected_property_parts
        '
        Me.gvSelected_property_parts.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_property_parts.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_property_parts.GridControl = Me.gcSelected_property_parts
        Me.gvSelected_property_parts.Name = "gvSelected_property_parts"
        Me.gvSelected_property_parts.OptionsBehavior.Editable = False
        Me.gvSelected_property_parts.OptionsSelection.MultiSelect = True
        Me.gvSelected_property_parts.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_property_parts.OptionsView.ShowGroupPanel = False
        '
        'tabpProperty_settings_default
        '
        Me.tabpProperty_settings_default.Controls.Add(Me.TableLayoutPanel3)
        Me.tabpProperty_settings_default.Name = "tabpProperty_settings_default"
        Me.tabpProperty_settings_default.Size = New System.Drawing.Size(1006, 636)
        Me.tabpProperty_settings_default.Text = "Standardegenskaper på artikel"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.gpDefault_part_settings, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnRemove_selected_default_part_settings, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.btnAdd_selected_default_part_settings, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.gcAvailable, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.gcSelected, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnApply_all, 2, 6)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1006, 636)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'gpDefault_part_settings
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.gpDefault_part_settings, 3)
        Me.gpDefault_part_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpDefault_part_settings.Location = New System.Drawing.Point(3, 3)
        Me.gpDefault_part_settings.Name = "gpDefault_part_settings"
        Me.gpDefault_part_settings.Size = New System.Drawing.Size(1000, 22)
        Me.gpDefault_part_settings.TabIndex = 4
        Me.gpDefault_part_settings.Text = "Standardegenskaper på artikel"
        '
        'btnRemove_selected_default_part_settings
        '
        Me.btnRemove_selected_default_part_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_default_part_settings.Location = New System.Drawing.Point(481, 332)
        Me.btnRemove_selected_default_part_settings.Name = "btnRemove_selected_default_part_settings"
        Me.btnRemove_selected_default_part_settings.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_default_part_settings.TabIndex = 6
        Me.btnRemove_selected_default_part_settings.Text = "<"
        '
        'btnAdd_selected_default_part_settings
        '
        Me.btnAdd_selected_default_part_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_default_part_settings.Location = New System.Drawing.Point(481, 307)
        Me.btnAdd_selected_default_part_settings.Name = "btnAdd_selected_default_part_settings"
        Me.btnAdd_selected_default_part_settings.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_default_part_settings.TabIndex = 5
        Me.btnAdd_selected_default_part_settings.Text = ">"
        '
        'gcAvailable
        '
        Me.gcAvailable.Controls.Add(Me.gcAvailable_default_part_settings)
        Me.gcAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable.Location = New System.Drawing.Point(3, 31)
        Me.gcAvailable.Name = "gcAvailable"
        Me.TableLayoutPanel3.SetRowSpan(Me.gcAvailable, 5)
        Me.gcAvailable.Size = New System.Drawing.Size(472, 571)
        Me.gcAvailable.TabIndex = 6
        Me.gcAvailable.Text = "Tillgängliga"
        '
        'gcAvailable_default_part_settings
        '
        Me.gcAvailable_default_part_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_default_part_settings.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_default_part_settings.MainView = Me.gvAvailable_default_part_settings
        Me.gcAvailable_default_part_settings.Name = "gcAvailable_default_part_settings"
        Me.gcAvailable_default_part_settings.Size = New System.Drawing.Size(468, 546)
        Me.gcAvailable_default_part_settings.TabIndex = 0
        Me.gcAvailable_default_part_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_default_part_settings, Me.GridView2})
        '
        'gvAvailable_default_part_settings
        '
        Me.gvAvailable_default_part_settings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_default_part_settings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_default_part_settings.GridControl = Me.gcAvailable_default_part_settings
        Me.gvAvailable_default_part_settings.Name = "gvAvailable_default_part_settings"
        Me.gvAvailable_default_part_settings.OptionsBehavior.Editable = False
        Me.gvAvailable_default_part_settings.OptionsSelection.MultiSelect = True
        Me.gvAvailable_default_part_settings.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_default_part_settings.OptionsView.ShowGroupPanel = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcAvailable_default_part_settings
        Me.GridView2.Name = "GridView2"
        '
        'gcSelected
        '
        Me.gcSelected.Controls.Add(Me.gcSelected_default_part_settings)
        Me.gcSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected.Location = New System.Drawing.Point(531, 31)
        Me.gcSelected.Name = "gcSelected"
        Me.TableLayoutPanel3.SetRowSpan(Me.gcSelected, 5)
        Me.gcSelected.Size = New System.Drawing.Size(472, 571)
        Me.gcSelected.TabIndex = 7
        Me.gcSelected.Text = "Valda"
        '
        'gcSelected_default_part_settings
        '
        Me.gcSelected_default_part_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_default_part_settings.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_default_part_settings.MainView = Me.gvSelected_default_part_settings
        Me.gcSelected_default_part_settings.Name = "gcSelected_default_part_settings"
        Me.gcSelected_default_part_settings.Size = New System.Drawing.Size(468, 546)
        Me.gcSelected_default_part_settings.TabIndex = 1
        Me.gcSelected_default_part_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_default_part_settings})
        '
        'gvSelected_default_part_settings
        '
        Me.gvSelected_default_part_settings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_default_part_settings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_default_part_settings.GridControl = Me.gcSelected_default_part_settings
        Me.gvSelected_default_part_settings.Name = "gvSelected_default_part_settings"
        Me.gvSelected_default_part_settings.OptionsBehavior.Editable = False
        Me.gvSelected_default_part_settings.OptionsSelection.MultiSelect = True
        Me.gvSelected_default_part_settings.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_default_part_settings.OptionsView.ShowGroupPanel = False
        '
        'btnApply_all
        '
        Me.btnApply_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply_all.Enabled = False
        Me.btnApply_all.Location = New System.Drawing.Point(899, 610)
        Me.btnApply_all.Name = "btnApply_all"
        Me.btnApply_all.Size = New System.Drawing.Size(104, 23)
        Me.btnApply_all.TabIndex = 8
        Me.btnApply_all.Text = "Applicera på alla"
        '
        'bgwLoad_property_parts
        '
        '
        'bgwLoad_query_and_checklist
        '
        '
        'bgwLoad_default_setting_part
        '
        '
        'frmPart_settings_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.xtcMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPart_settings_main.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmPart_settings_main"
        Me.Text = "Artikelinställningar"
        Me.tblpMachine_property.ResumeLayout(False)
        CType(Me.gcpPart_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpPart_property.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cbePart_property_part.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbePart_property_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.gcPart_setting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPart_setting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpMachine_stting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpMachine_stting_part_type_property.ResumeLayout(False)
        CType(Me.cbePart_setting_part_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbePart_setting_part_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePart_setting_part_nos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpPart_property.ResumeLayout(False)
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty_grid.ResumeLayout(False)
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty.ResumeLayout(False)
        Me.tblpPart_settings_properties.ResumeLayout(False)
        Me.tblpPart_settings_properties.PerformLayout()
        CType(Me.cbeChecklist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeQuery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeData_source.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.gvAvailable_property_parts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcSelected_property_parts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_property_parts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpProperty_settings_default.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.gpDefault_part_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcAvailable.ResumeLayout(False)
        CType(Me.gcAvailable_default_part_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_default_part_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelected.ResumeLayout(False)
        CType(Me.gcSelected_default_part_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_default_part_settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
