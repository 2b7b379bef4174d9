Partial Class frmMachine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachine_settings_main))
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpMain = New DevExpress.XtraTab.XtraTabPage()
        Me.gpMachine_setting_property_grid = New DevExpress.XtraEditors.GroupControl()
        Me.gcMachine_setting_part_type_property = New DevExpress.XtraGrid.GridControl()
        Me.gvMachine_setting_part_type_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUpdate_machine_setting_part_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpMachine_stting_part_type_property = New DevExpress.XtraEditors.GroupControl()
        Me.btnShow_machine_view = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_machine_id_machine_setting = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeMachine_setting_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_machine_setting_part_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeMachine_setting_part_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeMachine_setting_part_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.teMachine_setting_machine_ids = New DevExpress.XtraEditors.TextEdit()
        Me.lblMachine_setting_machine_ids = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_setting_part_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_setting_part_no = New DevExpress.XtraEditors.LabelControl()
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
        Me.gcpMachine_property = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_property_machine = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMachine_property_group = New DevExpress.XtraEditors.LabelControl()
        Me.cbeMachine_property_machine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeMachine_property_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnRemove_selected_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_machine_property = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSet_selected_machine_group_opc = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_machine_property = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_machine_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_machine_property = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_machine_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_property_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_machine_property_machine_and_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_available_and_selected_machine_properties = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_part_type_and_part_no = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_units = New System.ComponentModel.BackgroundWorker()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        Me.xtpMain.SuspendLayout()
        CType(Me.gpMachine_setting_property_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpMachine_setting_property_grid.SuspendLayout()
        CType(Me.gcMachine_setting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMachine_setting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpMachine_stting_part_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpMachine_stting_part_type_property.SuspendLayout()
        CType(Me.cbeMachine_setting_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeMachine_setting_part_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeMachine_setting_part_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMachine_setting_machine_ids.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.gcpMachine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpMachine_property.SuspendLayout()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cbeMachine_property_machine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeMachine_property_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_properties.SuspendLayout()
        CType(Me.gcAvailable_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_properties.SuspendLayout()
        CType(Me.gcSelected_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_machine_property, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMain, Me.xtpProperty_group, Me.xtpMachine_property})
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
        Me.gpMachine_setting_property_grid.Controls.Add(Me.gcMachine_setting_part_type_property)
        Me.gpMachine_setting_property_grid.Controls.Add(Me.btnUpdate_machine_setting_part_type_property)
        Me.gpMachine_setting_property_grid.Location = New System.Drawing.Point(3, 134)
        Me.gpMachine_setting_property_grid.Name = "gpMachine_setting_property_grid"
        Me.gpMachine_setting_property_grid.Size = New System.Drawing.Size(996, 492)
        Me.gpMachine_setting_property_grid.TabIndex = 3
        Me.gpMachine_setting_property_grid.Text = "Produktionsinställningar"
        '
        'gcMachine_setting_part_type_property
        '
        Me.gcMachine_setting_part_type_property.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMachine_setting_part_type_property.Location = New System.Drawing.Point(5, 23)
        Me.gcMachine_setting_part_type_property.MainView = Me.gvMachine_setting_part_type_property
        Me.gcMachine_setting_part_type_property.Name = "gcMachine_setting_part_type_property"
        Me.gcMachine_setting_part_type_property.Size = New System.Drawing.Size(986, 435)
        Me.gcMachine_setting_part_type_property.TabIndex = 1
        Me.gcMachine_setting_part_type_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMachine_setting_part_type_property})
        '
        'gvMachine_setting_part_type_property
        '
        Me.gvMachine_setting_part_type_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMachine_setting_part_type_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvMachine_setting_part_type_property.GridControl = Me.gcMachine_setting_part_type_property
        Me.gvMachine_setting_part_type_property.Name = "gvMachine_setting_part_type_property"
        Me.gvMachine_setting_part_type_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvMachine_setting_part_type_property.OptionsView.ShowGroupPanel = False
        '
        'btnUpdate_machine_setting_part_type_property
        '
        Me.btnUpdate_machine_setting_part_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_machine_setting_part_type_property.Enabled = False
        Me.btnUpdate_machine_setting_part_type_property.Location = New System.Drawing.Point(916, 464)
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
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnAdd_machine_id_machine_setting)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbeMachine_setting_machine_id)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.btnShow_machine_setting_part_type_property)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbeMachine_setting_part_type)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.cbeMachine_setting_part_no)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.teMachine_setting_machine_ids)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_machine_ids)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_part_type)
        Me.gcpMachine_stting_part_type_property.Controls.Add(Me.lblMachine_setting_part_no)
        Me.gcpMachine_stting_part_type_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpMachine_stting_part_type_property.Name = "gcpMachine_stting_part_type_property"
        Me.gcpMachine_stting_part_type_property.Size = New System.Drawing.Size(996, 125)
        Me.gcpMachine_stting_part_type_property.TabIndex = 0
        Me.gcpMachine_stting_part_type_property.Text = "Egenskaper"
        '
        'btnShow_machine_view
        '
        Me.btnShow_machine_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_machine_view.Location = New System.Drawing.Point(872, 68)
        Me.btnShow_machine_view.Name = "btnShow_machine_view"
        Me.btnShow_machine_view.Size = New System.Drawing.Size(119, 23)
        Me.btnShow_machine_view.TabIndex = 7
        Me.btnShow_machine_view.Text = "Visa maskinvy"
        '
        'btnAdd_machine_id_machine_setting
        '
        Me.btnAdd_machine_id_machine_setting.Location = New System.Drawing.Point(685, 47)
        Me.btnAdd_machine_id_machine_setting.Name = "btnAdd_machine_id_machine_setting"
        Me.btnAdd_machine_id_machine_setting.Size = New System.Drawing.Size(32, 23)
        Me.btnAdd_machine_id_machine_setting.TabIndex = 5
        Me.btnAdd_machine_id_machine_setting.Text = "+"
        '
        'cbeMachine_setting_machine_id
        '
        Me.cbeMachine_setting_machine_id.Location = New System.Drawing.Point(475, 49)
        Me.cbeMachine_setting_machine_id.Name = "cbeMachine_setting_machine_id"
        Me.cbeMachine_setting_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_setting_machine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_setting_machine_id.Size = New System.Drawing.Size(204, 20)
        Me.cbeMachine_setting_machine_id.TabIndex = 4
        '
        'btnShow_machine_setting_part_type_property
        '
        Me.btnShow_machine_setting_part_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_machine_setting_part_type_property.Location = New System.Drawing.Point(872, 97)
        Me.btnShow_machine_setting_part_type_property.Name = "btnShow_machine_setting_part_type_property"
        Me.btnShow_machine_setting_part_type_property.Size = New System.Drawing.Size(119, 23)
        Me.btnShow_machine_setting_part_type_property.TabIndex = 6
        Me.btnShow_machine_setting_part_type_property.Text = "Visa"
        '
        'cbeMachine_setting_part_type
        '
        Me.cbeMachine_setting_part_type.Location = New System.Drawing.Point(221, 23)
        Me.cbeMachine_setting_part_type.Name = "cbeMachine_setting_part_type"
        Me.cbeMachine_setting_part_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_setting_part_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_setting_part_type.Size = New System.Drawing.Size(496, 20)
        Me.cbeMachine_setting_part_type.TabIndex = 2
        '
        'cbeMachine_setting_part_no
        '
        Me.cbeMachine_setting_part_no.Location = New System.Drawing.Point(221, 76)
        Me.cbeMachine_setting_part_no.Name = "cbeMachine_setting_part_no"
        Me.cbeMachine_setting_part_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_setting_part_no.Size = New System.Drawing.Size(496, 20)
        Me.cbeMachine_setting_part_no.TabIndex = 1
        '
        'teMachine_setting_machine_ids
        '
        Me.teMachine_setting_machine_ids.Location = New System.Drawing.Point(221, 49)
        Me.teMachine_setting_machine_ids.Name = "teMachine_setting_machine_ids"
        Me.teMachine_setting_machine_ids.Size = New System.Drawing.Size(248, 20)
        Me.teMachine_setting_machine_ids.TabIndex = 3
        '
        'lblMachine_setting_machine_ids
        '
        Me.lblMachine_setting_machine_ids.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_machine_ids.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblMachine_setting_machine_ids.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_setting_machine_ids.Location = New System.Drawing.Point(80, 52)
        Me.lblMachine_setting_machine_ids.Name = "lblMachine_setting_machine_ids"
        Me.lblMachine_setting_machine_ids.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_machine_ids.TabIndex = 2
        Me.lblMachine_setting_machine_ids.Text = "Maskiner:"
        '
        'lblMachine_setting_part_type
        '
        Me.lblMachine_setting_part_type.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_part_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblMachine_setting_part_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_setting_part_type.Location = New System.Drawing.Point(80, 26)
        Me.lblMachine_setting_part_type.Name = "lblMachine_setting_part_type"
        Me.lblMachine_setting_part_type.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_part_type.TabIndex = 1
        Me.lblMachine_setting_part_type.Text = "Artikeltyp:"
        '
        'lblMachine_setting_part_no
        '
        Me.lblMachine_setting_part_no.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_part_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblMachine_setting_part_no.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_setting_part_no.Location = New System.Drawing.Point(80, 79)
        Me.lblMachine_setting_part_no.Name = "lblMachine_setting_part_no"
        Me.lblMachine_setting_part_no.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_part_no.TabIndex = 0
        Me.lblMachine_setting_part_no.Text = "Artikelnummer:"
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
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(990, 108)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'teProperty_note
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.teProperty_note, 3)
        Me.teProperty_note.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProperty_note.Location = New System.Drawing.Point(250, 84)
        Me.teProperty_note.Name = "teProperty_note"
        Me.teProperty_note.Properties.MaxLength = 100
        Me.teProperty_note.Size = New System.Drawing.Size(737, 20)
        Me.teProperty_note.TabIndex = 17
        '
        'lblProperty_note
        '
        Me.lblProperty_note.Appearance.Options.UseTextOptions = True
        Me.lblProperty_note.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblProperty_note.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.lblProperty_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblProperty_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.teProperty_description.Size = New System.Drawing.Size(737, 20)
        Me.teProperty_description.TabIndex = 6
        '
        'lblProperty_group_link
        '
        Me.lblProperty_group_link.Appearance.Options.UseTextOptions = True
        Me.lblProperty_group_link.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblProperty_group_link.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.lblProperty_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblProperty_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.seProperty_order.Size = New System.Drawing.Size(243, 20)
        Me.seProperty_order.TabIndex = 8
        '
        'lblUnit
        '
        Me.lblUnit.Appearance.Options.UseTextOptions = True
        Me.lblUnit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblUnit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.lblProperty_field_length.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblProperty_field_length.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.seProperty_field_length.Size = New System.Drawing.Size(243, 20)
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
        Me.xtpMachine_property.Text = "Maskinegenskaper"
        '
        'tblpMachine_property
        '
        Me.tblpMachine_property.ColumnCount = 3
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMachine_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMachine_property.Controls.Add(Me.gcpMachine_property, 0, 0)
        Me.tblpMachine_property.Controls.Add(Me.btnRemove_selected_machine_property, 1, 4)
        Me.tblpMachine_property.Controls.Add(Me.btnAdd_selected_machine_property, 1, 3)
        Me.tblpMachine_property.Controls.Add(Me.btnSet_selected_machine_group_opc, 1, 2)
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
        'gcpMachine_property
        '
        Me.tblpMachine_property.SetColumnSpan(Me.gcpMachine_property, 3)
        Me.gcpMachine_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpMachine_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpMachine_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpMachine_property.Name = "gcpMachine_property"
        Me.gcpMachine_property.Size = New System.Drawing.Size(1000, 124)
        Me.gcpMachine_property.TabIndex = 4
        Me.gcpMachine_property.Text = "Maskinegenskaper"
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
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeMachine_property_machine, 1, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeMachine_property_group, 1, 1)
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
        'lblMachine_property_machine
        '
        Me.lblMachine_property_machine.Appearance.Options.UseTextOptions = True
        Me.lblMachine_property_machine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblMachine_property_machine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.btnSearch_machine_property.Location = New System.Drawing.Point(918, 73)
        Me.btnSearch_machine_property.Name = "btnSearch_machine_property"
        Me.btnSearch_machine_property.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_machine_property.TabIndex = 3
        Me.btnSearch_machine_property.Text = "Sök"
        '
        'lblMachine_property_group
        '
        Me.lblMachine_property_group.Appearance.Options.UseTextOptions = True
        Me.lblMachine_property_group.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lblMachine_property_group.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_property_group.Location = New System.Drawing.Point(3, 33)
        Me.lblMachine_property_group.Name = "lblMachine_property_group"
        Me.lblMachine_property_group.Size = New System.Drawing.Size(144, 24)
        Me.lblMachine_property_group.TabIndex = 2
        Me.lblMachine_property_group.Text = "Grupp:"
        '
        'cbeMachine_property_machine
        '
        Me.cbeMachine_property_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMachine_property_machine.Location = New System.Drawing.Point(153, 3)
        Me.cbeMachine_property_machine.Name = "cbeMachine_property_machine"
        Me.cbeMachine_property_machine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_property_machine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_property_machine.Size = New System.Drawing.Size(312, 20)
        Me.cbeMachine_property_machine.TabIndex = 1
        '
        'cbeMachine_property_group
        '
        Me.cbeMachine_property_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMachine_property_group.Location = New System.Drawing.Point(153, 33)
        Me.cbeMachine_property_group.Name = "cbeMachine_property_group"
        Me.cbeMachine_property_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_property_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_property_group.Size = New System.Drawing.Size(312, 20)
        Me.cbeMachine_property_group.TabIndex = 2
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
        'btnSet_selected_machine_group_opc
        '
        Me.btnSet_selected_machine_group_opc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSet_selected_machine_group_opc.Location = New System.Drawing.Point(481, 348)
        Me.btnSet_selected_machine_group_opc.Name = "btnSet_selected_machine_group_opc"
        Me.btnSet_selected_machine_group_opc.Size = New System.Drawing.Size(44, 19)
        Me.btnSet_selected_machine_group_opc.TabIndex = 4
        Me.btnSet_selected_machine_group_opc.Text = "OPC"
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
        Me.gcSelected_machine_property.MainView = Me.gvSelected_machine_property
        Me.gcSelected_machine_property.Name = "gcSelected_machine_property"
        Me.gcSelected_machine_property.Size = New System.Drawing.Size(468, 475)
        Me.gcSelected_machine_property.TabIndex = 1
        Me.gcSelected_machine_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_machine_property})
        '
        'gvSelected_machine_property
        '
        Me.gvSelected_machine_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_machine_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_machine_property.GridControl = Me.gcSelected_machine_property
        Me.gvSelected_machine_property.Name = "gvSelected_machine_property"
        Me.gvSelected_machine_property.OptionsBehavior.Editable = False
        Me.gvSelected_machine_property.OptionsSelection.MultiSelect = True
        Me.gvSelected_machine_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_machine_property.OptionsView.ShowGroupPanel = False
        '
        'frmMachine_settings_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.xtcMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmMachine_settings_main.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmMachine_settings_main"
        Me.Text = "Maskininställningar"
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        Me.xtpMain.ResumeLayout(False)
        CType(Me.gpMachine_setting_property_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpMachine_setting_property_grid.ResumeLayout(False)
        CType(Me.gcMachine_setting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMachine_setting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpMachine_stting_part_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpMachine_stting_part_type_property.ResumeLayout(False)
        CType(Me.cbeMachine_setting_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeMachine_setting_part_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeMachine_setting_part_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMachine_setting_machine_ids.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.gcpMachine_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpMachine_property.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cbeMachine_property_machine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeMachine_property_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_properties.ResumeLayout(False)
        CType(Me.gcAvailable_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_properties.ResumeLayout(False)
        CType(Me.gcSelected_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_machine_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
