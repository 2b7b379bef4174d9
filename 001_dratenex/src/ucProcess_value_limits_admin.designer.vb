Partial Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Control Designer
    'It can be modified using the Control Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProcess_value_limits_admin))
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tabpConditions = New System.Windows.Forms.TabPage()
        Me.tblpConditions = New System.Windows.Forms.TableLayoutPanel()
        Me.ceLower_reasonable_limit = New DevExpress.XtraEditors.ColorEdit()
        Me.ceLower_limit = New DevExpress.XtraEditors.ColorEdit()
        Me.ceUpper_limit = New DevExpress.XtraEditors.ColorEdit()
        Me.lblValue_group = New System.Windows.Forms.Label()
        Me.cbxProcess_value_group = New System.Windows.Forms.ComboBox()
        Me.lblPart_type_id = New System.Windows.Forms.Label()
        Me.lblPart_no = New System.Windows.Forms.Label()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.lblTool_id = New System.Windows.Forms.Label()
        Me.lblOp_no = New System.Windows.Forms.Label()
        Me.lblRecord_link_process_value = New System.Windows.Forms.Label()
        Me.lblNominal_value = New System.Windows.Forms.Label()
        Me.lblUpper_limit = New System.Windows.Forms.Label()
        Me.lblLower_limit = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_limit = New System.Windows.Forms.Label()
        Me.lblLower_alarm_limit = New System.Windows.Forms.Label()
        Me.lblUpper_reasonable_limit = New System.Windows.Forms.Label()
        Me.lblLower_reasonable_limit = New System.Windows.Forms.Label()
        Me.cbxPart_type_id = New System.Windows.Forms.ComboBox()
        Me.cbxPart_no = New System.Windows.Forms.ComboBox()
        Me.cbxMachine_id = New System.Windows.Forms.ComboBox()
        Me.cbxTool_id = New System.Windows.Forms.ComboBox()
        Me.cbxProcess_value = New System.Windows.Forms.ComboBox()
        Me.tbxOp_no = New System.Windows.Forms.TextBox()
        Me.tbxLower_reasonable_limit = New System.Windows.Forms.TextBox()
        Me.tbxUpper_reasonable_limit = New System.Windows.Forms.TextBox()
        Me.tbxLower_alarm_limit = New System.Windows.Forms.TextBox()
        Me.tbxUpper_alarm_limit = New System.Windows.Forms.TextBox()
        Me.tbxLower_limit = New System.Windows.Forms.TextBox()
        Me.tbxUpper_limit = New System.Windows.Forms.TextBox()
        Me.tbxNominal_value = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.tbxDescription = New System.Windows.Forms.TextBox()
        Me.lblMin_time_between_alarm = New System.Windows.Forms.Label()
        Me.nudMin_time_between_alarm = New System.Windows.Forms.NumericUpDown()
        Me.ceUpper_reasonable_limit = New DevExpress.XtraEditors.ColorEdit()
        Me.lblLower_std_reasonable_limit = New System.Windows.Forms.Label()
        Me.lblUpper_std_reasonable_limit = New System.Windows.Forms.Label()
        Me.txtUpper_std_reasonable_limit = New System.Windows.Forms.TextBox()
        Me.txtLower_std_reasonable_limit = New System.Windows.Forms.TextBox()
        Me.gcLimits = New DevExpress.XtraGrid.GridControl()
        Me.gvLimits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabpLimits = New System.Windows.Forms.TabPage()
        Me.tblpLimits_layout = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxLower_alarm = New System.Windows.Forms.GroupBox()
        Me.tblpLower_alarm = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLower_alarm_action = New System.Windows.Forms.Label()
        Me.lblLower_alarm_qty = New System.Windows.Forms.Label()
        Me.lblLower_alarm_alarm_code = New System.Windows.Forms.Label()
        Me.lblLower_alarm_opc_record_link = New System.Windows.Forms.Label()
        Me.lblLower_alarm_opc_set_value = New System.Windows.Forms.Label()
        Me.lblLower_alarm_opc_record_link1 = New System.Windows.Forms.Label()
        Me.lblLower_alarm_opc_set_value1 = New System.Windows.Forms.Label()
        Me.cbxLower_alarm_action = New System.Windows.Forms.ComboBox()
        Me.cbxLower_alarm_opc_record_link = New System.Windows.Forms.ComboBox()
        Me.cbxLower_alarm_opc_record_link1 = New System.Windows.Forms.ComboBox()
        Me.tbxLower_alarm_opc_set_value1 = New System.Windows.Forms.TextBox()
        Me.tbxLower_alarm_opc_set_value = New System.Windows.Forms.TextBox()
        Me.nudLower_alarm_qty = New System.Windows.Forms.NumericUpDown()
        Me.cbxLower_alarm_alarm_code = New System.Windows.Forms.ComboBox()
        Me.gbxLower_limit = New System.Windows.Forms.GroupBox()
        Me.tblpLower_limit = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLower_limit_action = New System.Windows.Forms.Label()
        Me.lblLower_limit_qty = New System.Windows.Forms.Label()
        Me.lblLower_limit_alarm_code = New System.Windows.Forms.Label()
        Me.lblLower_limit_opc_record_link = New System.Windows.Forms.Label()
        Me.lblLower_limit_opc_set_value = New System.Windows.Forms.Label()
        Me.lblLower_limit_opc_record_link1 = New System.Windows.Forms.Label()
        Me.lblLower_limit_opc_set_value1 = New System.Windows.Forms.Label()
        Me.cbxLower_limit_action = New System.Windows.Forms.ComboBox()
        Me.cbxLower_limit_opc_record_link = New System.Windows.Forms.ComboBox()
        Me.cbxLower_limit_opc_record_link1 = New System.Windows.Forms.ComboBox()
        Me.tbxLower_limit_opc_set_value1 = New System.Windows.Forms.TextBox()
        Me.tbxLower_limit_opc_set_value = New System.Windows.Forms.TextBox()
        Me.nudLower_limit_qty = New System.Windows.Forms.NumericUpDown()
        Me.cbxLower_limit_alarm_code = New System.Windows.Forms.ComboBox()
        Me.gbxUpper_alarm = New System.Windows.Forms.GroupBox()
        Me.tblpUpper_alarm = New System.Windows.Forms.TableLayoutPanel()
        Me.lblUpper_alarm_action = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_qty = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_alarm_code = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_opc_record_link = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_opc_set_value = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_opc_record_link1 = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_opc_set_value1 = New System.Windows.Forms.Label()
        Me.cbxUpper_alarm_action = New System.Windows.Forms.ComboBox()
        Me.cbxUpper_alarm_opc_record_link = New System.Windows.Forms.ComboBox()
        Me.cbxUpper_alarm_opc_record_link1 = New System.Windows.Forms.ComboBox()
        Me.tbxUpper_alarm_opc_set_value1 = New System.Windows.Forms.TextBox()
        Me.tbxUpper_alarm_opc_set_value = New System.Windows.Forms.TextBox()
        Me.nudUpper_alarm_qty = New System.Windows.Forms.NumericUpDown()
        Me.cbxUpper_alarm_alarm_code = New System.Windows.Forms.ComboBox()
        Me.gbxUpper_limit = New System.Windows.Forms.GroupBox()
        Me.tblpUpper_limit = New System.Windows.Forms.TableLayoutPanel()
        Me.lblUpper_limit_action = New System.Windows.Forms.Label()
        Me.lblUpper_limit_qty = New System.Windows.Forms.Label()
        Me.lblUpper_limit_alarm_code = New System.Windows.Forms.Label()
        Me.lblUpper_limit_opc_record_link = New System.Windows.Forms.Label()
        Me.lblUpper_limit_opc_set_value = New System.Windows.Forms.Label()
        Me.lblUpper_limit_opc_record_link1 = New System.Windows.Forms.Label()
        Me.lblUpper_limit_opc_set_value1 = New System.Windows.Forms.Label()
        Me.cbxUpper_limit_action = New System.Windows.Forms.ComboBox()
        Me.cbxUpper_limit_opc_record_link = New System.Windows.Forms.ComboBox()
        Me.cbxUpper_limit_opc_record_link1 = New System.Windows.Forms.ComboBox()
        Me.tbxUpper_limit_opc_set_value1 = New System.Windows.Forms.TextBox()
        Me.tbxUpper_limit_opc_set_value = New System.Windows.Forms.TextBox()
        Me.nudUpper_limit_qty = New System.Windows.Forms.NumericUpDown()
        Me.cbxUpper_limit_alarm_code = New System.Windows.Forms.ComboBox()
        Me.gbxCpk_values = New System.Windows.Forms.GroupBox()
        Me.tblpCpk_values = New System.Windows.Forms.TableLayoutPanel()
        Me.tbxCpk_limit = New System.Windows.Forms.TextBox()
        Me.lblCpk_limit = New System.Windows.Forms.Label()
        Me.lblCpk_record_link = New System.Windows.Forms.Label()
        Me.lblCpk_max_queue = New System.Windows.Forms.Label()
        Me.lblCpk_min_queue = New System.Windows.Forms.Label()
        Me.cbxCpk_record_link = New System.Windows.Forms.ComboBox()
        Me.nudCpk_max_queue = New System.Windows.Forms.NumericUpDown()
        Me.nudCpk_min_queue = New System.Windows.Forms.NumericUpDown()
        Me.lblCpk_alarm_code = New System.Windows.Forms.Label()
        Me.lblCp_record_link = New System.Windows.Forms.Label()
        Me.lblCp_limit = New System.Windows.Forms.Label()
        Me.lblCp_alarm_code = New System.Windows.Forms.Label()
        Me.cbxCpk_alarm_code = New System.Windows.Forms.ComboBox()
        Me.cbxCp_record_link = New System.Windows.Forms.ComboBox()
        Me.cbxCp_alarm_code = New System.Windows.Forms.ComboBox()
        Me.tbxCp_limit = New System.Windows.Forms.TextBox()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.tcMain.SuspendLayout()
        Me.tabpConditions.SuspendLayout()
        Me.tblpConditions.SuspendLayout()
        CType(Me.ceLower_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLower_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUpper_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMin_time_between_alarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUpper_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLimits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLimits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpLimits.SuspendLayout()
        Me.tblpLimits_layout.SuspendLayout()
        Me.gbxLower_alarm.SuspendLayout()
        Me.tblpLower_alarm.SuspendLayout()
        CType(Me.nudLower_alarm_qty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxLower_limit.SuspendLayout()
        Me.tblpLower_limit.SuspendLayout()
        CType(Me.nudLower_limit_qty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxUpper_alarm.SuspendLayout()
        Me.tblpUpper_alarm.SuspendLayout()
        CType(Me.nudUpper_alarm_qty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxUpper_limit.SuspendLayout()
        Me.tblpUpper_limit.SuspendLayout()
        CType(Me.nudUpper_limit_qty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxCpk_values.SuspendLayout()
        Me.tblpCpk_values.SuspendLayout()
        CType(Me.nudCpk_max_queue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCpk_min_queue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcMain
        '
        Me.tcMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tcMain.Controls.Add(Me.tabpConditions)
        Me.tcMain.Controls.Add(Me.tabpLimits)
        Me.tcMain.Location = New System.Drawing.Point(0, 50)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(870, 681)
        Me.tcMain.TabIndex = 14
        '
        'tabpConditions
        '
        Me.tabpConditions.Controls.Add(Me.tblpConditions)
        Me.tabpConditions.Controls.Add(Me.gcLimits)
        Me.tabpConditions.Location = New System.Drawing.Point(4, 22)
        Me.tabpConditions.Name = "tabpConditions"
        Me.tabpConditions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpConditions.Size = New System.Drawing.Size(862, 655)
        Me.tabpConditions.TabIndex = 0
        Me.tabpConditions.Text = "Conditions"
        Me.tabpConditions.UseVisualStyleBackColor = True
        '
        'tblpConditions
        '
        Me.tblpConditions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpConditions.ColumnCount = 5
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpConditions.Controls.Add(Me.ceLower_reasonable_limit, 4, 6)
        Me.tblpConditions.Controls.Add(Me.ceLower_limit, 4, 4)
        Me.tblpConditions.Controls.Add(Me.ceUpper_limit, 4, 2)
        Me.tblpConditions.Controls.Add(Me.lblValue_group, 0, 7)
        Me.tblpConditions.Controls.Add(Me.cbxProcess_value_group, 1, 7)
        Me.tblpConditions.Controls.Add(Me.lblPart_type_id, 0, 6)
        Me.tblpConditions.Controls.Add(Me.lblPart_no, 0, 1)
        Me.tblpConditions.Controls.Add(Me.lblMachine_id, 0, 2)
        Me.tblpConditions.Controls.Add(Me.lblTool_id, 0, 3)
        Me.tblpConditions.Controls.Add(Me.lblOp_no, 0, 4)
        Me.tblpConditions.Controls.Add(Me.lblRecord_link_process_value, 0, 5)
        Me.tblpConditions.Controls.Add(Me.lblNominal_value, 2, 3)
        Me.tblpConditions.Controls.Add(Me.lblUpper_limit, 2, 2)
        Me.tblpConditions.Controls.Add(Me.lblLower_limit, 2, 4)
        Me.tblpConditions.Controls.Add(Me.lblUpper_alarm_limit, 2, 1)
        Me.tblpConditions.Controls.Add(Me.lblLower_alarm_limit, 2, 5)
        Me.tblpConditions.Controls.Add(Me.lblUpper_reasonable_limit, 2, 0)
        Me.tblpConditions.Controls.Add(Me.lblLower_reasonable_limit, 2, 6)
        Me.tblpConditions.Controls.Add(Me.cbxPart_type_id, 1, 6)
        Me.tblpConditions.Controls.Add(Me.cbxPart_no, 1, 1)
        Me.tblpConditions.Controls.Add(Me.cbxMachine_id, 1, 2)
        Me.tblpConditions.Controls.Add(Me.cbxTool_id, 1, 3)
        Me.tblpConditions.Controls.Add(Me.cbxProcess_value, 1, 5)
        Me.tblpConditions.Controls.Add(Me.tbxOp_no, 1, 4)
        Me.tblpConditions.Controls.Add(Me.tbxLower_reasonable_limit, 3, 6)
        Me.tblpConditions.Controls.Add(Me.tbxUpper_reasonable_limit, 3, 0)
        Me.tblpConditions.Controls.Add(Me.tbxLower_alarm_limit, 3, 5)
        Me.tblpConditions.Controls.Add(Me.tbxUpper_alarm_limit, 3, 1)
        Me.tblpConditions.Controls.Add(Me.tbxLower_limit, 3, 4)
        Me.tblpConditions.Controls.Add(Me.tbxUpper_limit, 3, 2)
        Me.tblpConditions.Controls.Add(Me.tbxNominal_value, 3, 3)
        Me.tblpConditions.Controls.Add(Me.lblDescription, 0, 0)
        Me.tblpConditions.Controls.Add(Me.tbxDescription, 1, 0)
        Me.tblpConditions.Controls.Add(Me.lblMin_time_between_alarm, 0, 8)
        Me.tblpConditions.Controls.Add(Me.nudMin_time_between_alarm, 1, 8)
        Me.tblpConditions.Controls.Add(Me.ceUpper_reasonable_limit, 4, 0)
        Me.tblpConditions.Controls.Add(Me.lblLower_std_reasonable_limit, 2, 8)
        Me.tblpConditions.Controls.Add(Me.lblUpper_std_reasonable_limit, 2, 7)
        Me.tblpConditions.Controls.Add(Me.txtUpper_std_reasonable_limit, 3, 7)
        Me.tblpConditions.Controls.Add(Me.txtLower_std_reasonable_limit, 3, 8)
        Me.tblpConditions.Location = New System.Drawing.Point(6, 6)
        Me.tblpConditions.Name = "tblpConditions"
        Me.tblpConditions.RowCount = 11
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpConditions.Size = New System.Drawing.Size(850, 261)
        Me.tblpConditions.TabIndex = 5
        '
        'ceLower_reasonable_limit
        '
        Me.ceLower_reasonable_limit.EditValue = System.Drawing.Color.Red
        Me.ceLower_reasonable_limit.Location = New System.Drawing.Point(683, 153)
        Me.ceLower_reasonable_limit.Name = "ceLower_reasonable_limit"
        Me.ceLower_reasonable_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceLower_reasonable_limit.Properties.ShowCustomColors = False
        Me.ceLower_reasonable_limit.Properties.ShowSystemColors = False
        Me.ceLower_reasonable_limit.Size = New System.Drawing.Size(164, 20)
        Me.ceLower_reasonable_limit.TabIndex = 151
        '
        'ceLower_limit
        '
        Me.ceLower_limit.EditValue = System.Drawing.Color.Yellow
        Me.ceLower_limit.Location = New System.Drawing.Point(683, 103)
        Me.ceLower_limit.Name = "ceLower_limit"
        Me.ceLower_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceLower_limit.Properties.ShowCustomColors = False
        Me.ceLower_limit.Properties.ShowSystemColors = False
        Me.ceLower_limit.Size = New System.Drawing.Size(164, 20)
        Me.ceLower_limit.TabIndex = 151
        '
        'ceUpper_limit
        '
        Me.ceUpper_limit.EditValue = System.Drawing.Color.Yellow
        Me.ceUpper_limit.Location = New System.Drawing.Point(683, 53)
        Me.ceUpper_limit.Name = "ceUpper_limit"
        Me.ceUpper_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUpper_limit.Properties.ShowCustomColors = False
        Me.ceUpper_limit.Properties.ShowSystemColors = False
        Me.ceUpper_limit.Size = New System.Drawing.Size(164, 20)
        Me.ceUpper_limit.TabIndex = 151
        '
        'lblValue_group
        '
        Me.lblValue_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_group.Location = New System.Drawing.Point(3, 175)
        Me.lblValue_group.Name = "lblValue_group"
        Me.lblValue_group.Size = New System.Drawing.Size(164, 25)
        Me.lblValue_group.TabIndex = 17
        Me.lblValue_group.Text = "Value group:"
        Me.lblValue_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_group
        '
        Me.cbxProcess_value_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_group.FormattingEnabled = True
        Me.cbxProcess_value_group.Location = New System.Drawing.Point(173, 178)
        Me.cbxProcess_value_group.Name = "cbxProcess_value_group"
        Me.cbxProcess_value_group.Size = New System.Drawing.Size(164, 21)
        Me.cbxProcess_value_group.TabIndex = 7
        '
        'lblPart_type_id
        '
        Me.lblPart_type_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type_id.Location = New System.Drawing.Point(3, 150)
        Me.lblPart_type_id.Name = "lblPart_type_id"
        Me.lblPart_type_id.Size = New System.Drawing.Size(164, 25)
        Me.lblPart_type_id.TabIndex = 0
        Me.lblPart_type_id.Text = "Part type:"
        Me.lblPart_type_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(3, 25)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(164, 25)
        Me.lblPart_no.TabIndex = 1
        Me.lblPart_no.Text = "Part:"
        Me.lblPart_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(3, 50)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(164, 25)
        Me.lblMachine_id.TabIndex = 2
        Me.lblMachine_id.Text = "Machine:"
        Me.lblMachine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTool_id
        '
        Me.lblTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id.Location = New System.Drawing.Point(3, 75)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Size = New System.Drawing.Size(164, 25)
        Me.lblTool_id.TabIndex = 3
        Me.lblTool_id.Text = "Tool:"
        Me.lblTool_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOp_no
        '
        Me.lblOp_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_no.Location = New System.Drawing.Point(3, 100)
        Me.lblOp_no.Name = "lblOp_no"
        Me.lblOp_no.Size = New System.Drawing.Size(164, 25)
        Me.lblOp_no.TabIndex = 4
        Me.lblOp_no.Text = "Operation number:"
        Me.lblOp_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRecord_link_process_value
        '
        Me.lblRecord_link_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRecord_link_process_value.Location = New System.Drawing.Point(3, 125)
        Me.lblRecord_link_process_value.Name = "lblRecord_link_process_value"
        Me.lblRecord_link_process_value.Size = New System.Drawing.Size(164, 25)
        Me.lblRecord_link_process_value.TabIndex = 5
        Me.lblRecord_link_process_value.Text = "Process value:"
        Me.lblRecord_link_process_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNominal_value
        '
        Me.lblNominal_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNominal_value.Location = New System.Drawing.Point(343, 75)
        Me.lblNominal_value.Name = "lblNominal_value"
        Me.lblNominal_value.Size = New System.Drawing.Size(164, 25)
        Me.lblNominal_value.TabIndex = 7
        Me.lblNominal_value.Text = "Nominal value:"
        Me.lblNominal_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit
        '
        Me.lblUpper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit.Location = New System.Drawing.Point(343, 50)
        Me.lblUpper_limit.Name = "lblUpper_limit"
        Me.lblUpper_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblUpper_limit.TabIndex = 8
        Me.lblUpper_limit.Text = "Upper limit:"
        Me.lblUpper_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit
        '
        Me.lblLower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit.Location = New System.Drawing.Point(343, 100)
        Me.lblLower_limit.Name = "lblLower_limit"
        Me.lblLower_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblLower_limit.TabIndex = 9
        Me.lblLower_limit.Text = "Lower limit:"
        Me.lblLower_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_limit
        '
        Me.lblUpper_alarm_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_limit.Location = New System.Drawing.Point(343, 25)
        Me.lblUpper_alarm_limit.Name = "lblUpper_alarm_limit"
        Me.lblUpper_alarm_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblUpper_alarm_limit.TabIndex = 10
        Me.lblUpper_alarm_limit.Text = "Upper alarm limit:"
        Me.lblUpper_alarm_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_limit
        '
        Me.lblLower_alarm_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_limit.Location = New System.Drawing.Point(343, 125)
        Me.lblLower_alarm_limit.Name = "lblLower_alarm_limit"
        Me.lblLower_alarm_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblLower_alarm_limit.TabIndex = 11
        Me.lblLower_alarm_limit.Text = "Lower alarm limit:"
        Me.lblLower_alarm_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_reasonable_limit
        '
        Me.lblUpper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_reasonable_limit.Location = New System.Drawing.Point(343, 0)
        Me.lblUpper_reasonable_limit.Name = "lblUpper_reasonable_limit"
        Me.lblUpper_reasonable_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblUpper_reasonable_limit.TabIndex = 12
        Me.lblUpper_reasonable_limit.Text = "Upper reasonable limit:"
        Me.lblUpper_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_reasonable_limit
        '
        Me.lblLower_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_reasonable_limit.Location = New System.Drawing.Point(343, 150)
        Me.lblLower_reasonable_limit.Name = "lblLower_reasonable_limit"
        Me.lblLower_reasonable_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblLower_reasonable_limit.TabIndex = 13
        Me.lblLower_reasonable_limit.Text = "Lower reasonable limit:"
        Me.lblLower_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxPart_type_id
        '
        Me.cbxPart_type_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPart_type_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPart_type_id.FormattingEnabled = True
        Me.cbxPart_type_id.Location = New System.Drawing.Point(173, 153)
        Me.cbxPart_type_id.Name = "cbxPart_type_id"
        Me.cbxPart_type_id.Size = New System.Drawing.Size(164, 21)
        Me.cbxPart_type_id.TabIndex = 6
        '
        'cbxPart_no
        '
        Me.cbxPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPart_no.FormattingEnabled = True
        Me.cbxPart_no.Location = New System.Drawing.Point(173, 28)
        Me.cbxPart_no.Name = "cbxPart_no"
        Me.cbxPart_no.Size = New System.Drawing.Size(164, 21)
        Me.cbxPart_no.TabIndex = 1
        '
        'cbxMachine_id
        '
        Me.cbxMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMachine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachine_id.FormattingEnabled = True
        Me.cbxMachine_id.Location = New System.Drawing.Point(173, 53)
        Me.cbxMachine_id.Name = "cbxMachine_id"
        Me.cbxMachine_id.Size = New System.Drawing.Size(164, 21)
        Me.cbxMachine_id.TabIndex = 2
        '
        'cbxTool_id
        '
        Me.cbxTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTool_id.FormattingEnabled = True
        Me.cbxTool_id.Location = New System.Drawing.Point(173, 78)
        Me.cbxTool_id.Name = "cbxTool_id"
        Me.cbxTool_id.Size = New System.Drawing.Size(164, 21)
        Me.cbxTool_id.TabIndex = 3
        '
        'cbxProcess_value
        '
        Me.cbxProcess_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value.FormattingEnabled = True
        Me.cbxProcess_value.Location = New System.Drawing.Point(173, 128)
        Me.cbxProcess_value.Name = "cbxProcess_value"
        Me.cbxProcess_value.Size = New System.Drawing.Size(164, 21)
        Me.cbxProcess_value.TabIndex = 5
        '
        'tbxOp_no
        '
        Me.tbxOp_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOp_no.Location = New System.Drawing.Point(173, 103)
        Me.tbxOp_no.Name = "tbxOp_no"
        Me.tbxOp_no.Size = New System.Drawing.Size(164, 20)
        Me.tbxOp_no.TabIndex = 4
        '
        'tbxLower_reasonable_limit
        '
        Me.tbxLower_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_reasonable_limit.Location = New System.Drawing.Point(513, 153)
        Me.tbxLower_reasonable_limit.Name = "tbxLower_reasonable_limit"
        Me.tbxLower_reasonable_limit.Size = New System.Drawing.Size(164, 20)
        Me.tbxLower_reasonable_limit.TabIndex = 14
        '
        'tbxUpper_reasonable_limit
        '
        Me.tbxUpper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_reasonable_limit.Location = New System.Drawing.Point(513, 3)
        Me.tbxUpper_reasonable_limit.Name = "tbxUpper_reasonable_limit"
        Me.tbxUpper_reasonable_limit.Size = New System.Drawing.Size(164, 20)
        Me.tbxUpper_reasonable_limit.TabIndex = 8
        '
        'tbxLower_alarm_limit
        '
        Me.tbxLower_alarm_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_alarm_limit.Location = New System.Drawing.Point(513, 128)
        Me.tbxLower_alarm_limit.Name = "tbxLower_alarm_limit"
        Me.tbxLower_alarm_limit.Size = New System.Drawing.Size(164, 20)
        Me.tbxLower_alarm_limit.TabIndex = 13
        '
        'tbxUpper_alarm_limit
        '
        Me.tbxUpper_alarm_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_alarm_limit.Location = New System.Drawing.Point(513, 28)
        Me.tbxUpper_alarm_limit.Name = "tbxUpper_alarm_limit"
        Me.tbxUpper_alarm_limit.Size = New System.Drawing.Size(164, 20)
        Me.tbxUpper_alarm_limit.TabIndex = 9
        '
        'tbxLower_limit
        '
        Me.tbxLower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_limit.Location = New System.Drawing.Point(513, 103)
        Me.tbxLower_limit.Name = "tbxLower_limit"
        Me.tbxLower_limit.Size = New System.Drawing.Size(164, 20)
        Me.tbxLower_limit.TabIndex = 12
        '
        'tbxUpper_limit
        '
        Me.tbxUpper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_limit.Location = New System.Drawing.Point(513, 53)
        Me.tbxUpper_limit.Name = "tbxUpper_limit"
        Me.tbxUpper_limit.Size = New System.Drawing.Size(164, 20)
        Me.tbxUpper_limit.TabIndex = 10
        '
        'tbxNominal_value
        '
        Me.tbxNominal_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxNominal_value.Location = New System.Drawing.Point(513, 78)
        Me.tbxNominal_value.Name = "tbxNominal_value"
        Me.tbxNominal_value.Size = New System.Drawing.Size(164, 20)
        Me.tbxNominal_value.TabIndex = 11
        '
        'lblDescription
        '
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDescription.Location = New System.Drawing.Point(3, 0)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(164, 25)
        Me.lblDescription.TabIndex = 15
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxDescription
        '
        Me.tbxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxDescription.Location = New System.Drawing.Point(173, 3)
        Me.tbxDescription.MaxLength = 200
        Me.tbxDescription.Name = "tbxDescription"
        Me.tbxDescription.Size = New System.Drawing.Size(164, 20)
        Me.tbxDescription.TabIndex = 0
        '
        'lblMin_time_between_alarm
        '
        Me.lblMin_time_between_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMin_time_between_alarm.Location = New System.Drawing.Point(3, 200)
        Me.lblMin_time_between_alarm.Name = "lblMin_time_between_alarm"
        Me.lblMin_time_between_alarm.Size = New System.Drawing.Size(164, 25)
        Me.lblMin_time_between_alarm.TabIndex = 18
        Me.lblMin_time_between_alarm.Text = "Min time between alarm (s):"
        Me.lblMin_time_between_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudMin_time_between_alarm
        '
        Me.nudMin_time_between_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudMin_time_between_alarm.Location = New System.Drawing.Point(173, 203)
        Me.nudMin_time_between_alarm.Maximum = New Decimal(New Integer() {5184000, 0, 0, 0})
        Me.nudMin_time_between_alarm.Name = "nudMin_time_between_alarm"
        Me.nudMin_time_between_alarm.Size = New System.Drawing.Size(164, 20)
        Me.nudMin_time_between_alarm.TabIndex = 19
        '
        'ceUpper_reasonable_limit
        '
        Me.ceUpper_reasonable_limit.EditValue = System.Drawing.Color.Red
        Me.ceUpper_reasonable_limit.Location = New System.Drawing.Point(683, 3)
        Me.ceUpper_reasonable_limit.Name = "ceUpper_reasonable_limit"
        Me.ceUpper_reasonable_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUpper_reasonable_limit.Properties.ShowCustomColors = False
        Me.ceUpper_reasonable_limit.Properties.ShowSystemColors = False
        Me.ceUpper_reasonable_limit.Size = New System.Drawing.Size(164, 20)
        Me.ceUpper_reasonable_limit.TabIndex = 20
        '
        'lblLower_std_reasonable_limit
        '
        Me.lblLower_std_reasonable_limit.AutoSize = True
        Me.lblLower_std_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_std_reasonable_limit.Location = New System.Drawing.Point(343, 200)
        Me.lblLower_std_reasonable_limit.Name = "lblLower_std_reasonable_limit"
        Me.lblLower_std_reasonable_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblLower_std_reasonable_limit.TabIndex = 152
        Me.lblLower_std_reasonable_limit.Text = "Lower std limit"
        Me.lblLower_std_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_std_reasonable_limit
        '
        Me.lblUpper_std_reasonable_limit.AutoSize = True
        Me.lblUpper_std_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_std_reasonable_limit.Location = New System.Drawing.Point(343, 175)
        Me.lblUpper_std_reasonable_limit.Name = "lblUpper_std_reasonable_limit"
        Me.lblUpper_std_reasonable_limit.Size = New System.Drawing.Size(164, 25)
        Me.lblUpper_std_reasonable_limit.TabIndex = 153
        Me.lblUpper_std_reasonable_limit.Text = "Upper std limit"
        Me.lblUpper_std_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpper_std_reasonable_limit
        '
        Me.txtUpper_std_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUpper_std_reasonable_limit.Location = New System.Drawing.Point(513, 178)
        Me.txtUpper_std_reasonable_limit.Name = "txtUpper_std_reasonable_limit"
        Me.txtUpper_std_reasonable_limit.Size = New System.Drawing.Size(164, 20)
        Me.txtUpper_std_reasonable_limit.TabIndex = 154
        '
        'txtLower_std_reasonable_limit
        '
        Me.txtLower_std_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLower_std_reasonable_limit.Location = New System.Drawing.Point(513, 203)
        Me.txtLower_std_reasonable_limit.Name = "txtLower_std_reasonable_limit"
        Me.txtLower_std_reasonable_limit.Size = New System.Drawing.Size(164, 20)
        Me.txtLower_std_reasonable_limit.TabIndex = 155
        '
        'gcLimits
        '
        Me.gcLimits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcLimits.Location = New System.Drawing.Point(6, 273)
        Me.gcLimits.MainView = Me.gvLimits
        Me.gcLimits.Name = "gcLimits"
        Me.gcLimits.Size = New System.Drawing.Size(850, 376)
        Me.gcLimits.TabIndex = 0
        Me.gcLimits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLimits})
        '
        'gvLimits
        '
        Me.gvLimits.Appearance.EvenRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvLimits.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvLimits.GridControl = Me.gcLimits
        Me.gvLimits.Name = "gvLimits"
        Me.gvLimits.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvLimits.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvLimits.OptionsBehavior.Editable = False
        Me.gvLimits.OptionsView.EnableAppearanceEvenRow = True
        Me.gvLimits.OptionsView.ShowGroupPanel = False
        '
        'tabpLimits
        '
        Me.tabpLimits.Controls.Add(Me.tblpLimits_layout)
        Me.tabpLimits.Location = New System.Drawing.Point(4, 22)
        Me.tabpLimits.Name = "tabpLimits"
        Me.tabpLimits.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLimits.Size = New System.Drawing.Size(862, 655)
        Me.tabpLimits.TabIndex = 1
        Me.tabpLimits.Text = "Limits"
        Me.tabpLimits.UseVisualStyleBackColor = True
        '
        'tblpLimits_layout
        '
        Me.tblpLimits_layout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpLimits_layout.ColumnCount = 2
        Me.tblpLimits_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLimits_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLimits_layout.Controls.Add(Me.gbxLower_alarm, 1, 1)
        Me.tblpLimits_layout.Controls.Add(Me.gbxLower_limit, 0, 1)
        Me.tblpLimits_layout.Controls.Add(Me.gbxUpper_alarm, 1, 0)
        Me.tblpLimits_layout.Controls.Add(Me.gbxUpper_limit, 0, 0)
        Me.tblpLimits_layout.Controls.Add(Me.gbxCpk_values, 0, 2)
        Me.tblpLimits_layout.Location = New System.Drawing.Point(3, 3)
        Me.tblpLimits_layout.Name = "tblpLimits_layout"
        Me.tblpLimits_layout.RowCount = 3
        Me.tblpLimits_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpLimits_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpLimits_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpLimits_layout.Size = New System.Drawing.Size(850, 559)
        Me.tblpLimits_layout.TabIndex = 0
        '
        'gbxLower_alarm
        '
        Me.gbxLower_alarm.Controls.Add(Me.tblpLower_alarm)
        Me.gbxLower_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxLower_alarm.Location = New System.Drawing.Point(428, 203)
        Me.gbxLower_alarm.Name = "gbxLower_alarm"
        Me.gbxLower_alarm.Size = New System.Drawing.Size(419, 194)
        Me.gbxLower_alarm.TabIndex = 6
        Me.gbxLower_alarm.TabStop = False
        Me.gbxLower_alarm.Text = "Lower alarm"
        '
        'tblpLower_alarm
        '
        Me.tblpLower_alarm.ColumnCount = 2
        Me.tblpLower_alarm.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLower_alarm.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_action, 0, 0)
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_qty, 0, 1)
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_alarm_code, 0, 2)
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_opc_record_link, 0, 3)
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_opc_set_value, 0, 4)
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_opc_record_link1, 0, 5)
        Me.tblpLower_alarm.Controls.Add(Me.lblLower_alarm_opc_set_value1, 0, 6)
        Me.tblpLower_alarm.Controls.Add(Me.cbxLower_alarm_action, 1, 0)
        Me.tblpLower_alarm.Controls.Add(Me.cbxLower_alarm_opc_record_link, 1, 3)
        Me.tblpLower_alarm.Controls.Add(Me.cbxLower_alarm_opc_record_link1, 1, 5)
        Me.tblpLower_alarm.Controls.Add(Me.tbxLower_alarm_opc_set_value1, 1, 6)
        Me.tblpLower_alarm.Controls.Add(Me.tbxLower_alarm_opc_set_value, 1, 4)
        Me.tblpLower_alarm.Controls.Add(Me.nudLower_alarm_qty, 1, 1)
        Me.tblpLower_alarm.Controls.Add(Me.cbxLower_alarm_alarm_code, 1, 2)
        Me.tblpLower_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpLower_alarm.Location = New System.Drawing.Point(3, 16)
        Me.tblpLower_alarm.Name = "tblpLower_alarm"
        Me.tblpLower_alarm.RowCount = 8
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpLower_alarm.Size = New System.Drawing.Size(413, 175)
        Me.tblpLower_alarm.TabIndex = 0
        '
        'lblLower_alarm_action
        '
        Me.lblLower_alarm_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_action.Location = New System.Drawing.Point(3, 0)
        Me.lblLower_alarm_action.Name = "lblLower_alarm_action"
        Me.lblLower_alarm_action.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_action.TabIndex = 0
        Me.lblLower_alarm_action.Text = "Action:"
        Me.lblLower_alarm_action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_qty
        '
        Me.lblLower_alarm_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_qty.Location = New System.Drawing.Point(3, 25)
        Me.lblLower_alarm_qty.Name = "lblLower_alarm_qty"
        Me.lblLower_alarm_qty.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_qty.TabIndex = 1
        Me.lblLower_alarm_qty.Text = "Quantity:"
        Me.lblLower_alarm_qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_alarm_code
        '
        Me.lblLower_alarm_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_alarm_code.Location = New System.Drawing.Point(3, 50)
        Me.lblLower_alarm_alarm_code.Name = "lblLower_alarm_alarm_code"
        Me.lblLower_alarm_alarm_code.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_alarm_code.TabIndex = 2
        Me.lblLower_alarm_alarm_code.Text = "Alarm code:"
        Me.lblLower_alarm_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_opc_record_link
        '
        Me.lblLower_alarm_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_opc_record_link.Location = New System.Drawing.Point(3, 75)
        Me.lblLower_alarm_opc_record_link.Name = "lblLower_alarm_opc_record_link"
        Me.lblLower_alarm_opc_record_link.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_opc_record_link.TabIndex = 3
        Me.lblLower_alarm_opc_record_link.Text = "OPC-Item 1:"
        Me.lblLower_alarm_opc_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_opc_set_value
        '
        Me.lblLower_alarm_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_opc_set_value.Location = New System.Drawing.Point(3, 100)
        Me.lblLower_alarm_opc_set_value.Name = "lblLower_alarm_opc_set_value"
        Me.lblLower_alarm_opc_set_value.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_opc_set_value.TabIndex = 4
        Me.lblLower_alarm_opc_set_value.Text = "OPC-Value 1:"
        Me.lblLower_alarm_opc_set_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_opc_record_link1
        '
        Me.lblLower_alarm_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_opc_record_link1.Location = New System.Drawing.Point(3, 125)
        Me.lblLower_alarm_opc_record_link1.Name = "lblLower_alarm_opc_record_link1"
        Me.lblLower_alarm_opc_record_link1.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_opc_record_link1.TabIndex = 5
        Me.lblLower_alarm_opc_record_link1.Text = "OPC-Item 2:"
        Me.lblLower_alarm_opc_record_link1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_alarm_opc_set_value1
        '
        Me.lblLower_alarm_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_opc_set_value1.Location = New System.Drawing.Point(3, 150)
        Me.lblLower_alarm_opc_set_value1.Name = "lblLower_alarm_opc_set_value1"
        Me.lblLower_alarm_opc_set_value1.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_alarm_opc_set_value1.TabIndex = 6
        Me.lblLower_alarm_opc_set_value1.Text = "OPC-Value 2:"
        Me.lblLower_alarm_opc_set_value1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxLower_alarm_action
        '
        Me.cbxLower_alarm_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_alarm_action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_alarm_action.FormattingEnabled = True
        Me.cbxLower_alarm_action.Location = New System.Drawing.Point(209, 3)
        Me.cbxLower_alarm_action.Name = "cbxLower_alarm_action"
        Me.cbxLower_alarm_action.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_alarm_action.TabIndex = 35
        '
        'cbxLower_alarm_opc_record_link
        '
        Me.cbxLower_alarm_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_alarm_opc_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_alarm_opc_record_link.FormattingEnabled = True
        Me.cbxLower_alarm_opc_record_link.Location = New System.Drawing.Point(209, 78)
        Me.cbxLower_alarm_opc_record_link.Name = "cbxLower_alarm_opc_record_link"
        Me.cbxLower_alarm_opc_record_link.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_alarm_opc_record_link.TabIndex = 38
        '
        'cbxLower_alarm_opc_record_link1
        '
        Me.cbxLower_alarm_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_alarm_opc_record_link1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_alarm_opc_record_link1.FormattingEnabled = True
        Me.cbxLower_alarm_opc_record_link1.Location = New System.Drawing.Point(209, 128)
        Me.cbxLower_alarm_opc_record_link1.Name = "cbxLower_alarm_opc_record_link1"
        Me.cbxLower_alarm_opc_record_link1.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_alarm_opc_record_link1.TabIndex = 40
        '
        'tbxLower_alarm_opc_set_value1
        '
        Me.tbxLower_alarm_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_alarm_opc_set_value1.Location = New System.Drawing.Point(209, 153)
        Me.tbxLower_alarm_opc_set_value1.Name = "tbxLower_alarm_opc_set_value1"
        Me.tbxLower_alarm_opc_set_value1.Size = New System.Drawing.Size(201, 20)
        Me.tbxLower_alarm_opc_set_value1.TabIndex = 41
        '
        'tbxLower_alarm_opc_set_value
        '
        Me.tbxLower_alarm_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_alarm_opc_set_value.Location = New System.Drawing.Point(209, 103)
        Me.tbxLower_alarm_opc_set_value.Name = "tbxLower_alarm_opc_set_value"
        Me.tbxLower_alarm_opc_set_value.Size = New System.Drawing.Size(201, 20)
        Me.tbxLower_alarm_opc_set_value.TabIndex = 39
        '
        'nudLower_alarm_qty
        '
        Me.nudLower_alarm_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudLower_alarm_qty.Location = New System.Drawing.Point(209, 28)
        Me.nudLower_alarm_qty.Name = "nudLower_alarm_qty"
        Me.nudLower_alarm_qty.Size = New System.Drawing.Size(201, 20)
        Me.nudLower_alarm_qty.TabIndex = 36
        '
        'cbxLower_alarm_alarm_code
        '
        Me.cbxLower_alarm_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_alarm_alarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_alarm_alarm_code.FormattingEnabled = True
        Me.cbxLower_alarm_alarm_code.Location = New System.Drawing.Point(209, 53)
        Me.cbxLower_alarm_alarm_code.Name = "cbxLower_alarm_alarm_code"
        Me.cbxLower_alarm_alarm_code.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_alarm_alarm_code.TabIndex = 37
        '
        'gbxLower_limit
        '
        Me.gbxLower_limit.Controls.Add(Me.tblpLower_limit)
        Me.gbxLower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxLower_limit.Location = New System.Drawing.Point(3, 203)
        Me.gbxLower_limit.Name = "gbxLower_limit"
        Me.gbxLower_limit.Size = New System.Drawing.Size(419, 194)
        Me.gbxLower_limit.TabIndex = 5
        Me.gbxLower_limit.TabStop = False
        Me.gbxLower_limit.Text = "Lower limit"
        '
        'tblpLower_limit
        '
        Me.tblpLower_limit.ColumnCount = 2
        Me.tblpLower_limit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLower_limit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_action, 0, 0)
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_qty, 0, 1)
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_alarm_code, 0, 2)
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_opc_record_link, 0, 3)
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_opc_set_value, 0, 4)
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_opc_record_link1, 0, 5)
        Me.tblpLower_limit.Controls.Add(Me.lblLower_limit_opc_set_value1, 0, 6)
        Me.tblpLower_limit.Controls.Add(Me.cbxLower_limit_action, 1, 0)
        Me.tblpLower_limit.Controls.Add(Me.cbxLower_limit_opc_record_link, 1, 3)
        Me.tblpLower_limit.Controls.Add(Me.cbxLower_limit_opc_record_link1, 1, 5)
        Me.tblpLower_limit.Controls.Add(Me.tbxLower_limit_opc_set_value1, 1, 6)
        Me.tblpLower_limit.Controls.Add(Me.tbxLower_limit_opc_set_value, 1, 4)
        Me.tblpLower_limit.Controls.Add(Me.nudLower_limit_qty, 1, 1)
        Me.tblpLower_limit.Controls.Add(Me.cbxLower_limit_alarm_code, 1, 2)
        Me.tblpLower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpLower_limit.Location = New System.Drawing.Point(3, 16)
        Me.tblpLower_limit.Name = "tblpLower_limit"
        Me.tblpLower_limit.RowCount = 8
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLower_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpLower_limit.Size = New System.Drawing.Size(413, 175)
        Me.tblpLower_limit.TabIndex = 0
        '
        'lblLower_limit_action
        '
        Me.lblLower_limit_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_action.Location = New System.Drawing.Point(3, 0)
        Me.lblLower_limit_action.Name = "lblLower_limit_action"
        Me.lblLower_limit_action.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_action.TabIndex = 0
        Me.lblLower_limit_action.Text = "Action:"
        Me.lblLower_limit_action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit_qty
        '
        Me.lblLower_limit_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_qty.Location = New System.Drawing.Point(3, 25)
        Me.lblLower_limit_qty.Name = "lblLower_limit_qty"
        Me.lblLower_limit_qty.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_qty.TabIndex = 1
        Me.lblLower_limit_qty.Text = "Quantity:"
        Me.lblLower_limit_qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit_alarm_code
        '
        Me.lblLower_limit_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_alarm_code.Location = New System.Drawing.Point(3, 50)
        Me.lblLower_limit_alarm_code.Name = "lblLower_limit_alarm_code"
        Me.lblLower_limit_alarm_code.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_alarm_code.TabIndex = 2
        Me.lblLower_limit_alarm_code.Text = "Alarm code:"
        Me.lblLower_limit_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit_opc_record_link
        '
        Me.lblLower_limit_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_opc_record_link.Location = New System.Drawing.Point(3, 75)
        Me.lblLower_limit_opc_record_link.Name = "lblLower_limit_opc_record_link"
        Me.lblLower_limit_opc_record_link.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_opc_record_link.TabIndex = 3
        Me.lblLower_limit_opc_record_link.Text = "OPC-Item 1:"
        Me.lblLower_limit_opc_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit_opc_set_value
        '
        Me.lblLower_limit_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_opc_set_value.Location = New System.Drawing.Point(3, 100)
        Me.lblLower_limit_opc_set_value.Name = "lblLower_limit_opc_set_value"
        Me.lblLower_limit_opc_set_value.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_opc_set_value.TabIndex = 4
        Me.lblLower_limit_opc_set_value.Text = "OPC-Value 1:"
        Me.lblLower_limit_opc_set_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit_opc_record_link1
        '
        Me.lblLower_limit_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_opc_record_link1.Location = New System.Drawing.Point(3, 125)
        Me.lblLower_limit_opc_record_link1.Name = "lblLower_limit_opc_record_link1"
        Me.lblLower_limit_opc_record_link1.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_opc_record_link1.TabIndex = 5
        Me.lblLower_limit_opc_record_link1.Text = "OPC-Item 2:"
        Me.lblLower_limit_opc_record_link1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_limit_opc_set_value1
        '
        Me.lblLower_limit_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_opc_set_value1.Location = New System.Drawing.Point(3, 150)
        Me.lblLower_limit_opc_set_value1.Name = "lblLower_limit_opc_set_value1"
        Me.lblLower_limit_opc_set_value1.Size = New System.Drawing.Size(200, 25)
        Me.lblLower_limit_opc_set_value1.TabIndex = 6
        Me.lblLower_limit_opc_set_value1.Text = "OPC-Value 2:"
        Me.lblLower_limit_opc_set_value1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxLower_limit_action
        '
        Me.cbxLower_limit_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_limit_action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_limit_action.FormattingEnabled = True
        Me.cbxLower_limit_action.Location = New System.Drawing.Point(209, 3)
        Me.cbxLower_limit_action.Name = "cbxLower_limit_action"
        Me.cbxLower_limit_action.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_limit_action.TabIndex = 28
        '
        'cbxLower_limit_opc_record_link
        '
        Me.cbxLower_limit_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_limit_opc_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_limit_opc_record_link.FormattingEnabled = True
        Me.cbxLower_limit_opc_record_link.Location = New System.Drawing.Point(209, 78)
        Me.cbxLower_limit_opc_record_link.Name = "cbxLower_limit_opc_record_link"
        Me.cbxLower_limit_opc_record_link.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_limit_opc_record_link.TabIndex = 31
        '
        'cbxLower_limit_opc_record_link1
        '
        Me.cbxLower_limit_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_limit_opc_record_link1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_limit_opc_record_link1.FormattingEnabled = True
        Me.cbxLower_limit_opc_record_link1.Location = New System.Drawing.Point(209, 128)
        Me.cbxLower_limit_opc_record_link1.Name = "cbxLower_limit_opc_record_link1"
        Me.cbxLower_limit_opc_record_link1.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_limit_opc_record_link1.TabIndex = 33
        '
        'tbxLower_limit_opc_set_value1
        '
        Me.tbxLower_limit_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_limit_opc_set_value1.Location = New System.Drawing.Point(209, 153)
        Me.tbxLower_limit_opc_set_value1.Name = "tbxLower_limit_opc_set_value1"
        Me.tbxLower_limit_opc_set_value1.Size = New System.Drawing.Size(201, 20)
        Me.tbxLower_limit_opc_set_value1.TabIndex = 34
        '
        'tbxLower_limit_opc_set_value
        '
        Me.tbxLower_limit_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxLower_limit_opc_set_value.Location = New System.Drawing.Point(209, 103)
        Me.tbxLower_limit_opc_set_value.Name = "tbxLower_limit_opc_set_value"
        Me.tbxLower_limit_opc_set_value.Size = New System.Drawing.Size(201, 20)
        Me.tbxLower_limit_opc_set_value.TabIndex = 32
        '
        'nudLower_limit_qty
        '
        Me.nudLower_limit_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudLower_limit_qty.Location = New System.Drawing.Point(209, 28)
        Me.nudLower_limit_qty.Name = "nudLower_limit_qty"
        Me.nudLower_limit_qty.Size = New System.Drawing.Size(201, 20)
        Me.nudLower_limit_qty.TabIndex = 29
        '
        'cbxLower_limit_alarm_code
        '
        Me.cbxLower_limit_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLower_limit_alarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLower_limit_alarm_code.FormattingEnabled = True
        Me.cbxLower_limit_alarm_code.Location = New System.Drawing.Point(209, 53)
        Me.cbxLower_limit_alarm_code.Name = "cbxLower_limit_alarm_code"
        Me.cbxLower_limit_alarm_code.Size = New System.Drawing.Size(201, 21)
        Me.cbxLower_limit_alarm_code.TabIndex = 30
        '
        'gbxUpper_alarm
        '
        Me.gbxUpper_alarm.Controls.Add(Me.tblpUpper_alarm)
        Me.gbxUpper_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxUpper_alarm.Location = New System.Drawing.Point(428, 3)
        Me.gbxUpper_alarm.Name = "gbxUpper_alarm"
        Me.gbxUpper_alarm.Size = New System.Drawing.Size(419, 194)
        Me.gbxUpper_alarm.TabIndex = 4
        Me.gbxUpper_alarm.TabStop = False
        Me.gbxUpper_alarm.Text = "Upper alarm"
        '
        'tblpUpper_alarm
        '
        Me.tblpUpper_alarm.ColumnCount = 2
        Me.tblpUpper_alarm.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpUpper_alarm.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_action, 0, 0)
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_qty, 0, 1)
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_alarm_code, 0, 2)
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_opc_record_link, 0, 3)
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_opc_set_value, 0, 4)
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_opc_record_link1, 0, 5)
        Me.tblpUpper_alarm.Controls.Add(Me.lblUpper_alarm_opc_set_value1, 0, 6)
        Me.tblpUpper_alarm.Controls.Add(Me.cbxUpper_alarm_action, 1, 0)
        Me.tblpUpper_alarm.Controls.Add(Me.cbxUpper_alarm_opc_record_link, 1, 3)
        Me.tblpUpper_alarm.Controls.Add(Me.cbxUpper_alarm_opc_record_link1, 1, 5)
        Me.tblpUpper_alarm.Controls.Add(Me.tbxUpper_alarm_opc_set_value1, 1, 6)
        Me.tblpUpper_alarm.Controls.Add(Me.tbxUpper_alarm_opc_set_value, 1, 4)
        Me.tblpUpper_alarm.Controls.Add(Me.nudUpper_alarm_qty, 1, 1)
        Me.tblpUpper_alarm.Controls.Add(Me.cbxUpper_alarm_alarm_code, 1, 2)
        Me.tblpUpper_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpUpper_alarm.Location = New System.Drawing.Point(3, 16)
        Me.tblpUpper_alarm.Name = "tblpUpper_alarm"
        Me.tblpUpper_alarm.RowCount = 8
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_alarm.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpUpper_alarm.Size = New System.Drawing.Size(413, 175)
        Me.tblpUpper_alarm.TabIndex = 0
        '
        'lblUpper_alarm_action
        '
        Me.lblUpper_alarm_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_action.Location = New System.Drawing.Point(3, 0)
        Me.lblUpper_alarm_action.Name = "lblUpper_alarm_action"
        Me.lblUpper_alarm_action.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_action.TabIndex = 0
        Me.lblUpper_alarm_action.Text = "Action:"
        Me.lblUpper_alarm_action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_qty
        '
        Me.lblUpper_alarm_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_qty.Location = New System.Drawing.Point(3, 25)
        Me.lblUpper_alarm_qty.Name = "lblUpper_alarm_qty"
        Me.lblUpper_alarm_qty.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_qty.TabIndex = 1
        Me.lblUpper_alarm_qty.Text = "Quantity:"
        Me.lblUpper_alarm_qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_alarm_code
        '
        Me.lblUpper_alarm_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_alarm_code.Location = New System.Drawing.Point(3, 50)
        Me.lblUpper_alarm_alarm_code.Name = "lblUpper_alarm_alarm_code"
        Me.lblUpper_alarm_alarm_code.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_alarm_code.TabIndex = 2
        Me.lblUpper_alarm_alarm_code.Text = "Alarm code:"
        Me.lblUpper_alarm_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_opc_record_link
        '
        Me.lblUpper_alarm_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_opc_record_link.Location = New System.Drawing.Point(3, 75)
        Me.lblUpper_alarm_opc_record_link.Name = "lblUpper_alarm_opc_record_link"
        Me.lblUpper_alarm_opc_record_link.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_opc_record_link.TabIndex = 3
        Me.lblUpper_alarm_opc_record_link.Text = "OPC-Item 1:"
        Me.lblUpper_alarm_opc_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_opc_set_value
        '
        Me.lblUpper_alarm_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_opc_set_value.Location = New System.Drawing.Point(3, 100)
        Me.lblUpper_alarm_opc_set_value.Name = "lblUpper_alarm_opc_set_value"
        Me.lblUpper_alarm_opc_set_value.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_opc_set_value.TabIndex = 4
        Me.lblUpper_alarm_opc_set_value.Text = "OPC-Value 1:"
        Me.lblUpper_alarm_opc_set_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_opc_record_link1
        '
        Me.lblUpper_alarm_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_opc_record_link1.Location = New System.Drawing.Point(3, 125)
        Me.lblUpper_alarm_opc_record_link1.Name = "lblUpper_alarm_opc_record_link1"
        Me.lblUpper_alarm_opc_record_link1.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_opc_record_link1.TabIndex = 5
        Me.lblUpper_alarm_opc_record_link1.Text = "OPC-Item 2:"
        Me.lblUpper_alarm_opc_record_link1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_opc_set_value1
        '
        Me.lblUpper_alarm_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_opc_set_value1.Location = New System.Drawing.Point(3, 150)
        Me.lblUpper_alarm_opc_set_value1.Name = "lblUpper_alarm_opc_set_value1"
        Me.lblUpper_alarm_opc_set_value1.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_alarm_opc_set_value1.TabIndex = 6
        Me.lblUpper_alarm_opc_set_value1.Text = "OPC-Value 2:"
        Me.lblUpper_alarm_opc_set_value1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUpper_alarm_action
        '
        Me.cbxUpper_alarm_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_alarm_action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_alarm_action.FormattingEnabled = True
        Me.cbxUpper_alarm_action.Location = New System.Drawing.Point(209, 3)
        Me.cbxUpper_alarm_action.Name = "cbxUpper_alarm_action"
        Me.cbxUpper_alarm_action.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_alarm_action.TabIndex = 21
        '
        'cbxUpper_alarm_opc_record_link
        '
        Me.cbxUpper_alarm_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_alarm_opc_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_alarm_opc_record_link.FormattingEnabled = True
        Me.cbxUpper_alarm_opc_record_link.Location = New System.Drawing.Point(209, 78)
        Me.cbxUpper_alarm_opc_record_link.Name = "cbxUpper_alarm_opc_record_link"
        Me.cbxUpper_alarm_opc_record_link.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_alarm_opc_record_link.TabIndex = 24
        '
        'cbxUpper_alarm_opc_record_link1
        '
        Me.cbxUpper_alarm_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_alarm_opc_record_link1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_alarm_opc_record_link1.FormattingEnabled = True
        Me.cbxUpper_alarm_opc_record_link1.Location = New System.Drawing.Point(209, 128)
        Me.cbxUpper_alarm_opc_record_link1.Name = "cbxUpper_alarm_opc_record_link1"
        Me.cbxUpper_alarm_opc_record_link1.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_alarm_opc_record_link1.TabIndex = 26
        '
        'tbxUpper_alarm_opc_set_value1
        '
        Me.tbxUpper_alarm_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_alarm_opc_set_value1.Location = New System.Drawing.Point(209, 153)
        Me.tbxUpper_alarm_opc_set_value1.Name = "tbxUpper_alarm_opc_set_value1"
        Me.tbxUpper_alarm_opc_set_value1.Size = New System.Drawing.Size(201, 20)
        Me.tbxUpper_alarm_opc_set_value1.TabIndex = 27
        '
        'tbxUpper_alarm_opc_set_value
        '
        Me.tbxUpper_alarm_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_alarm_opc_set_value.Location = New System.Drawing.Point(209, 103)
        Me.tbxUpper_alarm_opc_set_value.Name = "tbxUpper_alarm_opc_set_value"
        Me.tbxUpper_alarm_opc_set_value.Size = New System.Drawing.Size(201, 20)
        Me.tbxUpper_alarm_opc_set_value.TabIndex = 25
        '
        'nudUpper_alarm_qty
        '
        Me.nudUpper_alarm_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudUpper_alarm_qty.Location = New System.Drawing.Point(209, 28)
        Me.nudUpper_alarm_qty.Name = "nudUpper_alarm_qty"
        Me.nudUpper_alarm_qty.Size = New System.Drawing.Size(201, 20)
        Me.nudUpper_alarm_qty.TabIndex = 22
        '
        'cbxUpper_alarm_alarm_code
        '
        Me.cbxUpper_alarm_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_alarm_alarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_alarm_alarm_code.FormattingEnabled = True
        Me.cbxUpper_alarm_alarm_code.Location = New System.Drawing.Point(209, 53)
        Me.cbxUpper_alarm_alarm_code.Name = "cbxUpper_alarm_alarm_code"
        Me.cbxUpper_alarm_alarm_code.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_alarm_alarm_code.TabIndex = 23
        '
        'gbxUpper_limit
        '
        Me.gbxUpper_limit.Controls.Add(Me.tblpUpper_limit)
        Me.gbxUpper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxUpper_limit.Location = New System.Drawing.Point(3, 3)
        Me.gbxUpper_limit.Name = "gbxUpper_limit"
        Me.gbxUpper_limit.Size = New System.Drawing.Size(419, 194)
        Me.gbxUpper_limit.TabIndex = 0
        Me.gbxUpper_limit.TabStop = False
        Me.gbxUpper_limit.Text = "Upper limit"
        '
        'tblpUpper_limit
        '
        Me.tblpUpper_limit.ColumnCount = 2
        Me.tblpUpper_limit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpUpper_limit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_action, 0, 0)
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_qty, 0, 1)
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_alarm_code, 0, 2)
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_opc_record_link, 0, 3)
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_opc_set_value, 0, 4)
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_opc_record_link1, 0, 5)
        Me.tblpUpper_limit.Controls.Add(Me.lblUpper_limit_opc_set_value1, 0, 6)
        Me.tblpUpper_limit.Controls.Add(Me.cbxUpper_limit_action, 1, 0)
        Me.tblpUpper_limit.Controls.Add(Me.cbxUpper_limit_opc_record_link, 1, 3)
        Me.tblpUpper_limit.Controls.Add(Me.cbxUpper_limit_opc_record_link1, 1, 5)
        Me.tblpUpper_limit.Controls.Add(Me.tbxUpper_limit_opc_set_value1, 1, 6)
        Me.tblpUpper_limit.Controls.Add(Me.tbxUpper_limit_opc_set_value, 1, 4)
        Me.tblpUpper_limit.Controls.Add(Me.nudUpper_limit_qty, 1, 1)
        Me.tblpUpper_limit.Controls.Add(Me.cbxUpper_limit_alarm_code, 1, 2)
        Me.tblpUpper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpUpper_limit.Location = New System.Drawing.Point(3, 16)
        Me.tblpUpper_limit.Name = "tblpUpper_limit"
        Me.tblpUpper_limit.RowCount = 8
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUpper_limit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpUpper_limit.Size = New System.Drawing.Size(413, 175)
        Me.tblpUpper_limit.TabIndex = 0
        '
        'lblUpper_limit_action
        '
        Me.lblUpper_limit_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_action.Location = New System.Drawing.Point(3, 0)
        Me.lblUpper_limit_action.Name = "lblUpper_limit_action"
        Me.lblUpper_limit_action.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_action.TabIndex = 0
        Me.lblUpper_limit_action.Text = "Action:"
        Me.lblUpper_limit_action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_qty
        '
        Me.lblUpper_limit_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_qty.Location = New System.Drawing.Point(3, 25)
        Me.lblUpper_limit_qty.Name = "lblUpper_limit_qty"
        Me.lblUpper_limit_qty.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_qty.TabIndex = 1
        Me.lblUpper_limit_qty.Text = "Quantity:"
        Me.lblUpper_limit_qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_alarm_code
        '
        Me.lblUpper_limit_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_alarm_code.Location = New System.Drawing.Point(3, 50)
        Me.lblUpper_limit_alarm_code.Name = "lblUpper_limit_alarm_code"
        Me.lblUpper_limit_alarm_code.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_alarm_code.TabIndex = 2
        Me.lblUpper_limit_alarm_code.Text = "Alarm code:"
        Me.lblUpper_limit_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_opc_record_link
        '
        Me.lblUpper_limit_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_opc_record_link.Location = New System.Drawing.Point(3, 75)
        Me.lblUpper_limit_opc_record_link.Name = "lblUpper_limit_opc_record_link"
        Me.lblUpper_limit_opc_record_link.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_opc_record_link.TabIndex = 3
        Me.lblUpper_limit_opc_record_link.Text = "OPC-Item 1:"
        Me.lblUpper_limit_opc_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_opc_set_value
        '
        Me.lblUpper_limit_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_opc_set_value.Location = New System.Drawing.Point(3, 100)
        Me.lblUpper_limit_opc_set_value.Name = "lblUpper_limit_opc_set_value"
        Me.lblUpper_limit_opc_set_value.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_opc_set_value.TabIndex = 4
        Me.lblUpper_limit_opc_set_value.Text = "OPC-Value 1:"
        Me.lblUpper_limit_opc_set_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_opc_record_link1
        '
        Me.lblUpper_limit_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_opc_record_link1.Location = New System.Drawing.Point(3, 125)
        Me.lblUpper_limit_opc_record_link1.Name = "lblUpper_limit_opc_record_link1"
        Me.lblUpper_limit_opc_record_link1.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_opc_record_link1.TabIndex = 5
        Me.lblUpper_limit_opc_record_link1.Text = "OPC-Item 2:"
        Me.lblUpper_limit_opc_record_link1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_opc_set_value1
        '
        Me.lblUpper_limit_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_opc_set_value1.Location = New System.Drawing.Point(3, 150)
        Me.lblUpper_limit_opc_set_value1.Name = "lblUpper_limit_opc_set_value1"
        Me.lblUpper_limit_opc_set_value1.Size = New System.Drawing.Size(200, 25)
        Me.lblUpper_limit_opc_set_value1.TabIndex = 6
        Me.lblUpper_limit_opc_set_value1.Text = "OPC-Value 2:"
        Me.lblUpper_limit_opc_set_value1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUpper_limit_action
        '
        Me.cbxUpper_limit_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_limit_action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_limit_action.FormattingEnabled = True
        Me.cbxUpper_limit_action.Location = New System.Drawing.Point(209, 3)
        Me.cbxUpper_limit_action.Name = "cbxUpper_limit_action"
        Me.cbxUpper_limit_action.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_limit_action.TabIndex = 15
        '
        'cbxUpper_limit_opc_record_link
        '
        Me.cbxUpper_limit_opc_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_limit_opc_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_limit_opc_record_link.FormattingEnabled = True
        Me.cbxUpper_limit_opc_record_link.Location = New System.Drawing.Point(209, 78)
        Me.cbxUpper_limit_opc_record_link.Name = "cbxUpper_limit_opc_record_link"
        Me.cbxUpper_limit_opc_record_link.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_limit_opc_record_link.TabIndex = 22
        '
        'cbxUpper_limit_opc_record_link1
        '
        Me.cbxUpper_limit_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_limit_opc_record_link1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_limit_opc_record_link1.FormattingEnabled = True
        Me.cbxUpper_limit_opc_record_link1.Location = New System.Drawing.Point(209, 128)
        Me.cbxUpper_limit_opc_record_link1.Name = "cbxUpper_limit_opc_record_link1"
        Me.cbxUpper_limit_opc_record_link1.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_limit_opc_record_link1.TabIndex = 19
        '
        'tbxUpper_limit_opc_set_value1
        '
        Me.tbxUpper_limit_opc_set_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_limit_opc_set_value1.Location = New System.Drawing.Point(209, 153)
        Me.tbxUpper_limit_opc_set_value1.Name = "tbxUpper_limit_opc_set_value1"
        Me.tbxUpper_limit_opc_set_value1.Size = New System.Drawing.Size(201, 20)
        Me.tbxUpper_limit_opc_set_value1.TabIndex = 20
        '
        'tbxUpper_limit_opc_set_value
        '
        Me.tbxUpper_limit_opc_set_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxUpper_limit_opc_set_value.Location = New System.Drawing.Point(209, 103)
        Me.tbxUpper_limit_opc_set_value.Name = "tbxUpper_limit_opc_set_value"
        Me.tbxUpper_limit_opc_set_value.Size = New System.Drawing.Size(201, 20)
        Me.tbxUpper_limit_opc_set_value.TabIndex = 18
        '
        'nudUpper_limit_qty
        '
        Me.nudUpper_limit_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudUpper_limit_qty.Location = New System.Drawing.Point(209, 28)
        Me.nudUpper_limit_qty.Name = "nudUpper_limit_qty"
        Me.nudUpper_limit_qty.Size = New System.Drawing.Size(201, 20)
        Me.nudUpper_limit_qty.TabIndex = 16
        '
        'cbxUpper_limit_alarm_code
        '
        Me.cbxUpper_limit_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpper_limit_alarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUpper_limit_alarm_code.FormattingEnabled = True
        Me.cbxUpper_limit_alarm_code.Location = New System.Drawing.Point(209, 53)
        Me.cbxUpper_limit_alarm_code.Name = "cbxUpper_limit_alarm_code"
        Me.cbxUpper_limit_alarm_code.Size = New System.Drawing.Size(201, 21)
        Me.cbxUpper_limit_alarm_code.TabIndex = 17
        '
        'gbxCpk_values
        '
        Me.tblpLimits_layout.SetColumnSpan(Me.gbxCpk_values, 2)
        Me.gbxCpk_values.Controls.Add(Me.tblpCpk_values)
        Me.gbxCpk_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxCpk_values.Location = New System.Drawing.Point(3, 403)
        Me.gbxCpk_values.Name = "gbxCpk_values"
        Me.gbxCpk_values.Size = New System.Drawing.Size(844, 153)
        Me.gbxCpk_values.TabIndex = 8
        Me.gbxCpk_values.TabStop = False
        Me.gbxCpk_values.Text = "Process capability index"
        '
        'tblpCpk_values
        '
        Me.tblpCpk_values.ColumnCount = 4
        Me.tblpCpk_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpCpk_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpCpk_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpCpk_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpCpk_values.Controls.Add(Me.tbxCpk_limit, 1, 3)
        Me.tblpCpk_values.Controls.Add(Me.lblCpk_limit, 0, 3)
        Me.tblpCpk_values.Controls.Add(Me.lblCpk_record_link, 0, 2)
        Me.tblpCpk_values.Controls.Add(Me.lblCpk_max_queue, 0, 1)
        Me.tblpCpk_values.Controls.Add(Me.lblCpk_min_queue, 0, 0)
        Me.tblpCpk_values.Controls.Add(Me.cbxCpk_record_link, 1, 2)
        Me.tblpCpk_values.Controls.Add(Me.nudCpk_max_queue, 1, 1)
        Me.tblpCpk_values.Controls.Add(Me.nudCpk_min_queue, 1, 0)
        Me.tblpCpk_values.Controls.Add(Me.lblCpk_alarm_code, 0, 4)
        Me.tblpCpk_values.Controls.Add(Me.lblCp_record_link, 2, 0)
        Me.tblpCpk_values.Controls.Add(Me.lblCp_limit, 2, 1)
        Me.tblpCpk_values.Controls.Add(Me.lblCp_alarm_code, 2, 2)
        Me.tblpCpk_values.Controls.Add(Me.cbxCpk_alarm_code, 1, 4)
        Me.tblpCpk_values.Controls.Add(Me.cbxCp_record_link, 3, 0)
        Me.tblpCpk_values.Controls.Add(Me.cbxCp_alarm_code, 3, 2)
        Me.tblpCpk_values.Controls.Add(Me.tbxCp_limit, 3, 1)
        Me.tblpCpk_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpCpk_values.Location = New System.Drawing.Point(3, 16)
        Me.tblpCpk_values.Name = "tblpCpk_values"
        Me.tblpCpk_values.RowCount = 6
        Me.tblpCpk_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpCpk_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpCpk_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpCpk_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpCpk_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpCpk_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpCpk_values.Size = New System.Drawing.Size(838, 134)
        Me.tblpCpk_values.TabIndex = 7
        '
        'tbxCpk_limit
        '
        Me.tbxCpk_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCpk_limit.Location = New System.Drawing.Point(212, 78)
        Me.tbxCpk_limit.Name = "tbxCpk_limit"
        Me.tbxCpk_limit.Size = New System.Drawing.Size(203, 20)
        Me.tbxCpk_limit.TabIndex = 45
        '
        'lblCpk_limit
        '
        Me.lblCpk_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCpk_limit.Location = New System.Drawing.Point(3, 75)
        Me.lblCpk_limit.Name = "lblCpk_limit"
        Me.lblCpk_limit.Size = New System.Drawing.Size(203, 25)
        Me.lblCpk_limit.TabIndex = 7
        Me.lblCpk_limit.Text = "Cpk Limit:"
        Me.lblCpk_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCpk_record_link
        '
        Me.lblCpk_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCpk_record_link.Location = New System.Drawing.Point(3, 50)
        Me.lblCpk_record_link.Name = "lblCpk_record_link"
        Me.lblCpk_record_link.Size = New System.Drawing.Size(203, 25)
        Me.lblCpk_record_link.TabIndex = 0
        Me.lblCpk_record_link.Text = "Cpk Process Value:"
        Me.lblCpk_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCpk_max_queue
        '
        Me.lblCpk_max_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCpk_max_queue.Location = New System.Drawing.Point(3, 25)
        Me.lblCpk_max_queue.Name = "lblCpk_max_queue"
        Me.lblCpk_max_queue.Size = New System.Drawing.Size(203, 25)
        Me.lblCpk_max_queue.TabIndex = 1
        Me.lblCpk_max_queue.Text = "Maximum sample size:"
        Me.lblCpk_max_queue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCpk_min_queue
        '
        Me.lblCpk_min_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCpk_min_queue.Location = New System.Drawing.Point(3, 0)
        Me.lblCpk_min_queue.Name = "lblCpk_min_queue"
        Me.lblCpk_min_queue.Size = New System.Drawing.Size(203, 25)
        Me.lblCpk_min_queue.TabIndex = 2
        Me.lblCpk_min_queue.Text = "Minimum sample size:"
        Me.lblCpk_min_queue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxCpk_record_link
        '
        Me.cbxCpk_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCpk_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCpk_record_link.FormattingEnabled = True
        Me.cbxCpk_record_link.Location = New System.Drawing.Point(212, 53)
        Me.cbxCpk_record_link.Name = "cbxCpk_record_link"
        Me.cbxCpk_record_link.Size = New System.Drawing.Size(203, 21)
        Me.cbxCpk_record_link.TabIndex = 44
        '
        'nudCpk_max_queue
        '
        Me.nudCpk_max_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudCpk_max_queue.Location = New System.Drawing.Point(212, 28)
        Me.nudCpk_max_queue.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudCpk_max_queue.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudCpk_max_queue.Name = "nudCpk_max_queue"
        Me.nudCpk_max_queue.Size = New System.Drawing.Size(203, 20)
        Me.nudCpk_max_queue.TabIndex = 43
        Me.nudCpk_max_queue.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'nudCpk_min_queue
        '
        Me.nudCpk_min_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudCpk_min_queue.Location = New System.Drawing.Point(212, 3)
        Me.nudCpk_min_queue.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudCpk_min_queue.Name = "nudCpk_min_queue"
        Me.nudCpk_min_queue.Size = New System.Drawing.Size(203, 20)
        Me.nudCpk_min_queue.TabIndex = 42
        Me.nudCpk_min_queue.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblCpk_alarm_code
        '
        Me.lblCpk_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCpk_alarm_code.Location = New System.Drawing.Point(3, 100)
        Me.lblCpk_alarm_code.Name = "lblCpk_alarm_code"
        Me.lblCpk_alarm_code.Size = New System.Drawing.Size(203, 25)
        Me.lblCpk_alarm_code.TabIndex = 9
        Me.lblCpk_alarm_code.Text = "Cpk Alarm:"
        Me.lblCpk_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCp_record_link
        '
        Me.lblCp_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCp_record_link.Location = New System.Drawing.Point(421, 0)
        Me.lblCp_record_link.Name = "lblCp_record_link"
        Me.lblCp_record_link.Size = New System.Drawing.Size(203, 25)
        Me.lblCp_record_link.TabIndex = 10
        Me.lblCp_record_link.Text = "Cp Process Value:"
        Me.lblCp_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCp_limit
        '
        Me.lblCp_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCp_limit.Location = New System.Drawing.Point(421, 25)
        Me.lblCp_limit.Name = "lblCp_limit"
        Me.lblCp_limit.Size = New System.Drawing.Size(203, 25)
        Me.lblCp_limit.TabIndex = 11
        Me.lblCp_limit.Text = "Cp Limit:"
        Me.lblCp_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCp_alarm_code
        '
        Me.lblCp_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCp_alarm_code.Location = New System.Drawing.Point(421, 50)
        Me.lblCp_alarm_code.Name = "lblCp_alarm_code"
        Me.lblCp_alarm_code.Size = New System.Drawing.Size(203, 25)
        Me.lblCp_alarm_code.TabIndex = 12
        Me.lblCp_alarm_code.Text = "Cp Alarm:"
        Me.lblCp_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxCpk_alarm_code
        '
        Me.cbxCpk_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCpk_alarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCpk_alarm_code.FormattingEnabled = True
        Me.cbxCpk_alarm_code.Location = New System.Drawing.Point(212, 103)
        Me.cbxCpk_alarm_code.Name = "cbxCpk_alarm_code"
        Me.cbxCpk_alarm_code.Size = New System.Drawing.Size(203, 21)
        Me.cbxCpk_alarm_code.TabIndex = 46
        '
        'cbxCp_record_link
        '
        Me.cbxCp_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCp_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCp_record_link.FormattingEnabled = True
        Me.cbxCp_record_link.Location = New System.Drawing.Point(630, 3)
        Me.cbxCp_record_link.Name = "cbxCp_record_link"
        Me.cbxCp_record_link.Size = New System.Drawing.Size(205, 21)
        Me.cbxCp_record_link.TabIndex = 47
        '
        'cbxCp_alarm_code
        '
        Me.cbxCp_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCp_alarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCp_alarm_code.FormattingEnabled = True
        Me.cbxCp_alarm_code.Location = New System.Drawing.Point(630, 53)
        Me.cbxCp_alarm_code.Name = "cbxCp_alarm_code"
        Me.cbxCp_alarm_code.Size = New System.Drawing.Size(205, 21)
        Me.cbxCp_alarm_code.TabIndex = 49
        '
        'tbxCp_limit
        '
        Me.tbxCp_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCp_limit.Location = New System.Drawing.Point(630, 28)
        Me.tbxCp_limit.Name = "tbxCp_limit"
        Me.tbxCp_limit.Size = New System.Drawing.Size(205, 20)
        Me.tbxCp_limit.TabIndex = 48
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(550, 737)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 18
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(631, 737)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 17
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(712, 737)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 16
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(793, 737)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 15
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(7, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(856, 41)
        Me.gpbHeader.TabIndex = 157
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'ucProcess_value_limits_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Name = "ucProcess_value_limits_admin"
        Me.Size = New System.Drawing.Size(871, 768)
        Me.tcMain.ResumeLayout(False)
        Me.tabpConditions.ResumeLayout(False)
        Me.tblpConditions.ResumeLayout(False)
        Me.tblpConditions.PerformLayout()
        CType(Me.ceLower_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceLower_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUpper_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMin_time_between_alarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUpper_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLimits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLimits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpLimits.ResumeLayout(False)
        Me.tblpLimits_layout.ResumeLayout(False)
        Me.gbxLower_alarm.ResumeLayout(False)
        Me.tblpLower_alarm.ResumeLayout(False)
        Me.tblpLower_alarm.PerformLayout()
        CType(Me.nudLower_alarm_qty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxLower_limit.ResumeLayout(False)
        Me.tblpLower_limit.ResumeLayout(False)
        Me.tblpLower_limit.PerformLayout()
        CType(Me.nudLower_limit_qty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxUpper_alarm.ResumeLayout(False)
        Me.tblpUpper_alarm.ResumeLayout(False)
        Me.tblpUpper_alarm.PerformLayout()
        CType(Me.nudUpper_alarm_qty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxUpper_limit.ResumeLayout(False)
        Me.tblpUpper_limit.ResumeLayout(False)
        Me.tblpUpper_limit.PerformLayout()
        CType(Me.nudUpper_limit_qty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxCpk_values.ResumeLayout(False)
        Me.tblpCpk_values.ResumeLayout(False)
        Me.tblpCpk_values.PerformLayout()
        CType(Me.nudCpk_max_queue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCpk_min_queue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
