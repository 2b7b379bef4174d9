Partial Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTool_settings_main))
        Me.tblpTool_property = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpTool_property = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTool_property_machine = New DevExpress.XtraEditors.LabelControl()
        Me.lblProperty_group = New DevExpress.XtraEditors.LabelControl()
        Me.cbeProperty_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSearch_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeTool_property_tool = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRemove_selected_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_tool_property = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_tool_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_machine_properties = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_tool_property = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_tool_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xtpMain = New DevExpress.XtraTab.XtraTabPage()
        Me.gpTool_setting_property_grid = New DevExpress.XtraEditors.GroupControl()
        Me.gcTool_setting_tool_type_property = New DevExpress.XtraGrid.GridControl()
        Me.gvTool_setting_tool_type_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUpdate_tool_setting_tool_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpMachine_setting_tool_type_property = New DevExpress.XtraEditors.GroupControl()
        Me.btnAdd_tool_id_tool_setting = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShow_tool_setting_tool_type_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeTool_setting_tool_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.teTool_setting_tool_nos = New DevExpress.XtraEditors.TextEdit()
        Me.lblMachine_setting_tool_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_setting_tool_id = New DevExpress.XtraEditors.LabelControl()
        Me.cbeTool_setting_tool_id = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xtpTool_property = New DevExpress.XtraTab.XtraTabPage()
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
        Me.bgwLoad_property_units = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_available_and_selected_tool_properties = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_tool_type_and_tool_id = New System.ComponentModel.BackgroundWorker()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.gpProperty = New DevExpress.XtraEditors.GroupControl()
        Me.tblpAdmin = New System.Windows.Forms.TableLayoutPanel()
        Me.teProperty_description = New DevExpress.XtraEditors.TextEdit()
        Me.cbeData_source = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblProperty_group_link = New DevExpress.XtraEditors.LabelControl()
        Me.lblData_source = New DevExpress.XtraEditors.LabelControl()
        Me.cbeProperty_group_link = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblProperty_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblProperty_order = New DevExpress.XtraEditors.LabelControl()
        Me.seProperty_order = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSql_query = New DevExpress.XtraEditors.LabelControl()
        Me.lblChecklist = New DevExpress.XtraEditors.LabelControl()
        Me.cbeQuery = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeChecklist = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnReload_group = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpProperty = New DevExpress.XtraTab.XtraTabPage()
        Me.tblpProperty = New System.Windows.Forms.TableLayoutPanel()
        Me.xtp_main = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpProperty_tool_settings = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcProperty_tool = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblProperties = New DevExpress.XtraEditors.LabelControl()
        Me.cbxProperties = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow_properties_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_selected_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_property_tools = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_property_tools = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_property_tools = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_property_tools = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xtpDefault_tool_settings = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.gpDefault_tool_settings = New DevExpress.XtraEditors.GroupControl()
        Me.btnRemove_selected_default_tool_settings = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_selected_default_tool_settings = New DevExpress.XtraEditors.SimpleButton()
        Me.gcAvailable = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_default_tool_settings = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_default_tool_settings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSelected = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_default_tool_settings = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_default_tool_settings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnApply_all = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpTool_locked_property = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.gpcTool = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTool = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_locked_properties = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbLocked_properties_tool_id = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnDelete_locked_selected_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_locked_selected_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.gpcAvailable = New DevExpress.XtraEditors.GroupControl()
        Me.gcLocked_available_tool_property = New DevExpress.XtraGrid.GridControl()
        Me.gvLocked_available_tool_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gpcSelected = New DevExpress.XtraEditors.GroupControl()
        Me.gcLocked_selected_tool_property = New DevExpress.XtraGrid.GridControl()
        Me.gvLocked_selected_tool_property = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xtpLocked_property_tool_settings = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.gpcProperties = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblProperties2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbLocked_properties = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSearch_locked_tools = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete_locked_selected_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_locked_selected_tool = New DevExpress.XtraEditors.SimpleButton()
        Me.gpcAvailable2 = New DevExpress.XtraEditors.GroupControl()
        Me.gcLocked_available_property_tool = New DevExpress.XtraGrid.GridControl()
        Me.gvLocked_available_property_tool = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gpcSelected2 = New DevExpress.XtraEditors.GroupControl()
        Me.gcLocked_selected_property_tool = New DevExpress.XtraGrid.GridControl()
        Me.gvLocked_selected_property_tool = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_property_tools = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_property_group = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_query_and_checklist = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_default_setting_tool = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_locked_available_and_selected_tools = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_locked_available_and_selected_properties = New System.ComponentModel.BackgroundWorker()
        Me.tblpTool_property.SuspendLayout()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_property.SuspendLayout()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cbeProperty_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeTool_property_tool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_properties.SuspendLayout()
        CType(Me.gcAvailable_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_properties.SuspendLayout()
        CType(Me.gcSelected_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpMain.SuspendLayout()
        CType(Me.gpTool_setting_property_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpTool_setting_property_grid.SuspendLayout()
        CType(Me.gcTool_setting_tool_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTool_setting_tool_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpMachine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpMachine_setting_tool_type_property.SuspendLayout()
        CType(Me.cbeTool_setting_tool_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teTool_setting_tool_nos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeTool_setting_tool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpTool_property.SuspendLayout()
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty_grid.SuspendLayout()
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpProperty.SuspendLayout()
        Me.tblpAdmin.SuspendLayout()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeData_source.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeQuery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeChecklist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpProperty.SuspendLayout()
        Me.tblpProperty.SuspendLayout()
        CType(Me.xtp_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtp_main.SuspendLayout()
        Me.xtpProperty_tool_settings.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.gcProperty_tool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProperty_tool.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cbxProperties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.gcAvailable_property_tools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_property_tools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcSelected_property_tools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_property_tools, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpDefault_tool_settings.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.gpDefault_tool_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcAvailable.SuspendLayout()
        CType(Me.gcAvailable_default_tool_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_default_tool_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelected.SuspendLayout()
        CType(Me.gcSelected_default_tool_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_default_tool_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpTool_locked_property.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.gpcTool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcTool.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.cmbLocked_properties_tool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcAvailable.SuspendLayout()
        CType(Me.gcLocked_available_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLocked_available_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcSelected.SuspendLayout()
        CType(Me.gcLocked_selected_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLocked_selected_tool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpLocked_property_tool_settings.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.gpcProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcProperties.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.cmbLocked_properties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcAvailable2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcAvailable2.SuspendLayout()
        CType(Me.gcLocked_available_property_tool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLocked_available_property_tool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcSelected2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcSelected2.SuspendLayout()
        CType(Me.gcLocked_selected_property_tool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLocked_selected_property_tool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpTool_property
        '
        Me.tblpTool_property.ColumnCount = 3
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.Controls.Add(Me.gcpTool_property, 0, 0)
        Me.tblpTool_property.Controls.Add(Me.btnRemove_selected_tool_property, 1, 4)
        Me.tblpTool_property.Controls.Add(Me.btnAdd_selected_tool_property, 1, 3)
        Me.tblpTool_property.Controls.Add(Me.gcpAvailable_machine_properties, 0, 1)
        Me.tblpTool_property.Controls.Add(Me.gcpSelected_machine_properties, 2, 1)
        Me.tblpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTool_property.Location = New System.Drawing.Point(0, 0)
        Me.tblpTool_property.Name = "tblpTool_property"
        Me.tblpTool_property.RowCount = 6
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.Size = New System.Drawing.Size(1006, 636)
        Me.tblpTool_property.TabIndex = 1
        '
        'gcpTool_property
        '
        Me.tblpTool_property.SetColumnSpan(Me.gcpTool_property, 3)
        Me.gcpTool_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTool_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_property.Name = "gcpTool_property"
        Me.gcpTool_property.Size = New System.Drawing.Size(1000, 124)
        Me.gcpTool_property.TabIndex = 4
        Me.gcpTool_property.Text = "Verktyg"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblTool_property_machine, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblProperty_group, 0, 1)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeProperty_group, 1, 1)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cbeTool_property_tool, 1, 0)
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
        'lblTool_property_machine
        '
        Me.lblTool_property_machine.Appearance.Options.UseTextOptions = True
        Me.lblTool_property_machine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_property_machine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool_property_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_property_machine.Location = New System.Drawing.Point(3, 3)
        Me.lblTool_property_machine.Name = "lblTool_property_machine"
        Me.lblTool_property_machine.Size = New System.Drawing.Size(144, 24)
        Me.lblTool_property_machine.TabIndex = 1
        Me.lblTool_property_machine.Text = "Verktyg:"
        '
        'lblProperty_group
        '
        Me.lblProperty_group.Appearance.Options.UseTextOptions = True
        Me.lblProperty_group.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperty_group.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperty_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperty_group.Location = New System.Drawing.Point(3, 33)
        Me.lblProperty_group.Name = "lblProperty_group"
        Me.lblProperty_group.Size = New System.Drawing.Size(144, 24)
        Me.lblProperty_group.TabIndex = 2
        Me.lblProperty_group.Text = "Grupp:"
        '
        'cbeProperty_group
        '
        Me.cbeProperty_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeProperty_group.Location = New System.Drawing.Point(153, 33)
        Me.cbeProperty_group.Name = "cbeProperty_group"
        Me.cbeProperty_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeProperty_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeProperty_group.Size = New System.Drawing.Size(364, 20)
        Me.cbeProperty_group.TabIndex = 2
        '
        'btnSearch_tool_property
        '
        Me.btnSearch_tool_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_tool_property.Location = New System.Drawing.Point(918, 73)
        Me.btnSearch_tool_property.Name = "btnSearch_tool_property"
        Me.btnSearch_tool_property.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_tool_property.TabIndex = 3
        Me.btnSearch_tool_property.Text = "Sök"
        '
        'cbeTool_property_tool
        '
        Me.cbeTool_property_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeTool_property_tool.Location = New System.Drawing.Point(153, 3)
        Me.cbeTool_property_tool.Name = "cbeTool_property_tool"
        Me.cbeTool_property_tool.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_property_tool.Properties.NullText = ""
        Me.cbeTool_property_tool.Properties.PopupSizeable = False
        Me.cbeTool_property_tool.Properties.PopupView = Me.GridView1
        Me.cbeTool_property_tool.Size = New System.Drawing.Size(364, 20)
        Me.cbeTool_property_tool.TabIndex = 1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'btnRemove_selected_tool_property
        '
        Me.btnRemove_selected_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_tool_property.Location = New System.Drawing.Point(481, 398)
        Me.btnRemove_selected_tool_property.Name = "btnRemove_selected_tool_property"
        Me.btnRemove_selected_tool_property.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_tool_property.TabIndex = 6
        Me.btnRemove_selected_tool_property.Text = "<"
        '
        'btnAdd_selected_tool_property
        '
        Me.btnAdd_selected_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_tool_property.Location = New System.Drawing.Point(481, 373)
        Me.btnAdd_selected_tool_property.Name = "btnAdd_selected_tool_property"
        Me.btnAdd_selected_tool_property.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_tool_property.TabIndex = 5
        Me.btnAdd_selected_tool_property.Text = ">"
        '
        'gcpAvailable_machine_properties
        '
        Me.gcpAvailable_machine_properties.Controls.Add(Me.gcAvailable_tool_property)
        Me.gcpAvailable_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_properties.Location = New System.Drawing.Point(3, 133)
        Me.gcpAvailable_machine_properties.Name = "gcpAvailable_machine_properties"
        Me.tblpTool_property.SetRowSpan(Me.gcpAvailable_machine_properties, 5)
        Me.gcpAvailable_machine_properties.Size = New System.Drawing.Size(472, 500)
        Me.gcpAvailable_machine_properties.TabIndex = 6
        Me.gcpAvailable_machine_properties.Text = "Tillgängliga"
        '
        'gcAvailable_tool_property
        '
        Me.gcAvailable_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_tool_property.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_tool_property.MainView = Me.gvAvailable_tool_property
        Me.gcAvailable_tool_property.Name = "gcAvailable_tool_property"
        Me.gcAvailable_tool_property.Size = New System.Drawing.Size(468, 475)
        Me.gcAvailable_tool_property.TabIndex = 0
        Me.gcAvailable_tool_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_tool_property})
        '
        'gvAvailable_tool_property
        '
        Me.gvAvailable_tool_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_tool_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_tool_property.GridControl = Me.gcAvailable_tool_property
        Me.gvAvailable_tool_property.Name = "gvAvailable_tool_property"
        Me.gvAvailable_tool_property.OptionsBehavior.Editable = False
        Me.gvAvailable_tool_property.OptionsSelection.MultiSelect = True
        Me.gvAvailable_tool_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_tool_property.OptionsView.ShowGroupPanel = False
        '
        'gcpSelected_machine_properties
        '
        Me.gcpSelected_machine_properties.Controls.Add(Me.gcSelected_tool_property)
        Me.gcpSelected_machine_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_properties.Location = New System.Drawing.Point(531, 133)
        Me.gcpSelected_machine_properties.Name = "gcpSelected_machine_properties"
        Me.tblpTool_property.SetRowSpan(Me.gcpSelected_machine_properties, 5)
        Me.gcpSelected_machine_properties.Size = New System.Drawing.Size(472, 500)
        Me.gcpSelected_machine_properties.TabIndex = 7
        Me.gcpSelected_machine_properties.Text = "Valda"
        '
        'gcSelected_tool_property
        '
        Me.gcSelected_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_tool_property.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_tool_property.MainView = Me.gvSelected_tool_property
        Me.gcSelected_tool_property.Name = "gcSelected_tool_property"
        Me.gcSelected_tool_property.Size = New System.Drawing.Size(468, 475)
        Me.gcSelected_tool_property.TabIndex = 1
        Me.gcSelected_tool_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_tool_property})
        '
        'gvSelected_tool_property
        '
        Me.gvSelected_tool_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_tool_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_tool_property.GridControl = Me.gcSelected_tool_property
        Me.gvSelected_tool_property.Name = "gvSelected_tool_property"
        Me.gvSelected_tool_property.OptionsBehavior.Editable = False
        Me.gvSelected_tool_property.OptionsSelection.MultiSelect = True
        Me.gvSelected_tool_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_tool_property.OptionsView.ShowGroupPanel = False
        '
        'xtpMain
        '
        Me.xtpMain.Controls.Add(Me.gpTool_setting_property_grid)
        Me.xtpMain.Controls.Add(Me.gcpMachine_setting_tool_type_property)
        Me.xtpMain.Name = "xtpMain"
        Me.xtpMain.Size = New System.Drawing.Size(1006, 636)
        Me.xtpMain.Text = "Produktionsinställningar"
        '
        'gpTool_setting_property_grid
        '
        Me.gpTool_setting_property_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpTool_setting_property_grid.Controls.Add(Me.gcTool_setting_tool_type_property)
        Me.gpTool_setting_property_grid.Controls.Add(Me.btnUpdate_tool_setting_tool_type_property)
        Me.gpTool_setting_property_grid.Location = New System.Drawing.Point(3, 97)
        Me.gpTool_setting_property_grid.Name = "gpTool_setting_property_grid"
        Me.gpTool_setting_property_grid.Size = New System.Drawing.Size(996, 529)
        Me.gpTool_setting_property_grid.TabIndex = 3
        Me.gpTool_setting_property_grid.Text = "Produktionsinställningar"
        '
        'gcTool_setting_tool_type_property
        '
        Me.gcTool_setting_tool_type_property.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTool_setting_tool_type_property.Location = New System.Drawing.Point(5, 23)
        Me.gcTool_setting_tool_type_property.MainView = Me.gvTool_setting_tool_type_property
        Me.gcTool_setting_tool_type_property.Name = "gcTool_setting_tool_type_property"
        Me.gcTool_setting_tool_type_property.Size = New System.Drawing.Size(986, 472)
        Me.gcTool_setting_tool_type_property.TabIndex = 1
        Me.gcTool_setting_tool_type_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTool_setting_tool_type_property})
        '
        'gvTool_setting_tool_type_property
        '
        Me.gvTool_setting_tool_type_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvTool_setting_tool_type_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvTool_setting_tool_type_property.GridControl = Me.gcTool_setting_tool_type_property
        Me.gvTool_setting_tool_type_property.Name = "gvTool_setting_tool_type_property"
        Me.gvTool_setting_tool_type_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvTool_setting_tool_type_property.OptionsView.ShowGroupPanel = False
        '
        'btnUpdate_tool_setting_tool_type_property
        '
        Me.btnUpdate_tool_setting_tool_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_tool_setting_tool_type_property.Enabled = False
        Me.btnUpdate_tool_setting_tool_type_property.Location = New System.Drawing.Point(916, 501)
        Me.btnUpdate_tool_setting_tool_type_property.Name = "btnUpdate_tool_setting_tool_type_property"
        Me.btnUpdate_tool_setting_tool_type_property.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate_tool_setting_tool_type_property.TabIndex = 2
        Me.btnUpdate_tool_setting_tool_type_property.Text = "Uppdatera"
        '
        'gcpMachine_setting_tool_type_property
        '
        Me.gcpMachine_setting_tool_type_property.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.btnAdd_tool_id_tool_setting)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.btnShow_tool_setting_tool_type_property)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.cbeTool_setting_tool_type)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.teTool_setting_tool_nos)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.lblMachine_setting_tool_type)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.lblMachine_setting_tool_id)
        Me.gcpMachine_setting_tool_type_property.Controls.Add(Me.cbeTool_setting_tool_id)
        Me.gcpMachine_setting_tool_type_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpMachine_setting_tool_type_property.Name = "gcpMachine_setting_tool_type_property"
        Me.gcpMachine_setting_tool_type_property.Size = New System.Drawing.Size(996, 88)
        Me.gcpMachine_setting_tool_type_property.TabIndex = 0
        Me.gcpMachine_setting_tool_type_property.Text = "Egenskaper"
        '
        'btnAdd_tool_id_tool_setting
        '
        Me.btnAdd_tool_id_tool_setting.Location = New System.Drawing.Point(685, 47)
        Me.btnAdd_tool_id_tool_setting.Name = "btnAdd_tool_id_tool_setting"
        Me.btnAdd_tool_id_tool_setting.Size = New System.Drawing.Size(32, 23)
        Me.btnAdd_tool_id_tool_setting.TabIndex = 5
        Me.btnAdd_tool_id_tool_setting.Text = "+"
        '
        'btnShow_tool_setting_tool_type_property
        '
        Me.btnShow_tool_setting_tool_type_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_tool_setting_tool_type_property.Location = New System.Drawing.Point(891, 60)
        Me.btnShow_tool_setting_tool_type_property.Name = "btnShow_tool_setting_tool_type_property"
        Me.btnShow_tool_setting_tool_type_property.Size = New System.Drawing.Size(100, 23)
        Me.btnShow_tool_setting_tool_type_property.TabIndex = 6
        Me.btnShow_tool_setting_tool_type_property.Text = "Visa"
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
        'teTool_setting_tool_nos
        '
        Me.teTool_setting_tool_nos.Location = New System.Drawing.Point(221, 49)
        Me.teTool_setting_tool_nos.Name = "teTool_setting_tool_nos"
        Me.teTool_setting_tool_nos.Size = New System.Drawing.Size(248, 20)
        Me.teTool_setting_tool_nos.TabIndex = 3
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
        'lblMachine_setting_tool_id
        '
        Me.lblMachine_setting_tool_id.Appearance.Options.UseTextOptions = True
        Me.lblMachine_setting_tool_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_setting_tool_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_setting_tool_id.Location = New System.Drawing.Point(80, 52)
        Me.lblMachine_setting_tool_id.Name = "lblMachine_setting_tool_id"
        Me.lblMachine_setting_tool_id.Size = New System.Drawing.Size(135, 13)
        Me.lblMachine_setting_tool_id.TabIndex = 0
        Me.lblMachine_setting_tool_id.Text = "Verktygs ID:"
        '
        'cbeTool_setting_tool_id
        '
        Me.cbeTool_setting_tool_id.Location = New System.Drawing.Point(475, 49)
        Me.cbeTool_setting_tool_id.Name = "cbeTool_setting_tool_id"
        Me.cbeTool_setting_tool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_setting_tool_id.Properties.NullText = ""
        Me.cbeTool_setting_tool_id.Properties.PopupSizeable = False
        Me.cbeTool_setting_tool_id.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.cbeTool_setting_tool_id.Size = New System.Drawing.Size(204, 20)
        Me.cbeTool_setting_tool_id.TabIndex = 4
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'xtpTool_property
        '
        Me.xtpTool_property.Controls.Add(Me.tblpTool_property)
        Me.xtpTool_property.Name = "xtpTool_property"
        Me.xtpTool_property.Size = New System.Drawing.Size(1006, 636)
        Me.xtpTool_property.Text = "Verktyg - Egenskaper"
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
        Me.tblpAdmin.SetColumnSpan(Me.cbeUnit, 2)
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
        Me.gpProperty.Controls.Add(Me.tblpAdmin)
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
        'tblpAdmin
        '
        Me.tblpAdmin.ColumnCount = 6
        Me.tblpAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tblpAdmin.Controls.Add(Me.teProperty_description, 1, 0)
        Me.tblpAdmin.Controls.Add(Me.cbeData_source, 1, 3)
        Me.tblpAdmin.Controls.Add(Me.lblProperty_group_link, 0, 1)
        Me.tblpAdmin.Controls.Add(Me.lblData_source, 0, 3)
        Me.tblpAdmin.Controls.Add(Me.cbeProperty_group_link, 1, 1)
        Me.tblpAdmin.Controls.Add(Me.lblProperty_description, 0, 0)
        Me.tblpAdmin.Controls.Add(Me.cbeUnit, 1, 2)
        Me.tblpAdmin.Controls.Add(Me.lblUnit, 0, 2)
        Me.tblpAdmin.Controls.Add(Me.lblProperty_order, 3, 2)
        Me.tblpAdmin.Controls.Add(Me.seProperty_order, 4, 2)
        Me.tblpAdmin.Controls.Add(Me.lblSql_query, 2, 3)
        Me.tblpAdmin.Controls.Add(Me.lblChecklist, 4, 3)
        Me.tblpAdmin.Controls.Add(Me.cbeQuery, 3, 3)
        Me.tblpAdmin.Controls.Add(Me.cbeChecklist, 5, 3)
        Me.tblpAdmin.Location = New System.Drawing.Point(5, 23)
        Me.tblpAdmin.Name = "tblpAdmin"
        Me.tblpAdmin.RowCount = 4
        Me.tblpAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpAdmin.Size = New System.Drawing.Size(986, 107)
        Me.tblpAdmin.TabIndex = 17
        '
        'teProperty_description
        '
        Me.tblpAdmin.SetColumnSpan(Me.teProperty_description, 5)
        Me.teProperty_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProperty_description.Location = New System.Drawing.Point(167, 3)
        Me.teProperty_description.Name = "teProperty_description"
        Me.teProperty_description.Properties.MaxLength = 100
        Me.teProperty_description.Size = New System.Drawing.Size(816, 20)
        Me.teProperty_description.TabIndex = 6
        '
        'cbeData_source
        '
        Me.cbeData_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeData_source.Location = New System.Drawing.Point(167, 81)
        Me.cbeData_source.Name = "cbeData_source"
        Me.cbeData_source.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeData_source.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeData_source.Size = New System.Drawing.Size(158, 20)
        Me.cbeData_source.TabIndex = 16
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
        'lblData_source
        '
        Me.lblData_source.Appearance.Options.UseTextOptions = True
        Me.lblData_source.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblData_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_source.Location = New System.Drawing.Point(3, 81)
        Me.lblData_source.Name = "lblData_source"
        Me.lblData_source.Size = New System.Drawing.Size(158, 23)
        Me.lblData_source.TabIndex = 15
        Me.lblData_source.Text = "Data source:"
        '
        'cbeProperty_group_link
        '
        Me.tblpAdmin.SetColumnSpan(Me.cbeProperty_group_link, 5)
        Me.cbeProperty_group_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeProperty_group_link.Location = New System.Drawing.Point(167, 29)
        Me.cbeProperty_group_link.Name = "cbeProperty_group_link"
        Me.cbeProperty_group_link.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeProperty_group_link.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeProperty_group_link.Size = New System.Drawing.Size(816, 20)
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
        Me.tblpAdmin.SetColumnSpan(Me.seProperty_order, 2)
        Me.seProperty_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seProperty_order.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seProperty_order.Location = New System.Drawing.Point(659, 55)
        Me.seProperty_order.Name = "seProperty_order"
        Me.seProperty_order.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seProperty_order.Properties.Mask.EditMask = "N00"
        Me.seProperty_order.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seProperty_order.Size = New System.Drawing.Size(324, 20)
        Me.seProperty_order.TabIndex = 8
        '
        'lblSql_query
        '
        Me.lblSql_query.Appearance.Options.UseTextOptions = True
        Me.lblSql_query.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSql_query.Location = New System.Drawing.Point(331, 81)
        Me.lblSql_query.Name = "lblSql_query"
        Me.lblSql_query.Size = New System.Drawing.Size(158, 23)
        Me.lblSql_query.TabIndex = 17
        Me.lblSql_query.Text = "Query:"
        '
        'lblChecklist
        '
        Me.lblChecklist.Appearance.Options.UseTextOptions = True
        Me.lblChecklist.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChecklist.Location = New System.Drawing.Point(659, 81)
        Me.lblChecklist.Name = "lblChecklist"
        Me.lblChecklist.Size = New System.Drawing.Size(158, 23)
        Me.lblChecklist.TabIndex = 18
        Me.lblChecklist.Text = "Checklist"
        '
        'cbeQuery
        '
        Me.cbeQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeQuery.Location = New System.Drawing.Point(495, 81)
        Me.cbeQuery.Name = "cbeQuery"
        Me.cbeQuery.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeQuery.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeQuery.Size = New System.Drawing.Size(158, 20)
        Me.cbeQuery.TabIndex = 19
        '
        'cbeChecklist
        '
        Me.cbeChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeChecklist.Location = New System.Drawing.Point(823, 81)
        Me.cbeChecklist.Name = "cbeChecklist"
        Me.cbeChecklist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeChecklist.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeChecklist.Size = New System.Drawing.Size(160, 20)
        Me.cbeChecklist.TabIndex = 20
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
        'xtpProperty
        '
        Me.xtpProperty.Controls.Add(Me.tblpProperty)
        Me.xtpProperty.Name = "xtpProperty"
        Me.xtpProperty.Size = New System.Drawing.Size(1006, 636)
        Me.xtpProperty.Text = "Egenskaper"
        '
        'tblpProperty
        '
        Me.tblpProperty.ColumnCount = 1
        Me.tblpProperty.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpProperty.Controls.Add(Me.gpProperty, 0, 0)
        Me.tblpProperty.Controls.Add(Me.gpProperty_grid, 0, 1)
        Me.tblpProperty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProperty.Location = New System.Drawing.Point(0, 0)
        Me.tblpProperty.Name = "tblpProperty"
        Me.tblpProperty.RowCount = 2
        Me.tblpProperty.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.tblpProperty.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProperty.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpProperty.Size = New System.Drawing.Size(1006, 636)
        Me.tblpProperty.TabIndex = 2
        '
        'xtp_main
        '
        Me.xtp_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtp_main.Location = New System.Drawing.Point(0, 0)
        Me.xtp_main.Name = "xtp_main"
        Me.xtp_main.SelectedTabPage = Me.xtpMain
        Me.xtp_main.Size = New System.Drawing.Size(1008, 661)
        Me.xtp_main.TabIndex = 1
        Me.xtp_main.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMain, Me.xtpProperty, Me.xtpTool_property, Me.xtpProperty_tool_settings, Me.xtpDefault_tool_settings, Me.xtpTool_locked_property, Me.xtpLocked_property_tool_settings})
        '
        'xtpProperty_tool_settings
        '
        Me.xtpProperty_tool_settings.Controls.Add(Me.TableLayoutPanel1)
        Me.xtpProperty_tool_settings.Name = "xtpProperty_tool_settings"
        Me.xtpProperty_tool_settings.Size = New System.Drawing.Size(1006, 636)
        Me.xtpProperty_tool_settings.Text = "Egenskaper - Verktyg"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcProperty_tool, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRemove_selected_tool, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAdd_selected_tool, 1, 3)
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
        'gcProperty_tool
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gcProperty_tool, 3)
        Me.gcProperty_tool.Controls.Add(Me.TableLayoutPanel2)
        Me.gcProperty_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProperty_tool.Location = New System.Drawing.Point(3, 3)
        Me.gcProperty_tool.Name = "gcProperty_tool"
        Me.gcProperty_tool.Size = New System.Drawing.Size(1000, 94)
        Me.gcProperty_tool.TabIndex = 4
        Me.gcProperty_tool.Text = "Egenskaper"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblProperties, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxProperties, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow_properties_tool, 2, 1)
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
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.gcAvailable_property_tools)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(3, 103)
        Me.GroupControl2.Name = "GroupControl2"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupControl2, 5)
        Me.GroupControl2.Size = New System.Drawing.Size(472, 530)
        Me.GroupControl2.TabIndex = 6
        Me.GroupControl2.Text = "Tillgängliga"
        '
        'gcAvailable_property_tools
        '
        Me.gcAvailable_property_tools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_property_tools.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_property_tools.MainView = Me.gvAvailable_property_tools
        Me.gcAvailable_property_tools.Name = "gcAvailable_property_tools"
        Me.gcAvailable_property_tools.Size = New System.Drawing.Size(468, 505)
        Me.gcAvailable_property_tools.TabIndex = 0
        Me.gcAvailable_property_tools.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_property_tools})
        '
        'gvAvailable_property_tools
        '
        Me.gvAvailable_property_tools.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_property_tools.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_property_tools.GridControl = Me.gcAvailable_property_tools
        Me.gvAvailable_property_tools.Name = "gvAvailable_property_tools"
        Me.gvAvailable_property_tools.OptionsBehavior.Editable = False
        Me.gvAvailable_property_tools.OptionsSelection.MultiSelect = True
        Me.gvAvailable_property_tools.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_property_tools.OptionsView.ShowGroupPanel = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.gcSelected_property_tools)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(531, 103)
        Me.GroupControl3.Name = "GroupControl3"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupControl3, 5)
        Me.GroupControl3.Size = New System.Drawing.Size(472, 530)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Valda"
        '
        'gcSelected_property_tools
        '
        Me.gcSelected_property_tools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_property_tools.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_property_tools.MainView = Me.gvSelected_property_tools
        Me.gcSelected_property_tools.Name = "gcSelected_property_tools"
        Me.gcSelected_property_tools.Size = New System.Drawing.Size(468, 505)
        Me.gcSelected_property_tools.TabIndex = 1
        Me.gcSelected_property_tools.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_property_tools})
        '
        'gvSelected_property_tools
        '
        Me.gvSelected_property_tools.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_property_tools.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_property_tools.GridControl = Me.gcSelected_property_tools
        Me.gvSelected_property_tools.Name = "gvSelected_property_tools"
        Me.gvSelected_property_tools.OptionsBehavior.Editable = False
        Me.gvSelected_property_tools.OptionsSelection.MultiSelect = True
        Me.gvSelected_property_tools.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_property_tools.OptionsView.ShowGroupPanel = False
        '
        'xtpDefault_tool_settings
        '
        Me.xtpDefault_tool_settings.Controls.Add(Me.TableLayoutPanel3)
        Me.xtpDefault_tool_settings.Name = "xtpDefault_tool_settings"
        Me.xtpDefault_tool_settings.Size = New System.Drawing.Size(1006, 636)
        Me.xtpDefault_tool_settings.Text = "Standardegenskaper på verktyg"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.gpDefault_tool_settings, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnRemove_selected_default_tool_settings, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.btnAdd_selected_default_tool_settings, 1, 3)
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
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'gpDefault_tool_settings
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.gpDefault_tool_settings, 3)
        Me.gpDefault_tool_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpDefault_tool_settings.Location = New System.Drawing.Point(3, 3)
        Me.gpDefault_tool_settings.Name = "gpDefault_tool_settings"
        Me.gpDefault_tool_settings.Size = New System.Drawing.Size(1000, 22)
        Me.gpDefault_tool_settings.TabIndex = 4
        Me.gpDefault_tool_settings.Text = "Standardegenskaper på verktyg"
        '
        'btnRemove_selected_default_tool_settings
        '
        Me.btnRemove_selected_default_tool_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_selected_default_tool_settings.Location = New System.Drawing.Point(481, 332)
        Me.btnRemove_selected_default_tool_settings.Name = "btnRemove_selected_default_tool_settings"
        Me.btnRemove_selected_default_tool_settings.Size = New System.Drawing.Size(44, 19)
        Me.btnRemove_selected_default_tool_settings.TabIndex = 6
        Me.btnRemove_selected_default_tool_settings.Text = "<"
        '
        'btnAdd_selected_default_tool_settings
        '
        Me.btnAdd_selected_default_tool_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_selected_default_tool_settings.Location = New System.Drawing.Point(481, 307)
        Me.btnAdd_selected_default_tool_settings.Name = "btnAdd_selected_default_tool_settings"
        Me.btnAdd_selected_default_tool_settings.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_selected_default_tool_settings.TabIndex = 5
        Me.btnAdd_selected_default_tool_settings.Text = ">"
        '
        'gcAvailable
        '
        Me.gcAvailable.Controls.Add(Me.gcAvailable_default_tool_settings)
        Me.gcAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable.Location = New System.Drawing.Point(3, 31)
        Me.gcAvailable.Name = "gcAvailable"
        Me.TableLayoutPanel3.SetRowSpan(Me.gcAvailable, 5)
        Me.gcAvailable.Size = New System.Drawing.Size(472, 571)
        Me.gcAvailable.TabIndex = 6
        Me.gcAvailable.Text = "Tillgängliga"
        '
        'gcAvailable_default_tool_settings
        '
        Me.gcAvailable_default_tool_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_default_tool_settings.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_default_tool_settings.MainView = Me.gvAvailable_default_tool_settings
        Me.gcAvailable_default_tool_settings.Name = "gcAvailable_default_tool_settings"
        Me.gcAvailable_default_tool_settings.Size = New System.Drawing.Size(468, 546)
        Me.gcAvailable_default_tool_settings.TabIndex = 0
        Me.gcAvailable_default_tool_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_default_tool_settings, Me.GridView2})
        '
        'gvAvailable_default_tool_settings
        '
        Me.gvAvailable_default_tool_settings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_default_tool_settings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_default_tool_settings.GridControl = Me.gcAvailable_default_tool_settings
        Me.gvAvailable_default_tool_settings.Name = "gvAvailable_default_tool_settings"
        Me.gvAvailable_default_tool_settings.OptionsBehavior.Editable = False
        Me.gvAvailable_default_tool_settings.OptionsSelection.MultiSelect = True
        Me.gvAvailable_default_tool_settings.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_default_tool_settings.OptionsView.ShowGroupPanel = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcAvailable_default_tool_settings
        Me.GridView2.Name = "GridView2"
        '
        'gcSelected
        '
        Me.gcSelected.Controls.Add(Me.gcSelected_default_tool_settings)
        Me.gcSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected.Location = New System.Drawing.Point(531, 31)
        Me.gcSelected.Name = "gcSelected"
        Me.TableLayoutPanel3.SetRowSpan(Me.gcSelected, 5)
        Me.gcSelected.Size = New System.Drawing.Size(472, 571)
        Me.gcSelected.TabIndex = 7
        Me.gcSelected.Text = "Valda"
        '
        'gcSelected_default_tool_settings
        '
        Me.gcSelected_default_tool_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_default_tool_settings.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_default_tool_settings.MainView = Me.gvSelected_default_tool_settings
        Me.gcSelected_default_tool_settings.Name = "gcSelected_default_tool_settings"
        Me.gcSelected_default_tool_settings.Size = New System.Drawing.Size(468, 546)
        Me.gcSelected_default_tool_settings.TabIndex = 1
        Me.gcSelected_default_tool_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_default_tool_settings})
        '
        'gvSelected_default_tool_settings
        '
        Me.gvSelected_default_tool_settings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_default_tool_settings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_default_tool_settings.GridControl = Me.gcSelected_default_tool_settings
        Me.gvSelected_default_tool_settings.Name = "gvSelected_default_tool_settings"
        Me.gvSelected_default_tool_settings.OptionsBehavior.Editable = False
        Me.gvSelected_default_tool_settings.OptionsSelection.MultiSelect = True
        Me.gvSelected_default_tool_settings.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_default_tool_settings.OptionsView.ShowGroupPanel = False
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
        'xtpTool_locked_property
        '
        Me.xtpTool_locked_property.Controls.Add(Me.TableLayoutPanel4)
        Me.xtpTool_locked_property.Name = "xtpTool_locked_property"
        Me.xtpTool_locked_property.Size = New System.Drawing.Size(1006, 636)
        Me.xtpTool_locked_property.Text = "Verktyg - Låsta egenskaper"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.gpcTool, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnDelete_locked_selected_tool_property, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdd_locked_selected_tool_property, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.gpcAvailable, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.gpcSelected, 2, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1006, 636)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'gpcTool
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.gpcTool, 3)
        Me.gpcTool.Controls.Add(Me.TableLayoutPanel6)
        Me.gpcTool.Location = New System.Drawing.Point(3, 3)
        Me.gpcTool.Name = "gpcTool"
        Me.gpcTool.Size = New System.Drawing.Size(1000, 94)
        Me.gpcTool.TabIndex = 4
        Me.gpcTool.Text = "Verktyg"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.lblTool, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.btnSearch_locked_properties, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.cmbLocked_properties_tool_id, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(996, 69)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'lblTool
        '
        Me.lblTool.Appearance.Options.UseTextOptions = True
        Me.lblTool.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool.Location = New System.Drawing.Point(3, 3)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Size = New System.Drawing.Size(144, 24)
        Me.lblTool.TabIndex = 1
        Me.lblTool.Text = "Verktyg:"
        '
        'btnSearch_locked_properties
        '
        Me.btnSearch_locked_properties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_locked_properties.Location = New System.Drawing.Point(918, 43)
        Me.btnSearch_locked_properties.Name = "btnSearch_locked_properties"
        Me.btnSearch_locked_properties.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_locked_properties.TabIndex = 3
        Me.btnSearch_locked_properties.Text = "Sök"
        '
        'cmbLocked_properties_tool_id
        '
        Me.cmbLocked_properties_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbLocked_properties_tool_id.Location = New System.Drawing.Point(153, 3)
        Me.cmbLocked_properties_tool_id.Name = "cmbLocked_properties_tool_id"
        Me.cmbLocked_properties_tool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLocked_properties_tool_id.Properties.NullText = ""
        Me.cmbLocked_properties_tool_id.Properties.PopupSizeable = False
        Me.cmbLocked_properties_tool_id.Properties.PopupView = Me.GridView3
        Me.cmbLocked_properties_tool_id.Size = New System.Drawing.Size(364, 20)
        Me.cmbLocked_properties_tool_id.TabIndex = 1
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'btnDelete_locked_selected_tool_property
        '
        Me.btnDelete_locked_selected_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete_locked_selected_tool_property.Location = New System.Drawing.Point(481, 383)
        Me.btnDelete_locked_selected_tool_property.Name = "btnDelete_locked_selected_tool_property"
        Me.btnDelete_locked_selected_tool_property.Size = New System.Drawing.Size(44, 19)
        Me.btnDelete_locked_selected_tool_property.TabIndex = 6
        Me.btnDelete_locked_selected_tool_property.Text = "<"
        '
        'btnAdd_locked_selected_tool_property
        '
        Me.btnAdd_locked_selected_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_locked_selected_tool_property.Location = New System.Drawing.Point(481, 358)
        Me.btnAdd_locked_selected_tool_property.Name = "btnAdd_locked_selected_tool_property"
        Me.btnAdd_locked_selected_tool_property.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_locked_selected_tool_property.TabIndex = 5
        Me.btnAdd_locked_selected_tool_property.Text = ">"
        '
        'gpcAvailable
        '
        Me.gpcAvailable.Controls.Add(Me.gcLocked_available_tool_property)
        Me.gpcAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcAvailable.Location = New System.Drawing.Point(3, 103)
        Me.gpcAvailable.Name = "gpcAvailable"
        Me.TableLayoutPanel4.SetRowSpan(Me.gpcAvailable, 5)
        Me.gpcAvailable.Size = New System.Drawing.Size(472, 530)
        Me.gpcAvailable.TabIndex = 6
        Me.gpcAvailable.Text = "Tillgängliga"
        '
        'gcLocked_available_tool_property
        '
        Me.gcLocked_available_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLocked_available_tool_property.Location = New System.Drawing.Point(2, 23)
        Me.gcLocked_available_tool_property.MainView = Me.gvLocked_available_tool_property
        Me.gcLocked_available_tool_property.Name = "gcLocked_available_tool_property"
        Me.gcLocked_available_tool_property.Size = New System.Drawing.Size(468, 505)
        Me.gcLocked_available_tool_property.TabIndex = 0
        Me.gcLocked_available_tool_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLocked_available_tool_property, Me.GridView5})
        '
        'gvLocked_available_tool_property
        '
        Me.gvLocked_available_tool_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvLocked_available_tool_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLocked_available_tool_property.GridControl = Me.gcLocked_available_tool_property
        Me.gvLocked_available_tool_property.Name = "gvLocked_available_tool_property"
        Me.gvLocked_available_tool_property.OptionsBehavior.Editable = False
        Me.gvLocked_available_tool_property.OptionsSelection.MultiSelect = True
        Me.gvLocked_available_tool_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvLocked_available_tool_property.OptionsView.ShowGroupPanel = False
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gcLocked_available_tool_property
        Me.GridView5.Name = "GridView5"
        '
        'gpcSelected
        '
        Me.gpcSelected.Controls.Add(Me.gcLocked_selected_tool_property)
        Me.gpcSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcSelected.Location = New System.Drawing.Point(531, 103)
        Me.gpcSelected.Name = "gpcSelected"
        Me.TableLayoutPanel4.SetRowSpan(Me.gpcSelected, 5)
        Me.gpcSelected.Size = New System.Drawing.Size(472, 530)
        Me.gpcSelected.TabIndex = 7
        Me.gpcSelected.Text = "Valda"
        '
        'gcLocked_selected_tool_property
        '
        Me.gcLocked_selected_tool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLocked_selected_tool_property.Location = New System.Drawing.Point(2, 23)
        Me.gcLocked_selected_tool_property.MainView = Me.gvLocked_selected_tool_property
        Me.gcLocked_selected_tool_property.Name = "gcLocked_selected_tool_property"
        Me.gcLocked_selected_tool_property.Size = New System.Drawing.Size(468, 505)
        Me.gcLocked_selected_tool_property.TabIndex = 1
        Me.gcLocked_selected_tool_property.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLocked_selected_tool_property, Me.GridView4})
        '
        'gvLocked_selected_tool_property
        '
        Me.gvLocked_selected_tool_property.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvLocked_selected_tool_property.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLocked_selected_tool_property.GridControl = Me.gcLocked_selected_tool_property
        Me.gvLocked_selected_tool_property.Name = "gvLocked_selected_tool_property"
        Me.gvLocked_selected_tool_property.OptionsBehavior.Editable = False
        Me.gvLocked_selected_tool_property.OptionsSelection.MultiSelect = True
        Me.gvLocked_selected_tool_property.OptionsView.EnableAppearanceOddRow = True
        Me.gvLocked_selected_tool_property.OptionsView.ShowGroupPanel = False
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gcLocked_selected_tool_property
        Me.GridView4.Name = "GridView4"
        '
        'xtpLocked_property_tool_settings
        '
        Me.xtpLocked_property_tool_settings.Controls.Add(Me.TableLayoutPanel5)
        Me.xtpLocked_property_tool_settings.Name = "xtpLocked_property_tool_settings"
        Me.xtpLocked_property_tool_settings.Size = New System.Drawing.Size(1006, 636)
        Me.xtpLocked_property_tool_settings.Text = "Låsta egenskaper - Verktyg"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.gpcProperties, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnDelete_locked_selected_tool, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.btnAdd_locked_selected_tool, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.gpcAvailable2, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.gpcSelected2, 2, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1006, 636)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'gpcProperties
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpcProperties, 3)
        Me.gpcProperties.Controls.Add(Me.TableLayoutPanel7)
        Me.gpcProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcProperties.Location = New System.Drawing.Point(3, 3)
        Me.gpcProperties.Name = "gpcProperties"
        Me.gpcProperties.Size = New System.Drawing.Size(1000, 94)
        Me.gpcProperties.TabIndex = 4
        Me.gpcProperties.Text = "Egenskaper"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 318.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.lblProperties2, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cmbLocked_properties, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnSearch_locked_tools, 2, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(996, 69)
        Me.TableLayoutPanel7.TabIndex = 3
        '
        'lblProperties2
        '
        Me.lblProperties2.Appearance.Options.UseTextOptions = True
        Me.lblProperties2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProperties2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProperties2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProperties2.Location = New System.Drawing.Point(3, 3)
        Me.lblProperties2.Name = "lblProperties2"
        Me.lblProperties2.Size = New System.Drawing.Size(144, 24)
        Me.lblProperties2.TabIndex = 1
        Me.lblProperties2.Text = "Egenskaper:"
        '
        'cmbLocked_properties
        '
        Me.cmbLocked_properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbLocked_properties.Location = New System.Drawing.Point(153, 3)
        Me.cmbLocked_properties.Name = "cmbLocked_properties"
        Me.cmbLocked_properties.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLocked_properties.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLocked_properties.Size = New System.Drawing.Size(312, 20)
        Me.cmbLocked_properties.TabIndex = 1
        '
        'btnSearch_locked_tools
        '
        Me.btnSearch_locked_tools.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_locked_tools.Location = New System.Drawing.Point(918, 43)
        Me.btnSearch_locked_tools.Name = "btnSearch_locked_tools"
        Me.btnSearch_locked_tools.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_locked_tools.TabIndex = 3
        Me.btnSearch_locked_tools.Text = "Sök"
        '
        'btnDelete_locked_selected_tool
        '
        Me.btnDelete_locked_selected_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete_locked_selected_tool.Location = New System.Drawing.Point(481, 383)
        Me.btnDelete_locked_selected_tool.Name = "btnDelete_locked_selected_tool"
        Me.btnDelete_locked_selected_tool.Size = New System.Drawing.Size(44, 19)
        Me.btnDelete_locked_selected_tool.TabIndex = 6
        Me.btnDelete_locked_selected_tool.Text = "<"
        '
        'btnAdd_locked_selected_tool
        '
        Me.btnAdd_locked_selected_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_locked_selected_tool.Location = New System.Drawing.Point(481, 358)
        Me.btnAdd_locked_selected_tool.Name = "btnAdd_locked_selected_tool"
        Me.btnAdd_locked_selected_tool.Size = New System.Drawing.Size(44, 19)
        Me.btnAdd_locked_selected_tool.TabIndex = 5
        Me.btnAdd_locked_selected_tool.Text = ">"
        '
        'gpcAvailable2
        '
        Me.gpcAvailable2.Controls.Add(Me.gcLocked_available_property_tool)
        Me.gpcAvailable2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcAvailable2.Location = New System.Drawing.Point(3, 103)
        Me.gpcAvailable2.Name = "gpcAvailable2"
        Me.TableLayoutPanel5.SetRowSpan(Me.gpcAvailable2, 5)
        Me.gpcAvailable2.Size = New System.Drawing.Size(472, 530)
        Me.gpcAvailable2.TabIndex = 6
        Me.gpcAvailable2.Text = "Tillgängliga"
        '
        'gcLocked_available_property_tool
        '
        Me.gcLocked_available_property_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLocked_available_property_tool.Location = New System.Drawing.Point(2, 23)
        Me.gcLocked_available_property_tool.MainView = Me.gvLocked_available_property_tool
        Me.gcLocked_available_property_tool.Name = "gcLocked_available_property_tool"
        Me.gcLocked_available_property_tool.Size = New System.Drawing.Size(468, 505)
        Me.gcLocked_available_property_tool.TabIndex = 0
        Me.gcLocked_available_property_tool.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLocked_available_property_tool})
        '
        'gvLocked_available_property_tool
        '
        Me.gvLocked_available_property_tool.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvLocked_available_property_tool.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLocked_available_property_tool.GridControl = Me.gcLocked_available_property_tool
        Me.gvLocked_available_property_tool.Name = "gvLocked_available_property_tool"
        Me.gvLocked_available_property_tool.OptionsBehavior.Editable = False
        Me.gvLocked_available_property_tool.OptionsSelection.MultiSelect = True
        Me.gvLocked_available_property_tool.OptionsView.EnableAppearanceOddRow = True
        Me.gvLocked_available_property_tool.OptionsView.ShowGroupPanel = False
        '
        'gpcSelected2
        '
        Me.gpcSelected2.Controls.Add(Me.gcLocked_selected_property_tool)
        Me.gpcSelected2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcSelected2.Location = New System.Drawing.Point(531, 103)
        Me.gpcSelected2.Name = "gpcSelected2"
        Me.TableLayoutPanel5.SetRowSpan(Me.gpcSelected2, 5)
        Me.gpcSelected2.Size = New System.Drawing.Size(472, 530)
        Me.gpcSelected2.TabIndex = 7
        Me.gpcSelected2.Text = "Valda"
        '
        'gcLocked_selected_property_tool
        '
        Me.gcLocked_selected_property_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLocked_selected_property_tool.Location = New System.Drawing.Point(2, 23)
        Me.gcLocked_selected_property_tool.MainView = Me.gvLocked_selected_property_tool
        Me.gcLocked_selected_property_tool.Name = "gcLocked_selected_property_tool"
        Me.gcLocked_selected_property_tool.Size = New System.Drawing.Size(468, 505)
        Me.gcLocked_selected_property_tool.TabIndex = 1
        Me.gcLocked_selected_property_tool.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLocked_selected_property_tool})
        '
        'gvLocked_selected_property_tool
        '
        Me.gvLocked_selected_property_tool.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvLocked_selected_property_tool.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLocked_selected_property_tool.GridControl = Me.gcLocked_selected_property_tool
        Me.gvLocked_selected_property_tool.Name = "gvLocked_selected_property_tool"
        Me.gvLocked_selected_property_tool.OptionsBehavior.Editable = False
        Me.gvLocked_selected_property_tool.OptionsSelection.MultiSelect = True
        Me.gvLocked_selected_property_tool.OptionsView.EnableAppearanceOddRow = True
        Me.gvLocked_selected_property_tool.OptionsView.ShowGroupPanel = False
        '
        'frmTool_settings_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.xtp_main)
        Me.IconOptions.Icon = CType(resources.GetObject("frmTool_settings_main.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(300, 100)
        Me.Name = "frmTool_settings_main"
        Me.Text = "Verktygsinställningar"
        Me.tblpTool_property.ResumeLayout(False)
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_property.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cbeProperty_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeTool_property_tool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_properties.ResumeLayout(False)
        CType(Me.gcAvailable_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_machine_properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_properties.ResumeLayout(False)
        CType(Me.gcSelected_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpMain.ResumeLayout(False)
        CType(Me.gpTool_setting_property_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpTool_setting_property_grid.ResumeLayout(False)
        CType(Me.gcTool_setting_tool_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTool_setting_tool_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpMachine_setting_tool_type_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpMachine_setting_tool_type_property.ResumeLayout(False)
        CType(Me.cbeTool_setting_tool_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teTool_setting_tool_nos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeTool_setting_tool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpTool_property.ResumeLayout(False)
        CType(Me.gvProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpProperty_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty_grid.ResumeLayout(False)
        CType(Me.gpProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpProperty.ResumeLayout(False)
        Me.tblpAdmin.ResumeLayout(False)
        Me.tblpAdmin.PerformLayout()
        CType(Me.teProperty_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeData_source.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeProperty_group_link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seProperty_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeQuery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeChecklist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpProperty.ResumeLayout(False)
        Me.tblpProperty.ResumeLayout(False)
        CType(Me.xtp_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtp_main.ResumeLayout(False)
        Me.xtpProperty_tool_settings.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.gcProperty_tool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcProperty_tool.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cbxProperties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.gcAvailable_property_tools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_property_tools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcSelected_property_tools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_property_tools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpDefault_tool_settings.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.gpDefault_tool_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcAvailable.ResumeLayout(False)
        CType(Me.gcAvailable_default_tool_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_default_tool_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelected.ResumeLayout(False)
        CType(Me.gcSelected_default_tool_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_default_tool_settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpTool_locked_property.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.gpcTool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcTool.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.cmbLocked_properties_tool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcAvailable.ResumeLayout(False)
        CType(Me.gcLocked_available_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLocked_available_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcSelected.ResumeLayout(False)
        CType(Me.gcLocked_selected_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLocked_selected_tool_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpLocked_property_tool_settings.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.gpcProperties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcProperties.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.cmbLocked_properties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcAvailable2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcAvailable2.ResumeLayout(False)
        CType(Me.gcLocked_available_property_tool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLocked_available_property_tool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcSelected2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcSelected2.ResumeLayout(False)
        CType(Me.gcLocked_selected_property_tool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLocked_selected_property_tool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
