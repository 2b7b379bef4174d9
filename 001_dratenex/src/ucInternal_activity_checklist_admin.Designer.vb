Partial Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.gbxChecklist = New System.Windows.Forms.GroupBox
        Me.cbxChecklist = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnSave_as_checklist = New System.Windows.Forms.Button
        Me.btnEdit_checklist = New System.Windows.Forms.Button
        Me.lblChecklist = New System.Windows.Forms.Label
        Me.btnDelete_checklist = New System.Windows.Forms.Button
        Me.btnCreate_checklist = New System.Windows.Forms.Button
        Me.gbxLines = New System.Windows.Forms.GroupBox
        Me.tcLines = New System.Windows.Forms.TabControl
        Me.tbpMain_lines = New System.Windows.Forms.TabPage
        Me.tblpLines = New System.Windows.Forms.TableLayoutPanel
        Me.lblAllow_user_input = New System.Windows.Forms.Label
        Me.lblForce_comment = New System.Windows.Forms.Label
        Me.lblQuery = New System.Windows.Forms.Label
        Me.tbxQuery = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.tbxNote = New System.Windows.Forms.TextBox
        Me.lblRow_number = New System.Windows.Forms.Label
        Me.tbxRow_number = New System.Windows.Forms.TextBox
        Me.cbxInput_type = New System.Windows.Forms.ComboBox
        Me.lblInput_type = New System.Windows.Forms.Label
        Me.lblShow_pdf = New System.Windows.Forms.Label
        Me.cbxShow_pdf = New System.Windows.Forms.CheckBox
        Me.lblDeviation_text = New System.Windows.Forms.Label
        Me.lblPdf = New System.Windows.Forms.Label
        Me.tbxDeviation_text = New System.Windows.Forms.TextBox
        Me.pnlPDF = New System.Windows.Forms.Panel
        Me.lblVerify_with = New System.Windows.Forms.Label
        Me.cbxVerify_with = New System.Windows.Forms.ComboBox
        Me.tcValue_selection = New System.Windows.Forms.TabControl
        Me.tpInput = New System.Windows.Forms.TabPage
        Me.tblpInput = New System.Windows.Forms.TableLayoutPanel
        Me.lblSql_query = New System.Windows.Forms.Label
        Me.lblValue_calculation = New System.Windows.Forms.Label
        Me.cbxValue_calculation = New System.Windows.Forms.ComboBox
        Me.cbxLimits_process_value_group = New System.Windows.Forms.ComboBox
        Me.lblScan_directory = New System.Windows.Forms.Label
        Me.lblUpper_limit = New System.Windows.Forms.Label
        Me.tbxUpper_limit = New System.Windows.Forms.TextBox
        Me.lblUpper_reasonable_limit = New System.Windows.Forms.Label
        Me.tbxUpper_reasonable_limit = New System.Windows.Forms.TextBox
        Me.tbxScan_directory = New DevExpress.XtraEditors.ButtonEdit
        Me.lblFile_pattern = New System.Windows.Forms.Label
        Me.tbxFile_pattern = New System.Windows.Forms.TextBox
        Me.lblIgnore_limit_color = New System.Windows.Forms.Label
        Me.cbxIgnore_limit_color = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.cmbSql_queries = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnSql = New System.Windows.Forms.Button
        Me.lblLimit_process_value_group = New System.Windows.Forms.Label
        Me.lblList = New System.Windows.Forms.Label
        Me.cmbList = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblValue_unit = New System.Windows.Forms.Label
        Me.tbxValue_unit = New System.Windows.Forms.TextBox
        Me.lblLower_reasonable_limit = New System.Windows.Forms.Label
        Me.tbxLower_reasonable_limit = New System.Windows.Forms.TextBox
        Me.lblLower_limit = New System.Windows.Forms.Label
        Me.tbxLower_limit = New System.Windows.Forms.TextBox
        Me.lblNominal_value = New System.Windows.Forms.Label
        Me.tbxNominal_value = New System.Windows.Forms.TextBox
        Me.lblUpper_control_limit = New System.Windows.Forms.Label
        Me.lblLower_control_limit = New System.Windows.Forms.Label
        Me.txtUpper_control_limit = New System.Windows.Forms.TextBox
        Me.txtLower_control_limit = New System.Windows.Forms.TextBox
        Me.chkHidden = New System.Windows.Forms.CheckBox
        Me.lblHidden = New System.Windows.Forms.Label
        Me.cbUse_input_verification = New System.Windows.Forms.CheckBox
        Me.cbInput_verification_source = New System.Windows.Forms.ComboBox
        Me.lblUse_input_verification_header = New System.Windows.Forms.Label
        Me.lblInput_verification_source_header = New System.Windows.Forms.Label
        Me.tpStandard_value = New System.Windows.Forms.TabPage
        Me.tblpStandard_value = New System.Windows.Forms.TableLayoutPanel
        Me.lblStandard_value_type = New System.Windows.Forms.Label
        Me.lblRow_1 = New System.Windows.Forms.Label
        Me.lblRow_2 = New System.Windows.Forms.Label
        Me.lblProcess_value_group = New System.Windows.Forms.Label
        Me.cbxStandard_value_type = New System.Windows.Forms.ComboBox
        Me.cbxRow_1 = New System.Windows.Forms.ComboBox
        Me.cbxRow_2 = New System.Windows.Forms.ComboBox
        Me.cbxProcess_value_group = New System.Windows.Forms.ComboBox
        Me.cbxLock_after_standard_value = New System.Windows.Forms.CheckBox
        Me.tpFrom_parts = New System.Windows.Forms.TabPage
        Me.tblpFrom_parts = New System.Windows.Forms.TableLayoutPanel
        Me.lblParts_upper_reasonable_limit = New DevExpress.XtraEditors.LabelControl
        Me.lblParts_upper_limit = New DevExpress.XtraEditors.LabelControl
        Me.lblParts_nominal_limit = New DevExpress.XtraEditors.LabelControl
        Me.lblParts_lower_limit = New DevExpress.XtraEditors.LabelControl
        Me.lblParts_lower_reasonable_limit = New DevExpress.XtraEditors.LabelControl
        Me.cbeParts_upper_reasonable_limit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbeParts_upper_limit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbeParts_nominal_limit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbeParts_lower_limit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbeParts_lower_reasonable_limit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cbxUpdate_pdf = New System.Windows.Forms.CheckBox
        Me.lblUpdate_pdf = New System.Windows.Forms.Label
        Me.cbxForce_comment = New System.Windows.Forms.CheckBox
        Me.cbxEnable_outside_limit = New System.Windows.Forms.CheckBox
        Me.lblEnable_outside_limit = New System.Windows.Forms.Label
        Me.cbxAllow_user_input = New System.Windows.Forms.CheckBox
        Me.lblUse_output_from_row = New System.Windows.Forms.Label
        Me.cbxUse_output_data_from_row = New System.Windows.Forms.CheckBox
        Me.cbxLock_if_out_of_value = New System.Windows.Forms.CheckBox
        Me.lblLock_if_out_of_value = New System.Windows.Forms.Label
        Me.chkPart_unique = New System.Windows.Forms.CheckBox
        Me.lblPart_unique = New System.Windows.Forms.Label
        Me.lblUse_reasonable_limit_as_deviation = New System.Windows.Forms.Label
        Me.cbxUse_reasonable_limit_as_deviation = New System.Windows.Forms.CheckBox
        Me.tbpConditions = New System.Windows.Forms.TabPage
        Me.tblpConditions = New System.Windows.Forms.TableLayoutPanel
        Me.cbMaterialFilterUseRegex = New System.Windows.Forms.CheckBox
        Me.txtMaterialFilter = New System.Windows.Forms.TextBox
        Me.lblMaterialFilter = New System.Windows.Forms.Label
        Me.lblFrequency_offset = New System.Windows.Forms.Label
        Me.lblUse_conditions = New System.Windows.Forms.Label
        Me.lblCondition_machine_id = New System.Windows.Forms.Label
        Me.lblCondition_part_no = New System.Windows.Forms.Label
        Me.lblCondition_part_type = New System.Windows.Forms.Label
        Me.lblCondition_tool_id = New System.Windows.Forms.Label
        Me.lblCondition_op_number = New System.Windows.Forms.Label
        Me.cbxUse_conditions = New System.Windows.Forms.CheckBox
        Me.cmbCondition_part_no = New System.Windows.Forms.ComboBox
        Me.cmbCondition_part_type = New System.Windows.Forms.ComboBox
        Me.cmbCondition_tool_id = New System.Windows.Forms.ComboBox
        Me.tbxCondition_op_number = New System.Windows.Forms.TextBox
        Me.lblUse_multiple_conditions = New System.Windows.Forms.Label
        Me.lblMulti_condition_machine_id = New System.Windows.Forms.Label
        Me.lblMulti_condition_part_number = New System.Windows.Forms.Label
        Me.lblMulti_condition_part_type = New System.Windows.Forms.Label
        Me.lblMulti_condition_tool_id = New System.Windows.Forms.Label
        Me.cbxUse_multi_condition = New System.Windows.Forms.CheckBox
        Me.cmbMulti_condition_machines = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cmbMulti_condition_part_no = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cmbMulti_condition_part_type = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cmbMulti_condition_tool_id = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cmbCondition_machine_id = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cbxUse_frequency = New System.Windows.Forms.CheckBox
        Me.lblUse_frequency = New System.Windows.Forms.Label
        Me.seFrequency = New DevExpress.XtraEditors.SpinEdit
        Me.lblFrequency = New System.Windows.Forms.Label
        Me.seFrequency_offset = New DevExpress.XtraEditors.SpinEdit
        Me.lblFrom_part_info = New DevExpress.XtraEditors.LabelControl
        Me.cbeCondition_from_part_info = New DevExpress.XtraEditors.ComboBoxEdit
        Me.teCondition_from_part_info = New DevExpress.XtraEditors.TextEdit
        Me.tbpOutput_from_row = New System.Windows.Forms.TabPage
        Me.tblpOutput_row = New System.Windows.Forms.TableLayoutPanel
        Me.gbxOutput_row_yes = New System.Windows.Forms.GroupBox
        Me.tblpOutput_on_yes = New System.Windows.Forms.TableLayoutPanel
        Me.lblQuantity_to_create_yes = New System.Windows.Forms.Label
        Me.lblActivity_to_create_yes = New System.Windows.Forms.Label
        Me.lblOutput_on_yes_action_list = New System.Windows.Forms.Label
        Me.beOutput_on_yes_output_folder = New DevExpress.XtraEditors.ButtonEdit
        Me.lblOutput_on_yes_output_folder = New System.Windows.Forms.Label
        Me.lblOutput_on_yes_mail_address = New System.Windows.Forms.Label
        Me.lblOutput_on_yes_email_header = New System.Windows.Forms.Label
        Me.lblOutput_on_yes_email_message = New System.Windows.Forms.Label
        Me.lblOutput_on_yes_operator_message = New System.Windows.Forms.Label
        Me.lblOutput_on_yes_finish_activity = New System.Windows.Forms.Label
        Me.tbxOutput_on_yes_email_address = New System.Windows.Forms.TextBox
        Me.tbxOutput_on_yes_email_header = New System.Windows.Forms.TextBox
        Me.tbxOutput_on_yes_email_message = New System.Windows.Forms.TextBox
        Me.tbxOutput_on_yes_operator_message = New System.Windows.Forms.TextBox
        Me.cbxOutput_on_yes_finish_activity = New System.Windows.Forms.CheckBox
        Me.cbeOutput_on_yes_action_list = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbActivity_to_create_yes = New DevExpress.XtraEditors.ComboBoxEdit
        Me.seQuantity_to_create_yes = New DevExpress.XtraEditors.SpinEdit
        Me.gbxOutput_row_no = New System.Windows.Forms.GroupBox
        Me.tblpOutput_on_no = New System.Windows.Forms.TableLayoutPanel
        Me.lblQuantity_to_create_no = New System.Windows.Forms.Label
        Me.lblActivity_to_create_no = New System.Windows.Forms.Label
        Me.lblOutput_on_no_action_list = New System.Windows.Forms.Label
        Me.beOutput_on_no_output_folder = New DevExpress.XtraEditors.ButtonEdit
        Me.lblOutput_on_no_output_folder = New System.Windows.Forms.Label
        Me.lblOutput_on_no_email_address = New System.Windows.Forms.Label
        Me.lblOutput_on_no_email_header = New System.Windows.Forms.Label
        Me.lblOutput_on_no_email_message = New System.Windows.Forms.Label
        Me.lblOutput_on_no_operator_message = New System.Windows.Forms.Label
        Me.lblOutput_on_no_finish_activity = New System.Windows.Forms.Label
        Me.tbxOutput_on_no_operator_message = New System.Windows.Forms.TextBox
        Me.tbxOutput_on_no_email_message = New System.Windows.Forms.TextBox
        Me.tbxOutput_on_no_email_header = New System.Windows.Forms.TextBox
        Me.tbxOutput_on_no_email_address = New System.Windows.Forms.TextBox
        Me.cbxOutput_on_no_finish_activity = New System.Windows.Forms.CheckBox
        Me.cbeOutput_on_no_action_list = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbActivity_to_create_no = New DevExpress.XtraEditors.ComboBoxEdit
        Me.seQuantity_to_create_no = New DevExpress.XtraEditors.SpinEdit
        Me.tpOther = New System.Windows.Forms.TabPage
        Me.tlpOther = New System.Windows.Forms.TableLayoutPanel
        Me.cbeMeasurement_method = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblMeasurement_method = New System.Windows.Forms.Label
        Me.lblUpdate_pallet_flag = New DevExpress.XtraEditors.LabelControl
        Me.lblUpdate_pallet_flag_field = New DevExpress.XtraEditors.LabelControl
        Me.ceUpdate_pallet_flag = New DevExpress.XtraEditors.CheckEdit
        Me.cbeUpdate_pallet_flag_field = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkSkip_create_on_activity_create = New DevExpress.XtraEditors.CheckEdit
        Me.lblSkip_create_on_activity_create = New DevExpress.XtraEditors.LabelControl
        Me.txtMeasureposition = New System.Windows.Forms.TextBox
        Me.lblMeasure_position = New System.Windows.Forms.Label
        Me.txtDrawingnumber = New System.Windows.Forms.TextBox
        Me.lblDrawing_number = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnSave_new = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btDelete = New System.Windows.Forms.Button
        Me.gcLines = New DevExpress.XtraGrid.GridControl
        Me.gvLines = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.folderBehaviorManager = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.bgwLoadChecklistLines = New System.ComponentModel.BackgroundWorker
        Me.gbxChecklist.SuspendLayout()
        CType(Me.cbxChecklist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxLines.SuspendLayout()
        Me.tcLines.SuspendLayout()
        Me.tbpMain_lines.SuspendLayout()
        Me.tblpLines.SuspendLayout()
        Me.tcValue_selection.SuspendLayout()
        Me.tpInput.SuspendLayout()
        Me.tblpInput.SuspendLayout()
        CType(Me.tbxScan_directory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.cmbSql_queries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpStandard_value.SuspendLayout()
        Me.tblpStandard_value.SuspendLayout()
        Me.tpFrom_parts.SuspendLayout()
        Me.tblpFrom_parts.SuspendLayout()
        CType(Me.cbeParts_upper_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeParts_upper_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeParts_nominal_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeParts_lower_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeParts_lower_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpConditions.SuspendLayout()
        Me.tblpConditions.SuspendLayout()
        CType(Me.cmbMulti_condition_machines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMulti_condition_part_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMulti_condition_part_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMulti_condition_tool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCondition_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seFrequency_offset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeCondition_from_part_info.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teCondition_from_part_info.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpOutput_from_row.SuspendLayout()
        Me.tblpOutput_row.SuspendLayout()
        Me.gbxOutput_row_yes.SuspendLayout()
        Me.tblpOutput_on_yes.SuspendLayout()
        CType(Me.beOutput_on_yes_output_folder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeOutput_on_yes_action_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbActivity_to_create_yes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seQuantity_to_create_yes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxOutput_row_no.SuspendLayout()
        Me.tblpOutput_on_no.SuspendLayout()
        CType(Me.beOutput_on_no_output_folder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeOutput_on_no_action_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbActivity_to_create_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seQuantity_to_create_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpOther.SuspendLayout()
        Me.tlpOther.SuspendLayout()
        CType(Me.cbeMeasurement_method.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUpdate_pallet_flag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeUpdate_pallet_flag_field.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSkip_create_on_activity_create.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.folderBehaviorManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxChecklist
        '
        Me.gbxChecklist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxChecklist.Controls.Add(Me.cbxChecklist)
        Me.gbxChecklist.Controls.Add(Me.btnSave_as_checklist)
        Me.gbxChecklist.Controls.Add(Me.btnEdit_checklist)
        Me.gbxChecklist.Controls.Add(Me.lblChecklist)
        Me.gbxChecklist.Controls.Add(Me.btnDelete_checklist)
        Me.gbxChecklist.Controls.Add(Me.btnCreate_checklist)
        Me.gbxChecklist.Location = New System.Drawing.Point(3, 3)
        Me.gbxChecklist.Name = "gbxChecklist"
        Me.gbxChecklist.Size = New System.Drawing.Size(1018, 55)
        Me.gbxChecklist.TabIndex = 0
        Me.gbxChecklist.TabStop = False
        Me.gbxChecklist.Text = "Checklist"
        '
        'cbxChecklist
        '
        Me.cbxChecklist.Location = New System.Drawing.Point(112, 19)
        Me.cbxChecklist.Name = "cbxChecklist"
        Me.cbxChecklist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxChecklist.Properties.NullText = ""
        Me.cbxChecklist.Properties.PopupSizeable = False
        Me.cbxChecklist.Properties.PopupView = Me.GridView1
        Me.cbxChecklist.Size = New System.Drawing.Size(338, 20)
        Me.cbxChecklist.TabIndex = 40
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'btnSave_as_checklist
        '
        Me.btnSave_as_checklist.Location = New System.Drawing.Point(699, 17)
        Me.btnSave_as_checklist.Name = "btnSave_as_checklist"
        Me.btnSave_as_checklist.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_as_checklist.TabIndex = 5
        Me.btnSave_as_checklist.Text = "Save as"
        Me.btnSave_as_checklist.UseVisualStyleBackColor = True
        '
        'btnEdit_checklist
        '
        Me.btnEdit_checklist.Location = New System.Drawing.Point(618, 17)
        Me.btnEdit_checklist.Name = "btnEdit_checklist"
        Me.btnEdit_checklist.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_checklist.TabIndex = 4
        Me.btnEdit_checklist.Text = "Edit"
        Me.btnEdit_checklist.UseVisualStyleBackColor = True
        '
        'lblChecklist
        '
        Me.lblChecklist.Location = New System.Drawing.Point(3, 17)
        Me.lblChecklist.Name = "lblChecklist"
        Me.lblChecklist.Size = New System.Drawing.Size(100, 23)
        Me.lblChecklist.TabIndex = 3
        Me.lblChecklist.Text = "Checklist:"
        Me.lblChecklist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnDelete_checklist
        '
        Me.btnDelete_checklist.Location = New System.Drawing.Point(537, 17)
        Me.btnDelete_checklist.Name = "btnDelete_checklist"
        Me.btnDelete_checklist.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete_checklist.TabIndex = 2
        Me.btnDelete_checklist.Text = "Delete"
        Me.btnDelete_checklist.UseVisualStyleBackColor = True
        '
        'btnCreate_checklist
        '
        Me.btnCreate_checklist.Location = New System.Drawing.Point(456, 17)
        Me.btnCreate_checklist.Name = "btnCreate_checklist"
        Me.btnCreate_checklist.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate_checklist.TabIndex = 1
        Me.btnCreate_checklist.Text = "Create"
        Me.btnCreate_checklist.UseVisualStyleBackColor = True
        '
        'gbxLines
        '
        Me.gbxLines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxLines.Controls.Add(Me.tcLines)
        Me.gbxLines.Controls.Add(Me.btnSave)
        Me.gbxLines.Controls.Add(Me.btnSave_new)
        Me.gbxLines.Controls.Add(Me.btnEdit)
        Me.gbxLines.Controls.Add(Me.btDelete)
        Me.gbxLines.Controls.Add(Me.gcLines)
        Me.gbxLines.Location = New System.Drawing.Point(3, 64)
        Me.gbxLines.Name = "gbxLines"
        Me.gbxLines.Size = New System.Drawing.Size(1018, 701)
        Me.gbxLines.TabIndex = 1
        Me.gbxLines.TabStop = False
        Me.gbxLines.Text = "Lines"
        '
        'tcLines
        '
        Me.tcLines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcLines.Controls.Add(Me.tbpMain_lines)
        Me.tcLines.Controls.Add(Me.tbpConditions)
        Me.tcLines.Controls.Add(Me.tbpOutput_from_row)
        Me.tcLines.Controls.Add(Me.tpOther)
        Me.tcLines.Location = New System.Drawing.Point(6, 19)
        Me.tcLines.Name = "tcLines"
        Me.tcLines.SelectedIndex = 0
        Me.tcLines.Size = New System.Drawing.Size(1006, 356)
        Me.tcLines.TabIndex = 17
        '
        'tbpMain_lines
        '
        Me.tbpMain_lines.Controls.Add(Me.tblpLines)
        Me.tbpMain_lines.Location = New System.Drawing.Point(4, 22)
        Me.tbpMain_lines.Name = "tbpMain_lines"
        Me.tbpMain_lines.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpMain_lines.Size = New System.Drawing.Size(998, 330)
        Me.tbpMain_lines.TabIndex = 0
        Me.tbpMain_lines.Text = "Basic value"
        Me.tbpMain_lines.UseVisualStyleBackColor = True
        '
        'tblpLines
        '
        Me.tblpLines.ColumnCount = 8
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 121.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 161.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.tblpLines.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.0!))
        Me.tblpLines.Controls.Add(Me.lblAllow_user_input, 0, 9)
        Me.tblpLines.Controls.Add(Me.lblForce_comment, 0, 8)
        Me.tblpLines.Controls.Add(Me.lblQuery, 0, 0)
        Me.tblpLines.Controls.Add(Me.tbxQuery, 1, 0)
        Me.tblpLines.Controls.Add(Me.lblNote, 0, 1)
        Me.tblpLines.Controls.Add(Me.tbxNote, 1, 1)
        Me.tblpLines.Controls.Add(Me.lblRow_number, 0, 2)
        Me.tblpLines.Controls.Add(Me.tbxRow_number, 1, 2)
        Me.tblpLines.Controls.Add(Me.cbxInput_type, 1, 3)
        Me.tblpLines.Controls.Add(Me.lblInput_type, 0, 3)
        Me.tblpLines.Controls.Add(Me.lblShow_pdf, 0, 7)
        Me.tblpLines.Controls.Add(Me.cbxShow_pdf, 1, 7)
        Me.tblpLines.Controls.Add(Me.lblDeviation_text, 0, 6)
        Me.tblpLines.Controls.Add(Me.lblPdf, 0, 5)
        Me.tblpLines.Controls.Add(Me.tbxDeviation_text, 1, 6)
        Me.tblpLines.Controls.Add(Me.pnlPDF, 1, 5)
        Me.tblpLines.Controls.Add(Me.lblVerify_with, 0, 4)
        Me.tblpLines.Controls.Add(Me.cbxVerify_with, 1, 4)
        Me.tblpLines.Controls.Add(Me.tcValue_selection, 6, 0)
        Me.tblpLines.Controls.Add(Me.cbxUpdate_pdf, 3, 7)
        Me.tblpLines.Controls.Add(Me.lblUpdate_pdf, 2, 7)
        Me.tblpLines.Controls.Add(Me.cbxForce_comment, 1, 8)
        Me.tblpLines.Controls.Add(Me.cbxEnable_outside_limit, 3, 8)
        Me.tblpLines.Controls.Add(Me.lblEnable_outside_limit, 2, 8)
        Me.tblpLines.Controls.Add(Me.cbxAllow_user_input, 1, 9)
        Me.tblpLines.Controls.Add(Me.lblUse_output_from_row, 2, 9)
        Me.tblpLines.Controls.Add(Me.cbxUse_output_data_from_row, 3, 9)
        Me.tblpLines.Controls.Add(Me.cbxLock_if_out_of_value, 5, 7)
        Me.tblpLines.Controls.Add(Me.lblLock_if_out_of_value, 4, 7)
        Me.tblpLines.Controls.Add(Me.chkPart_unique, 5, 8)
        Me.tblpLines.Controls.Add(Me.lblPart_unique, 4, 8)
        Me.tblpLines.Controls.Add(Me.lblUse_reasonable_limit_as_deviation, 4, 9)
        Me.tblpLines.Controls.Add(Me.cbxUse_reasonable_limit_as_deviation, 5, 9)
        Me.tblpLines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpLines.Location = New System.Drawing.Point(3, 3)
        Me.tblpLines.Name = "tblpLines"
        Me.tblpLines.RowCount = 10
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpLines.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tblpLines.Size = New System.Drawing.Size(992, 324)
        Me.tblpLines.TabIndex = 16
        '
        'lblAllow_user_input
        '
        Me.lblAllow_user_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAllow_user_input.Location = New System.Drawing.Point(3, 292)
        Me.lblAllow_user_input.Name = "lblAllow_user_input"
        Me.lblAllow_user_input.Size = New System.Drawing.Size(115, 32)
        Me.lblAllow_user_input.TabIndex = 33
        Me.lblAllow_user_input.Text = "Allow user input"
        Me.lblAllow_user_input.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblForce_comment
        '
        Me.lblForce_comment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblForce_comment.Location = New System.Drawing.Point(3, 246)
        Me.lblForce_comment.Name = "lblForce_comment"
        Me.lblForce_comment.Size = New System.Drawing.Size(115, 46)
        Me.lblForce_comment.TabIndex = 32
        Me.lblForce_comment.Text = "Force comment"
        Me.lblForce_comment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQuery
        '
        Me.lblQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuery.Location = New System.Drawing.Point(3, 0)
        Me.lblQuery.Name = "lblQuery"
        Me.lblQuery.Size = New System.Drawing.Size(115, 30)
        Me.lblQuery.TabIndex = 2
        Me.lblQuery.Text = "Query:"
        Me.lblQuery.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxQuery
        '
        Me.tblpLines.SetColumnSpan(Me.tbxQuery, 5)
        Me.tbxQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxQuery.Location = New System.Drawing.Point(124, 3)
        Me.tbxQuery.MaxLength = 499
        Me.tbxQuery.Name = "tbxQuery"
        Me.tbxQuery.Size = New System.Drawing.Size(333, 20)
        Me.tbxQuery.TabIndex = 1
        '
        'lblNote
        '
        Me.lblNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNote.Location = New System.Drawing.Point(3, 30)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(115, 30)
        Me.lblNote.TabIndex = 5
        Me.lblNote.Text = "Note:"
        Me.lblNote.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxNote
        '
        Me.tblpLines.SetColumnSpan(Me.tbxNote, 5)
        Me.tbxNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxNote.Location = New System.Drawing.Point(124, 33)
        Me.tbxNote.MaxLength = 499
        Me.tbxNote.Name = "tbxNote"
        Me.tbxNote.Size = New System.Drawing.Size(333, 20)
        Me.tbxNote.TabIndex = 3
        '
        'lblRow_number
        '
        Me.lblRow_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRow_number.Location = New System.Drawing.Point(3, 60)
        Me.lblRow_number.Name = "lblRow_number"
        Me.lblRow_number.Size = New System.Drawing.Size(115, 30)
        Me.lblRow_number.TabIndex = 6
        Me.lblRow_number.Text = "Row number:"
        Me.lblRow_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxRow_number
        '
        Me.tblpLines.SetColumnSpan(Me.tbxRow_number, 5)
        Me.tbxRow_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxRow_number.Location = New System.Drawing.Point(124, 63)
        Me.tbxRow_number.MaxLength = 10
        Me.tbxRow_number.Name = "tbxRow_number"
        Me.tbxRow_number.Size = New System.Drawing.Size(333, 20)
        Me.tbxRow_number.TabIndex = 4
        '
        'cbxInput_type
        '
        Me.tblpLines.SetColumnSpan(Me.cbxInput_type, 5)
        Me.cbxInput_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxInput_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxInput_type.FormattingEnabled = True
        Me.cbxInput_type.Location = New System.Drawing.Point(124, 93)
        Me.cbxInput_type.Name = "cbxInput_type"
        Me.cbxInput_type.Size = New System.Drawing.Size(333, 21)
        Me.cbxInput_type.TabIndex = 7
        '
        'lblInput_type
        '
        Me.lblInput_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInput_type.Location = New System.Drawing.Point(3, 90)
        Me.lblInput_type.Name = "lblInput_type"
        Me.lblInput_type.Size = New System.Drawing.Size(115, 30)
        Me.lblInput_type.TabIndex = 8
        Me.lblInput_type.Text = "Input type:"
        Me.lblInput_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShow_pdf
        '
        Me.lblShow_pdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShow_pdf.Location = New System.Drawing.Point(3, 210)
        Me.lblShow_pdf.Name = "lblShow_pdf"
        Me.lblShow_pdf.Size = New System.Drawing.Size(115, 36)
        Me.lblShow_pdf.TabIndex = 18
        Me.lblShow_pdf.Text = "Force show PDF:"
        Me.lblShow_pdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxShow_pdf
        '
        Me.cbxShow_pdf.AutoSize = True
        Me.cbxShow_pdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxShow_pdf.Location = New System.Drawing.Point(124, 213)
        Me.cbxShow_pdf.Name = "cbxShow_pdf"
        Me.cbxShow_pdf.Size = New System.Drawing.Size(17, 30)
        Me.cbxShow_pdf.TabIndex = 19
        Me.cbxShow_pdf.UseVisualStyleBackColor = True
        '
        'lblDeviation_text
        '
        Me.lblDeviation_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDeviation_text.Location = New System.Drawing.Point(3, 180)
        Me.lblDeviation_text.Name = "lblDeviation_text"
        Me.lblDeviation_text.Size = New System.Drawing.Size(115, 30)
        Me.lblDeviation_text.TabIndex = 16
        Me.lblDeviation_text.Text = "Deviation text:"
        Me.lblDeviation_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPdf
        '
        Me.lblPdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPdf.Location = New System.Drawing.Point(3, 150)
        Me.lblPdf.Name = "lblPdf"
        Me.lblPdf.Size = New System.Drawing.Size(115, 30)
        Me.lblPdf.TabIndex = 15
        Me.lblPdf.Text = "PDF:"
        Me.lblPdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxDeviation_text
        '
        Me.tblpLines.SetColumnSpan(Me.tbxDeviation_text, 5)
        Me.tbxDeviation_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxDeviation_text.Location = New System.Drawing.Point(124, 183)
        Me.tbxDeviation_text.MaxLength = 199
        Me.tbxDeviation_text.Name = "tbxDeviation_text"
        Me.tbxDeviation_text.Size = New System.Drawing.Size(333, 20)
        Me.tbxDeviation_text.TabIndex = 17
        '
        'pnlPDF
        '
        Me.tblpLines.SetColumnSpan(Me.pnlPDF, 5)
        Me.pnlPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPDF.Location = New System.Drawing.Point(124, 153)
        Me.pnlPDF.Name = "pnlPDF"
        Me.pnlPDF.Size = New System.Drawing.Size(333, 24)
        Me.pnlPDF.TabIndex = 14
        '
        'lblVerify_with
        '
        Me.lblVerify_with.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVerify_with.Location = New System.Drawing.Point(3, 120)
        Me.lblVerify_with.Name = "lblVerify_with"
        Me.lblVerify_with.Size = New System.Drawing.Size(115, 30)
        Me.lblVerify_with.TabIndex = 20
        Me.lblVerify_with.Text = "Verify with:"
        Me.lblVerify_with.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxVerify_with
        '
        Me.tblpLines.SetColumnSpan(Me.cbxVerify_with, 5)
        Me.cbxVerify_with.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxVerify_with.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxVerify_with.FormattingEnabled = True
        Me.cbxVerify_with.Location = New System.Drawing.Point(124, 123)
        Me.cbxVerify_with.Name = "cbxVerify_with"
        Me.cbxVerify_with.Size = New System.Drawing.Size(333, 21)
        Me.cbxVerify_with.TabIndex = 21
        '
        'tcValue_selection
        '
        Me.tblpLines.SetColumnSpan(Me.tcValue_selection, 2)
        Me.tcValue_selection.Controls.Add(Me.tpInput)
        Me.tcValue_selection.Controls.Add(Me.tpStandard_value)
        Me.tcValue_selection.Controls.Add(Me.tpFrom_parts)
        Me.tcValue_selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcValue_selection.Location = New System.Drawing.Point(463, 3)
        Me.tcValue_selection.Name = "tcValue_selection"
        Me.tblpLines.SetRowSpan(Me.tcValue_selection, 10)
        Me.tcValue_selection.SelectedIndex = 0
        Me.tcValue_selection.Size = New System.Drawing.Size(526, 318)
        Me.tcValue_selection.TabIndex = 22
        '
        'tpInput
        '
        Me.tpInput.Controls.Add(Me.tblpInput)
        Me.tpInput.Location = New System.Drawing.Point(4, 22)
        Me.tpInput.Name = "tpInput"
        Me.tpInput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInput.Size = New System.Drawing.Size(518, 292)
        Me.tpInput.TabIndex = 0
        Me.tpInput.Text = "Input"
        Me.tpInput.UseVisualStyleBackColor = True
        '
        'tblpInput
        '
        Me.tblpInput.ColumnCount = 4
        Me.tblpInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.76687!))
        Me.tblpInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.06339!))
        Me.tblpInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.01636!))
        Me.tblpInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.15337!))
        Me.tblpInput.Controls.Add(Me.lblSql_query, 2, 5)
        Me.tblpInput.Controls.Add(Me.lblValue_calculation, 2, 0)
        Me.tblpInput.Controls.Add(Me.cbxValue_calculation, 3, 0)
        Me.tblpInput.Controls.Add(Me.cbxLimits_process_value_group, 3, 1)
        Me.tblpInput.Controls.Add(Me.lblScan_directory, 2, 3)
        Me.tblpInput.Controls.Add(Me.lblUpper_limit, 0, 1)
        Me.tblpInput.Controls.Add(Me.tbxUpper_limit, 1, 1)
        Me.tblpInput.Controls.Add(Me.lblUpper_reasonable_limit, 0, 0)
        Me.tblpInput.Controls.Add(Me.tbxUpper_reasonable_limit, 1, 0)
        Me.tblpInput.Controls.Add(Me.tbxScan_directory, 3, 3)
        Me.tblpInput.Controls.Add(Me.lblFile_pattern, 2, 4)
        Me.tblpInput.Controls.Add(Me.tbxFile_pattern, 3, 4)
        Me.tblpInput.Controls.Add(Me.lblIgnore_limit_color, 2, 2)
        Me.tblpInput.Controls.Add(Me.cbxIgnore_limit_color, 3, 2)
        Me.tblpInput.Controls.Add(Me.TableLayoutPanel1, 3, 5)
        Me.tblpInput.Controls.Add(Me.lblLimit_process_value_group, 2, 1)
        Me.tblpInput.Controls.Add(Me.lblList, 0, 8)
        Me.tblpInput.Controls.Add(Me.cmbList, 1, 8)
        Me.tblpInput.Controls.Add(Me.lblValue_unit, 0, 7)
        Me.tblpInput.Controls.Add(Me.tbxValue_unit, 1, 7)
        Me.tblpInput.Controls.Add(Me.lblLower_reasonable_limit, 0, 6)
        Me.tblpInput.Controls.Add(Me.tbxLower_reasonable_limit, 1, 6)
        Me.tblpInput.Controls.Add(Me.lblLower_limit, 0, 5)
        Me.tblpInput.Controls.Add(Me.tbxLower_limit, 1, 5)
        Me.tblpInput.Controls.Add(Me.lblNominal_value, 0, 3)
        Me.tblpInput.Controls.Add(Me.tbxNominal_value, 1, 3)
        Me.tblpInput.Controls.Add(Me.lblUpper_control_limit, 0, 2)
        Me.tblpInput.Controls.Add(Me.lblLower_control_limit, 0, 4)
        Me.tblpInput.Controls.Add(Me.txtUpper_control_limit, 1, 2)
        Me.tblpInput.Controls.Add(Me.txtLower_control_limit, 1, 4)
        Me.tblpInput.Controls.Add(Me.chkHidden, 3, 6)
        Me.tblpInput.Controls.Add(Me.lblHidden, 2, 6)
        Me.tblpInput.Controls.Add(Me.cbUse_input_verification, 3, 7)
        Me.tblpInput.Controls.Add(Me.cbInput_verification_source, 3, 8)
        Me.tblpInput.Controls.Add(Me.lblUse_input_verification_header, 2, 7)
        Me.tblpInput.Controls.Add(Me.lblInput_verification_source_header, 2, 8)
        Me.tblpInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInput.Location = New System.Drawing.Point(3, 3)
        Me.tblpInput.Name = "tblpInput"
        Me.tblpInput.RowCount = 10
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInput.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInput.Size = New System.Drawing.Size(512, 286)
        Me.tblpInput.TabIndex = 12
        '
        'lblSql_query
        '
        Me.lblSql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSql_query.Location = New System.Drawing.Point(241, 150)
        Me.lblSql_query.Name = "lblSql_query"
        Me.lblSql_query.Size = New System.Drawing.Size(137, 30)
        Me.lblSql_query.TabIndex = 32
        Me.lblSql_query.Text = "SQL query"
        Me.lblSql_query.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValue_calculation
        '
        Me.lblValue_calculation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_calculation.Location = New System.Drawing.Point(241, 0)
        Me.lblValue_calculation.Name = "lblValue_calculation"
        Me.lblValue_calculation.Size = New System.Drawing.Size(137, 30)
        Me.lblValue_calculation.TabIndex = 12
        Me.lblValue_calculation.Text = "Value calculation:"
        Me.lblValue_calculation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxValue_calculation
        '
        Me.cbxValue_calculation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxValue_calculation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxValue_calculation.FormattingEnabled = True
        Me.cbxValue_calculation.Location = New System.Drawing.Point(384, 3)
        Me.cbxValue_calculation.Name = "cbxValue_calculation"
        Me.cbxValue_calculation.Size = New System.Drawing.Size(125, 21)
        Me.cbxValue_calculation.TabIndex = 15
        '
        'cbxLimits_process_value_group
        '
        Me.cbxLimits_process_value_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLimits_process_value_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLimits_process_value_group.FormattingEnabled = True
        Me.cbxLimits_process_value_group.Location = New System.Drawing.Point(384, 33)
        Me.cbxLimits_process_value_group.Name = "cbxLimits_process_value_group"
        Me.cbxLimits_process_value_group.Size = New System.Drawing.Size(125, 21)
        Me.cbxLimits_process_value_group.TabIndex = 16
        '
        'lblScan_directory
        '
        Me.lblScan_directory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan_directory.Location = New System.Drawing.Point(241, 90)
        Me.lblScan_directory.Name = "lblScan_directory"
        Me.lblScan_directory.Size = New System.Drawing.Size(137, 30)
        Me.lblScan_directory.TabIndex = 18
        Me.lblScan_directory.Text = "Scan directory:"
        Me.lblScan_directory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit
        '
        Me.lblUpper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit.Location = New System.Drawing.Point(3, 30)
        Me.lblUpper_limit.Name = "lblUpper_limit"
        Me.lblUpper_limit.Size = New System.Drawing.Size(125, 30)
        Me.lblUpper_limit.TabIndex = 1
        Me.lblUpper_limit.Text = "Upper limit:"
        Me.lblUpper_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxUpper_limit
        '
        Me.tbxUpper_limit.Location = New System.Drawing.Point(134, 33)
        Me.tbxUpper_limit.MaxLength = 20
        Me.tbxUpper_limit.Name = "tbxUpper_limit"
        Me.tbxUpper_limit.Size = New System.Drawing.Size(101, 20)
        Me.tbxUpper_limit.TabIndex = 7
        '
        'lblUpper_reasonable_limit
        '
        Me.lblUpper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_reasonable_limit.Location = New System.Drawing.Point(3, 0)
        Me.lblUpper_reasonable_limit.Name = "lblUpper_reasonable_limit"
        Me.lblUpper_reasonable_limit.Size = New System.Drawing.Size(125, 30)
        Me.lblUpper_reasonable_limit.TabIndex = 3
        Me.lblUpper_reasonable_limit.Text = "Upper reasonable limit:"
        Me.lblUpper_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxUpper_reasonable_limit
        '
        Me.tbxUpper_reasonable_limit.Location = New System.Drawing.Point(134, 3)
        Me.tbxUpper_reasonable_limit.MaxLength = 20
        Me.tbxUpper_reasonable_limit.Name = "tbxUpper_reasonable_limit"
        Me.tbxUpper_reasonable_limit.Size = New System.Drawing.Size(101, 20)
        Me.tbxUpper_reasonable_limit.TabIndex = 6
        '
        'tbxScan_directory
        '
        Me.tbxScan_directory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxScan_directory.Location = New System.Drawing.Point(384, 93)
        Me.tbxScan_directory.Name = "tbxScan_directory"
        Me.tbxScan_directory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.tbxScan_directory.Size = New System.Drawing.Size(125, 20)
        Me.tbxScan_directory.TabIndex = 18
        '
        'lblFile_pattern
        '
        Me.lblFile_pattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFile_pattern.Location = New System.Drawing.Point(241, 120)
        Me.lblFile_pattern.Name = "lblFile_pattern"
        Me.lblFile_pattern.Size = New System.Drawing.Size(137, 30)
        Me.lblFile_pattern.TabIndex = 22
        Me.lblFile_pattern.Text = "File pattern:"
        Me.lblFile_pattern.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxFile_pattern
        '
        Me.tbxFile_pattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxFile_pattern.Location = New System.Drawing.Point(384, 123)
        Me.tbxFile_pattern.Name = "tbxFile_pattern"
        Me.tbxFile_pattern.Size = New System.Drawing.Size(125, 20)
        Me.tbxFile_pattern.TabIndex = 19
        '
        'lblIgnore_limit_color
        '
        Me.lblIgnore_limit_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIgnore_limit_color.Location = New System.Drawing.Point(241, 60)
        Me.lblIgnore_limit_color.Name = "lblIgnore_limit_color"
        Me.lblIgnore_limit_color.Size = New System.Drawing.Size(137, 30)
        Me.lblIgnore_limit_color.TabIndex = 26
        Me.lblIgnore_limit_color.Text = "Ignore limit color:"
        Me.lblIgnore_limit_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxIgnore_limit_color
        '
        Me.cbxIgnore_limit_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxIgnore_limit_color.Location = New System.Drawing.Point(384, 63)
        Me.cbxIgnore_limit_color.Name = "cbxIgnore_limit_color"
        Me.cbxIgnore_limit_color.Size = New System.Drawing.Size(125, 24)
        Me.cbxIgnore_limit_color.TabIndex = 17
        Me.cbxIgnore_limit_color.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.86614!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.13386!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmbSql_queries, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSql, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(384, 153)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(125, 24)
        Me.TableLayoutPanel1.TabIndex = 31
        '
        'cmbSql_queries
        '
        Me.cmbSql_queries.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSql_queries.Enabled = False
        Me.cmbSql_queries.Location = New System.Drawing.Point(3, 3)
        Me.cmbSql_queries.Name = "cmbSql_queries"
        Me.cmbSql_queries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSql_queries.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSql_queries.Size = New System.Drawing.Size(82, 20)
        Me.cmbSql_queries.TabIndex = 20
        '
        'btnSql
        '
        Me.btnSql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSql.Enabled = False
        Me.btnSql.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSql.Location = New System.Drawing.Point(91, 3)
        Me.btnSql.Name = "btnSql"
        Me.btnSql.Size = New System.Drawing.Size(31, 18)
        Me.btnSql.TabIndex = 21
        Me.btnSql.Text = "· · · "
        Me.btnSql.UseVisualStyleBackColor = True
        '
        'lblLimit_process_value_group
        '
        Me.lblLimit_process_value_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimit_process_value_group.Location = New System.Drawing.Point(241, 30)
        Me.lblLimit_process_value_group.Name = "lblLimit_process_value_group"
        Me.lblLimit_process_value_group.Size = New System.Drawing.Size(137, 30)
        Me.lblLimit_process_value_group.TabIndex = 16
        Me.lblLimit_process_value_group.Text = "Process group:"
        Me.lblLimit_process_value_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblList
        '
        Me.lblList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblList.Location = New System.Drawing.Point(3, 240)
        Me.lblList.Name = "lblList"
        Me.lblList.Size = New System.Drawing.Size(125, 30)
        Me.lblList.TabIndex = 33
        Me.lblList.Text = "List:"
        Me.lblList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbList
        '
        Me.cmbList.Enabled = False
        Me.cmbList.Location = New System.Drawing.Point(134, 243)
        Me.cmbList.Name = "cmbList"
        Me.cmbList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbList.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbList.Size = New System.Drawing.Size(101, 20)
        Me.cmbList.TabIndex = 14
        '
        'lblValue_unit
        '
        Me.lblValue_unit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_unit.Location = New System.Drawing.Point(3, 210)
        Me.lblValue_unit.Name = "lblValue_unit"
        Me.lblValue_unit.Size = New System.Drawing.Size(125, 30)
        Me.lblValue_unit.TabIndex = 5
        Me.lblValue_unit.Text = "Unit:"
        Me.lblValue_unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxValue_unit
        '
        Me.tbxValue_unit.Location = New System.Drawing.Point(134, 213)
        Me.tbxValue_unit.MaxLength = 10
        Me.tbxValue_unit.Name = "tbxValue_unit"
        Me.tbxValue_unit.Size = New System.Drawing.Size(101, 20)
        Me.tbxValue_unit.TabIndex = 13
        '
        'lblLower_reasonable_limit
        '
        Me.lblLower_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_reasonable_limit.Location = New System.Drawing.Point(3, 180)
        Me.lblLower_reasonable_limit.Name = "lblLower_reasonable_limit"
        Me.lblLower_reasonable_limit.Size = New System.Drawing.Size(125, 30)
        Me.lblLower_reasonable_limit.TabIndex = 4
        Me.lblLower_reasonable_limit.Text = "Lower reasonable limit:"
        Me.lblLower_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxLower_reasonable_limit
        '
        Me.tbxLower_reasonable_limit.Location = New System.Drawing.Point(134, 183)
        Me.tbxLower_reasonable_limit.MaxLength = 20
        Me.tbxLower_reasonable_limit.Name = "tbxLower_reasonable_limit"
        Me.tbxLower_reasonable_limit.Size = New System.Drawing.Size(101, 20)
        Me.tbxLower_reasonable_limit.TabIndex = 12
        '
        'lblLower_limit
        '
        Me.lblLower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit.Location = New System.Drawing.Point(3, 150)
        Me.lblLower_limit.Name = "lblLower_limit"
        Me.lblLower_limit.Size = New System.Drawing.Size(125, 30)
        Me.lblLower_limit.TabIndex = 2
        Me.lblLower_limit.Text = "Lower limit:"
        Me.lblLower_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxLower_limit
        '
        Me.tbxLower_limit.Location = New System.Drawing.Point(134, 153)
        Me.tbxLower_limit.MaxLength = 20
        Me.tbxLower_limit.Name = "tbxLower_limit"
        Me.tbxLower_limit.Size = New System.Drawing.Size(101, 20)
        Me.tbxLower_limit.TabIndex = 11
        '
        'lblNominal_value
        '
        Me.lblNominal_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNominal_value.Location = New System.Drawing.Point(3, 90)
        Me.lblNominal_value.Name = "lblNominal_value"
        Me.lblNominal_value.Size = New System.Drawing.Size(125, 30)
        Me.lblNominal_value.TabIndex = 0
        Me.lblNominal_value.Text = "Nominal value:"
        Me.lblNominal_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxNominal_value
        '
        Me.tbxNominal_value.Location = New System.Drawing.Point(134, 93)
        Me.tbxNominal_value.MaxLength = 20
        Me.tbxNominal_value.Name = "tbxNominal_value"
        Me.tbxNominal_value.Size = New System.Drawing.Size(101, 20)
        Me.tbxNominal_value.TabIndex = 9
        '
        'lblUpper_control_limit
        '
        Me.lblUpper_control_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_control_limit.Location = New System.Drawing.Point(3, 60)
        Me.lblUpper_control_limit.Name = "lblUpper_control_limit"
        Me.lblUpper_control_limit.Size = New System.Drawing.Size(125, 30)
        Me.lblUpper_control_limit.TabIndex = 34
        Me.lblUpper_control_limit.Text = "Upper control limit"
        Me.lblUpper_control_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLower_control_limit
        '
        Me.lblLower_control_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_control_limit.Location = New System.Drawing.Point(3, 120)
        Me.lblLower_control_limit.Name = "lblLower_control_limit"
        Me.lblLower_control_limit.Size = New System.Drawing.Size(125, 30)
        Me.lblLower_control_limit.TabIndex = 35
        Me.lblLower_control_limit.Text = "Lower control limit"
        Me.lblLower_control_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpper_control_limit
        '
        Me.txtUpper_control_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUpper_control_limit.Location = New System.Drawing.Point(134, 63)
        Me.txtUpper_control_limit.Name = "txtUpper_control_limit"
        Me.txtUpper_control_limit.Size = New System.Drawing.Size(101, 20)
        Me.txtUpper_control_limit.TabIndex = 8
        '
        'txtLower_control_limit
        '
        Me.txtLower_control_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLower_control_limit.Location = New System.Drawing.Point(134, 123)
        Me.txtLower_control_limit.Name = "txtLower_control_limit"
        Me.txtLower_control_limit.Size = New System.Drawing.Size(101, 20)
        Me.txtLower_control_limit.TabIndex = 10
        '
        'chkHidden
        '
        Me.chkHidden.AutoSize = True
        Me.chkHidden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkHidden.Location = New System.Drawing.Point(384, 183)
        Me.chkHidden.Name = "chkHidden"
        Me.chkHidden.Size = New System.Drawing.Size(125, 24)
        Me.chkHidden.TabIndex = 22
        Me.chkHidden.UseVisualStyleBackColor = True
        '
        'lblHidden
        '
        Me.lblHidden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHidden.Location = New System.Drawing.Point(241, 180)
        Me.lblHidden.Name = "lblHidden"
        Me.lblHidden.Size = New System.Drawing.Size(137, 30)
        Me.lblHidden.TabIndex = 39
        Me.lblHidden.Text = "Hidden"
        Me.lblHidden.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbUse_input_verification
        '
        Me.cbUse_input_verification.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbUse_input_verification.Location = New System.Drawing.Point(384, 213)
        Me.cbUse_input_verification.Name = "cbUse_input_verification"
        Me.cbUse_input_verification.Size = New System.Drawing.Size(125, 24)
        Me.cbUse_input_verification.TabIndex = 40
        Me.cbUse_input_verification.UseVisualStyleBackColor = True
        '
        'cbInput_verification_source
        '
        Me.cbInput_verification_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbInput_verification_source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInput_verification_source.FormattingEnabled = True
        Me.cbInput_verification_source.Location = New System.Drawing.Point(384, 243)
        Me.cbInput_verification_source.Name = "cbInput_verification_source"
        Me.cbInput_verification_source.Size = New System.Drawing.Size(125, 21)
        Me.cbInput_verification_source.TabIndex = 41
        '
        'lblUse_input_verification_header
        '
        Me.lblUse_input_verification_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_input_verification_header.Location = New System.Drawing.Point(241, 210)
        Me.lblUse_input_verification_header.Name = "lblUse_input_verification_header"
        Me.lblUse_input_verification_header.Size = New System.Drawing.Size(137, 30)
        Me.lblUse_input_verification_header.TabIndex = 42
        Me.lblUse_input_verification_header.Text = "Use input verification"
        Me.lblUse_input_verification_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput_verification_source_header
        '
        Me.lblInput_verification_source_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInput_verification_source_header.Location = New System.Drawing.Point(241, 240)
        Me.lblInput_verification_source_header.Name = "lblInput_verification_source_header"
        Me.lblInput_verification_source_header.Size = New System.Drawing.Size(137, 30)
        Me.lblInput_verification_source_header.TabIndex = 43
        Me.lblInput_verification_source_header.Text = "Input verification source"
        Me.lblInput_verification_source_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpStandard_value
        '
        Me.tpStandard_value.Controls.Add(Me.tblpStandard_value)
        Me.tpStandard_value.Location = New System.Drawing.Point(4, 22)
        Me.tpStandard_value.Name = "tpStandard_value"
        Me.tpStandard_value.Padding = New System.Windows.Forms.Padding(3)
        Me.tpStandard_value.Size = New System.Drawing.Size(518, 292)
        Me.tpStandard_value.TabIndex = 1
        Me.tpStandard_value.Text = "Standard value"
        Me.tpStandard_value.UseVisualStyleBackColor = True
        '
        'tblpStandard_value
        '
        Me.tblpStandard_value.ColumnCount = 3
        Me.tblpStandard_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpStandard_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.tblpStandard_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tblpStandard_value.Controls.Add(Me.lblStandard_value_type, 0, 0)
        Me.tblpStandard_value.Controls.Add(Me.lblRow_1, 0, 1)
        Me.tblpStandard_value.Controls.Add(Me.lblRow_2, 0, 2)
        Me.tblpStandard_value.Controls.Add(Me.lblProcess_value_group, 0, 3)
        Me.tblpStandard_value.Controls.Add(Me.cbxStandard_value_type, 1, 0)
        Me.tblpStandard_value.Controls.Add(Me.cbxRow_1, 1, 1)
        Me.tblpStandard_value.Controls.Add(Me.cbxRow_2, 1, 2)
        Me.tblpStandard_value.Controls.Add(Me.cbxProcess_value_group, 1, 3)
        Me.tblpStandard_value.Controls.Add(Me.cbxLock_after_standard_value, 2, 0)
        Me.tblpStandard_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStandard_value.Location = New System.Drawing.Point(3, 3)
        Me.tblpStandard_value.Name = "tblpStandard_value"
        Me.tblpStandard_value.RowCount = 5
        Me.tblpStandard_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStandard_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStandard_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStandard_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStandard_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStandard_value.Size = New System.Drawing.Size(512, 286)
        Me.tblpStandard_value.TabIndex = 0
        '
        'lblStandard_value_type
        '
        Me.lblStandard_value_type.Location = New System.Drawing.Point(3, 0)
        Me.lblStandard_value_type.Name = "lblStandard_value_type"
        Me.lblStandard_value_type.Size = New System.Drawing.Size(122, 30)
        Me.lblStandard_value_type.TabIndex = 0
        Me.lblStandard_value_type.Text = "Standard value:"
        Me.lblStandard_value_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow_1
        '
        Me.lblRow_1.Location = New System.Drawing.Point(3, 30)
        Me.lblRow_1.Name = "lblRow_1"
        Me.lblRow_1.Size = New System.Drawing.Size(122, 30)
        Me.lblRow_1.TabIndex = 1
        Me.lblRow_1.Text = "Row 1:"
        Me.lblRow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow_2
        '
        Me.lblRow_2.Location = New System.Drawing.Point(3, 60)
        Me.lblRow_2.Name = "lblRow_2"
        Me.lblRow_2.Size = New System.Drawing.Size(122, 30)
        Me.lblRow_2.TabIndex = 2
        Me.lblRow_2.Text = "Row 2:"
        Me.lblRow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_group
        '
        Me.lblProcess_value_group.Location = New System.Drawing.Point(3, 90)
        Me.lblProcess_value_group.Name = "lblProcess_value_group"
        Me.lblProcess_value_group.Size = New System.Drawing.Size(122, 30)
        Me.lblProcess_value_group.TabIndex = 3
        Me.lblProcess_value_group.Text = "Processvalue group:"
        Me.lblProcess_value_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxStandard_value_type
        '
        Me.cbxStandard_value_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxStandard_value_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStandard_value_type.FormattingEnabled = True
        Me.cbxStandard_value_type.Location = New System.Drawing.Point(131, 3)
        Me.cbxStandard_value_type.Name = "cbxStandard_value_type"
        Me.cbxStandard_value_type.Size = New System.Drawing.Size(224, 21)
        Me.cbxStandard_value_type.TabIndex = 4
        '
        'cbxRow_1
        '
        Me.cbxRow_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxRow_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxRow_1.FormattingEnabled = True
        Me.cbxRow_1.Location = New System.Drawing.Point(131, 33)
        Me.cbxRow_1.Name = "cbxRow_1"
        Me.cbxRow_1.Size = New System.Drawing.Size(224, 21)
        Me.cbxRow_1.TabIndex = 5
        '
        'cbxRow_2
        '
        Me.cbxRow_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxRow_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxRow_2.FormattingEnabled = True
        Me.cbxRow_2.Location = New System.Drawing.Point(131, 63)
        Me.cbxRow_2.Name = "cbxRow_2"
        Me.cbxRow_2.Size = New System.Drawing.Size(224, 21)
        Me.cbxRow_2.TabIndex = 6
        '
        'cbxProcess_value_group
        '
        Me.cbxProcess_value_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_group.FormattingEnabled = True
        Me.cbxProcess_value_group.Location = New System.Drawing.Point(131, 93)
        Me.cbxProcess_value_group.Name = "cbxProcess_value_group"
        Me.cbxProcess_value_group.Size = New System.Drawing.Size(224, 21)
        Me.cbxProcess_value_group.TabIndex = 7
        '
        'cbxLock_after_standard_value
        '
        Me.cbxLock_after_standard_value.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxLock_after_standard_value.Location = New System.Drawing.Point(361, 3)
        Me.cbxLock_after_standard_value.Name = "cbxLock_after_standard_value"
        Me.cbxLock_after_standard_value.Padding = New System.Windows.Forms.Padding(2)
        Me.cbxLock_after_standard_value.Size = New System.Drawing.Size(148, 24)
        Me.cbxLock_after_standard_value.TabIndex = 8
        Me.cbxLock_after_standard_value.Text = "Lås efter standardvärde:"
        Me.cbxLock_after_standard_value.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cbxLock_after_standard_value.UseVisualStyleBackColor = True
        '
        'tpFrom_parts
        '
        Me.tpFrom_parts.Controls.Add(Me.tblpFrom_parts)
        Me.tpFrom_parts.Location = New System.Drawing.Point(4, 22)
        Me.tpFrom_parts.Name = "tpFrom_parts"
        Me.tpFrom_parts.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFrom_parts.Size = New System.Drawing.Size(518, 292)
        Me.tpFrom_parts.TabIndex = 2
        Me.tpFrom_parts.Text = "From parts"
        Me.tpFrom_parts.UseVisualStyleBackColor = True
        '
        'tblpFrom_parts
        '
        Me.tblpFrom_parts.ColumnCount = 3
        Me.tblpFrom_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpFrom_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.29502!))
        Me.tblpFrom_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.80077!))
        Me.tblpFrom_parts.Controls.Add(Me.lblParts_upper_reasonable_limit, 0, 0)
        Me.tblpFrom_parts.Controls.Add(Me.lblParts_upper_limit, 0, 1)
        Me.tblpFrom_parts.Controls.Add(Me.lblParts_nominal_limit, 0, 2)
        Me.tblpFrom_parts.Controls.Add(Me.lblParts_lower_limit, 0, 3)
        Me.tblpFrom_parts.Controls.Add(Me.lblParts_lower_reasonable_limit, 0, 4)
        Me.tblpFrom_parts.Controls.Add(Me.cbeParts_upper_reasonable_limit, 1, 0)
        Me.tblpFrom_parts.Controls.Add(Me.cbeParts_upper_limit, 1, 1)
        Me.tblpFrom_parts.Controls.Add(Me.cbeParts_nominal_limit, 1, 2)
        Me.tblpFrom_parts.Controls.Add(Me.cbeParts_lower_limit, 1, 3)
        Me.tblpFrom_parts.Controls.Add(Me.cbeParts_lower_reasonable_limit, 1, 4)
        Me.tblpFrom_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpFrom_parts.Location = New System.Drawing.Point(3, 3)
        Me.tblpFrom_parts.Name = "tblpFrom_parts"
        Me.tblpFrom_parts.RowCount = 7
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpFrom_parts.Size = New System.Drawing.Size(512, 286)
        Me.tblpFrom_parts.TabIndex = 0
        '
        'lblParts_upper_reasonable_limit
        '
        Me.lblParts_upper_reasonable_limit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblParts_upper_reasonable_limit.Appearance.Options.UseFont = True
        Me.lblParts_upper_reasonable_limit.Appearance.Options.UseTextOptions = True
        Me.lblParts_upper_reasonable_limit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblParts_upper_reasonable_limit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParts_upper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_upper_reasonable_limit.Location = New System.Drawing.Point(3, 3)
        Me.lblParts_upper_reasonable_limit.Name = "lblParts_upper_reasonable_limit"
        Me.lblParts_upper_reasonable_limit.Size = New System.Drawing.Size(121, 34)
        Me.lblParts_upper_reasonable_limit.TabIndex = 0
        Me.lblParts_upper_reasonable_limit.Text = "Övre rimlig gräns"
        '
        'lblParts_upper_limit
        '
        Me.lblParts_upper_limit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblParts_upper_limit.Appearance.Options.UseFont = True
        Me.lblParts_upper_limit.Appearance.Options.UseTextOptions = True
        Me.lblParts_upper_limit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblParts_upper_limit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParts_upper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_upper_limit.Location = New System.Drawing.Point(3, 43)
        Me.lblParts_upper_limit.Name = "lblParts_upper_limit"
        Me.lblParts_upper_limit.Size = New System.Drawing.Size(121, 34)
        Me.lblParts_upper_limit.TabIndex = 1
        Me.lblParts_upper_limit.Text = "Övre gräns"
        '
        'lblParts_nominal_limit
        '
        Me.lblParts_nominal_limit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblParts_nominal_limit.Appearance.Options.UseFont = True
        Me.lblParts_nominal_limit.Appearance.Options.UseTextOptions = True
        Me.lblParts_nominal_limit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblParts_nominal_limit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParts_nominal_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_nominal_limit.Location = New System.Drawing.Point(3, 83)
        Me.lblParts_nominal_limit.Name = "lblParts_nominal_limit"
        Me.lblParts_nominal_limit.Size = New System.Drawing.Size(121, 34)
        Me.lblParts_nominal_limit.TabIndex = 2
        Me.lblParts_nominal_limit.Text = "Nominellt värde"
        '
        'lblParts_lower_limit
        '
        Me.lblParts_lower_limit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblParts_lower_limit.Appearance.Options.UseFont = True
        Me.lblParts_lower_limit.Appearance.Options.UseTextOptions = True
        Me.lblParts_lower_limit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblParts_lower_limit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParts_lower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_lower_limit.Location = New System.Drawing.Point(3, 123)
        Me.lblParts_lower_limit.Name = "lblParts_lower_limit"
        Me.lblParts_lower_limit.Size = New System.Drawing.Size(121, 34)
        Me.lblParts_lower_limit.TabIndex = 3
        Me.lblParts_lower_limit.Text = "Undre gräns"
        '
        'lblParts_lower_reasonable_limit
        '
        Me.lblParts_lower_reasonable_limit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblParts_lower_reasonable_limit.Appearance.Options.UseFont = True
        Me.lblParts_lower_reasonable_limit.Appearance.Options.UseTextOptions = True
        Me.lblParts_lower_reasonable_limit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblParts_lower_reasonable_limit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParts_lower_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_lower_reasonable_limit.Location = New System.Drawing.Point(3, 163)
        Me.lblParts_lower_reasonable_limit.Name = "lblParts_lower_reasonable_limit"
        Me.lblParts_lower_reasonable_limit.Size = New System.Drawing.Size(121, 34)
        Me.lblParts_lower_reasonable_limit.TabIndex = 4
        Me.lblParts_lower_reasonable_limit.Text = "Undre rimlig gräns"
        '
        'cbeParts_upper_reasonable_limit
        '
        Me.cbeParts_upper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeParts_upper_reasonable_limit.Location = New System.Drawing.Point(130, 3)
        Me.cbeParts_upper_reasonable_limit.Name = "cbeParts_upper_reasonable_limit"
        Me.cbeParts_upper_reasonable_limit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbeParts_upper_reasonable_limit.Properties.Appearance.Options.UseFont = True
        Me.cbeParts_upper_reasonable_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeParts_upper_reasonable_limit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeParts_upper_reasonable_limit.Size = New System.Drawing.Size(215, 20)
        Me.cbeParts_upper_reasonable_limit.TabIndex = 5
        '
        'cbeParts_upper_limit
        '
        Me.cbeParts_upper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeParts_upper_limit.Location = New System.Drawing.Point(130, 43)
        Me.cbeParts_upper_limit.Name = "cbeParts_upper_limit"
        Me.cbeParts_upper_limit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbeParts_upper_limit.Properties.Appearance.Options.UseFont = True
        Me.cbeParts_upper_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeParts_upper_limit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeParts_upper_limit.Size = New System.Drawing.Size(215, 20)
        Me.cbeParts_upper_limit.TabIndex = 6
        '
        'cbeParts_nominal_limit
        '
        Me.cbeParts_nominal_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeParts_nominal_limit.Location = New System.Drawing.Point(130, 83)
        Me.cbeParts_nominal_limit.Name = "cbeParts_nominal_limit"
        Me.cbeParts_nominal_limit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbeParts_nominal_limit.Properties.Appearance.Options.UseFont = True
        Me.cbeParts_nominal_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeParts_nominal_limit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeParts_nominal_limit.Size = New System.Drawing.Size(215, 20)
        Me.cbeParts_nominal_limit.TabIndex = 7
        '
        'cbeParts_lower_limit
        '
        Me.cbeParts_lower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeParts_lower_limit.Location = New System.Drawing.Point(130, 123)
        Me.cbeParts_lower_limit.Name = "cbeParts_lower_limit"
        Me.cbeParts_lower_limit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbeParts_lower_limit.Properties.Appearance.Options.UseFont = True
        Me.cbeParts_lower_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeParts_lower_limit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeParts_lower_limit.Size = New System.Drawing.Size(215, 20)
        Me.cbeParts_lower_limit.TabIndex = 8
        '
        'cbeParts_lower_reasonable_limit
        '
        Me.cbeParts_lower_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeParts_lower_reasonable_limit.Location = New System.Drawing.Point(130, 163)
        Me.cbeParts_lower_reasonable_limit.Name = "cbeParts_lower_reasonable_limit"
        Me.cbeParts_lower_reasonable_limit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbeParts_lower_reasonable_limit.Properties.Appearance.Options.UseFont = True
        Me.cbeParts_lower_reasonable_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeParts_lower_reasonable_limit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeParts_lower_reasonable_limit.Size = New System.Drawing.Size(215, 20)
        Me.cbeParts_lower_reasonable_limit.TabIndex = 9
        '
        'cbxUpdate_pdf
        '
        Me.cbxUpdate_pdf.Checked = True
        Me.cbxUpdate_pdf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxUpdate_pdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUpdate_pdf.Location = New System.Drawing.Point(257, 213)
        Me.cbxUpdate_pdf.Name = "cbxUpdate_pdf"
        Me.cbxUpdate_pdf.Size = New System.Drawing.Size(19, 30)
        Me.cbxUpdate_pdf.TabIndex = 23
        Me.cbxUpdate_pdf.UseVisualStyleBackColor = True
        '
        'lblUpdate_pdf
        '
        Me.lblUpdate_pdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpdate_pdf.Location = New System.Drawing.Point(147, 210)
        Me.lblUpdate_pdf.Name = "lblUpdate_pdf"
        Me.lblUpdate_pdf.Size = New System.Drawing.Size(104, 36)
        Me.lblUpdate_pdf.TabIndex = 24
        Me.lblUpdate_pdf.Text = "Update document:"
        Me.lblUpdate_pdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxForce_comment
        '
        Me.cbxForce_comment.AutoSize = True
        Me.cbxForce_comment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxForce_comment.Location = New System.Drawing.Point(124, 249)
        Me.cbxForce_comment.Name = "cbxForce_comment"
        Me.cbxForce_comment.Size = New System.Drawing.Size(17, 40)
        Me.cbxForce_comment.TabIndex = 27
        Me.cbxForce_comment.UseVisualStyleBackColor = True
        '
        'cbxEnable_outside_limit
        '
        Me.cbxEnable_outside_limit.AutoSize = True
        Me.cbxEnable_outside_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxEnable_outside_limit.Location = New System.Drawing.Point(257, 249)
        Me.cbxEnable_outside_limit.Name = "cbxEnable_outside_limit"
        Me.cbxEnable_outside_limit.Size = New System.Drawing.Size(19, 40)
        Me.cbxEnable_outside_limit.TabIndex = 28
        Me.cbxEnable_outside_limit.UseVisualStyleBackColor = True
        '
        'lblEnable_outside_limit
        '
        Me.lblEnable_outside_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnable_outside_limit.Location = New System.Drawing.Point(147, 246)
        Me.lblEnable_outside_limit.Name = "lblEnable_outside_limit"
        Me.lblEnable_outside_limit.Size = New System.Drawing.Size(104, 46)
        Me.lblEnable_outside_limit.TabIndex = 31
        Me.lblEnable_outside_limit.Text = "Enable outside limit"
        Me.lblEnable_outside_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAllow_user_input
        '
        Me.cbxAllow_user_input.AutoSize = True
        Me.cbxAllow_user_input.Checked = True
        Me.cbxAllow_user_input.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxAllow_user_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAllow_user_input.Location = New System.Drawing.Point(124, 295)
        Me.cbxAllow_user_input.Name = "cbxAllow_user_input"
        Me.cbxAllow_user_input.Size = New System.Drawing.Size(17, 26)
        Me.cbxAllow_user_input.TabIndex = 34
        Me.cbxAllow_user_input.UseVisualStyleBackColor = True
        '
        'lblUse_output_from_row
        '
        Me.lblUse_output_from_row.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_output_from_row.Location = New System.Drawing.Point(147, 292)
        Me.lblUse_output_from_row.Name = "lblUse_output_from_row"
        Me.lblUse_output_from_row.Size = New System.Drawing.Size(104, 32)
        Me.lblUse_output_from_row.TabIndex = 26
        Me.lblUse_output_from_row.Text = "Output from row:"
        Me.lblUse_output_from_row.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_output_data_from_row
        '
        Me.cbxUse_output_data_from_row.AutoSize = True
        Me.cbxUse_output_data_from_row.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_output_data_from_row.Location = New System.Drawing.Point(257, 295)
        Me.cbxUse_output_data_from_row.Name = "cbxUse_output_data_from_row"
        Me.cbxUse_output_data_from_row.Size = New System.Drawing.Size(19, 26)
        Me.cbxUse_output_data_from_row.TabIndex = 25
        Me.cbxUse_output_data_from_row.UseVisualStyleBackColor = True
        '
        'cbxLock_if_out_of_value
        '
        Me.cbxLock_if_out_of_value.AutoSize = True
        Me.cbxLock_if_out_of_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLock_if_out_of_value.Enabled = False
        Me.cbxLock_if_out_of_value.Location = New System.Drawing.Point(443, 213)
        Me.cbxLock_if_out_of_value.Name = "cbxLock_if_out_of_value"
        Me.cbxLock_if_out_of_value.Size = New System.Drawing.Size(14, 30)
        Me.cbxLock_if_out_of_value.TabIndex = 29
        Me.cbxLock_if_out_of_value.UseVisualStyleBackColor = True
        '
        'lblLock_if_out_of_value
        '
        Me.lblLock_if_out_of_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLock_if_out_of_value.Location = New System.Drawing.Point(282, 210)
        Me.lblLock_if_out_of_value.Name = "lblLock_if_out_of_value"
        Me.lblLock_if_out_of_value.Size = New System.Drawing.Size(155, 36)
        Me.lblLock_if_out_of_value.TabIndex = 30
        Me.lblLock_if_out_of_value.Text = "Lock if out of value"
        Me.lblLock_if_out_of_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkPart_unique
        '
        Me.chkPart_unique.AutoSize = True
        Me.chkPart_unique.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkPart_unique.Location = New System.Drawing.Point(443, 249)
        Me.chkPart_unique.Name = "chkPart_unique"
        Me.chkPart_unique.Size = New System.Drawing.Size(14, 40)
        Me.chkPart_unique.TabIndex = 39
        Me.chkPart_unique.UseVisualStyleBackColor = True
        '
        'lblPart_unique
        '
        Me.lblPart_unique.AutoSize = True
        Me.lblPart_unique.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_unique.Location = New System.Drawing.Point(282, 246)
        Me.lblPart_unique.Name = "lblPart_unique"
        Me.lblPart_unique.Size = New System.Drawing.Size(155, 46)
        Me.lblPart_unique.TabIndex = 40
        Me.lblPart_unique.Text = "Part unique"
        Me.lblPart_unique.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUse_reasonable_limit_as_deviation
        '
        Me.lblUse_reasonable_limit_as_deviation.AutoSize = True
        Me.lblUse_reasonable_limit_as_deviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_reasonable_limit_as_deviation.Location = New System.Drawing.Point(282, 292)
        Me.lblUse_reasonable_limit_as_deviation.Name = "lblUse_reasonable_limit_as_deviation"
        Me.lblUse_reasonable_limit_as_deviation.Size = New System.Drawing.Size(155, 32)
        Me.lblUse_reasonable_limit_as_deviation.TabIndex = 41
        Me.lblUse_reasonable_limit_as_deviation.Text = "Reasonable limit as deviation"
        Me.lblUse_reasonable_limit_as_deviation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_reasonable_limit_as_deviation
        '
        Me.cbxUse_reasonable_limit_as_deviation.AutoSize = True
        Me.cbxUse_reasonable_limit_as_deviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_reasonable_limit_as_deviation.Enabled = False
        Me.cbxUse_reasonable_limit_as_deviation.Location = New System.Drawing.Point(443, 295)
        Me.cbxUse_reasonable_limit_as_deviation.Name = "cbxUse_reasonable_limit_as_deviation"
        Me.cbxUse_reasonable_limit_as_deviation.Size = New System.Drawing.Size(14, 26)
        Me.cbxUse_reasonable_limit_as_deviation.TabIndex = 42
        Me.cbxUse_reasonable_limit_as_deviation.UseVisualStyleBackColor = True
        '
        'tbpConditions
        '
        Me.tbpConditions.Controls.Add(Me.tblpConditions)
        Me.tbpConditions.Location = New System.Drawing.Point(4, 22)
        Me.tbpConditions.Name = "tbpConditions"
        Me.tbpConditions.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpConditions.Size = New System.Drawing.Size(998, 330)
        Me.tbpConditions.TabIndex = 1
        Me.tbpConditions.Text = "Conditions"
        Me.tbpConditions.UseVisualStyleBackColor = True
        '
        'tblpConditions
        '
        Me.tblpConditions.ColumnCount = 5
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tblpConditions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpConditions.Controls.Add(Me.cbMaterialFilterUseRegex, 2, 10)
        Me.tblpConditions.Controls.Add(Me.txtMaterialFilter, 1, 10)
        Me.tblpConditions.Controls.Add(Me.lblMaterialFilter, 0, 10)
        Me.tblpConditions.Controls.Add(Me.lblFrequency_offset, 0, 9)
        Me.tblpConditions.Controls.Add(Me.lblUse_conditions, 0, 0)
        Me.tblpConditions.Controls.Add(Me.lblCondition_machine_id, 0, 1)
        Me.tblpConditions.Controls.Add(Me.lblCondition_part_no, 0, 2)
        Me.tblpConditions.Controls.Add(Me.lblCondition_part_type, 0, 3)
        Me.tblpConditions.Controls.Add(Me.lblCondition_tool_id, 0, 4)
        Me.tblpConditions.Controls.Add(Me.lblCondition_op_number, 0, 5)
        Me.tblpConditions.Controls.Add(Me.cbxUse_conditions, 1, 0)
        Me.tblpConditions.Controls.Add(Me.cmbCondition_part_no, 1, 2)
        Me.tblpConditions.Controls.Add(Me.cmbCondition_part_type, 1, 3)
        Me.tblpConditions.Controls.Add(Me.cmbCondition_tool_id, 1, 4)
        Me.tblpConditions.Controls.Add(Me.tbxCondition_op_number, 1, 5)
        Me.tblpConditions.Controls.Add(Me.lblUse_multiple_conditions, 3, 0)
        Me.tblpConditions.Controls.Add(Me.lblMulti_condition_machine_id, 3, 1)
        Me.tblpConditions.Controls.Add(Me.lblMulti_condition_part_number, 3, 2)
        Me.tblpConditions.Controls.Add(Me.lblMulti_condition_part_type, 3, 3)
        Me.tblpConditions.Controls.Add(Me.lblMulti_condition_tool_id, 3, 4)
        Me.tblpConditions.Controls.Add(Me.cbxUse_multi_condition, 4, 0)
        Me.tblpConditions.Controls.Add(Me.cmbMulti_condition_machines, 4, 1)
        Me.tblpConditions.Controls.Add(Me.cmbMulti_condition_part_no, 4, 2)
        Me.tblpConditions.Controls.Add(Me.cmbMulti_condition_part_type, 4, 3)
        Me.tblpConditions.Controls.Add(Me.cmbMulti_condition_tool_id, 4, 4)
        Me.tblpConditions.Controls.Add(Me.cmbCondition_machine_id, 1, 1)
        Me.tblpConditions.Controls.Add(Me.cbxUse_frequency, 1, 7)
        Me.tblpConditions.Controls.Add(Me.lblUse_frequency, 0, 7)
        Me.tblpConditions.Controls.Add(Me.seFrequency, 1, 8)
        Me.tblpConditions.Controls.Add(Me.lblFrequency, 0, 8)
        Me.tblpConditions.Controls.Add(Me.seFrequency_offset, 1, 9)
        Me.tblpConditions.Controls.Add(Me.lblFrom_part_info, 0, 6)
        Me.tblpConditions.Controls.Add(Me.cbeCondition_from_part_info, 1, 6)
        Me.tblpConditions.Controls.Add(Me.teCondition_from_part_info, 2, 6)
        Me.tblpConditions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpConditions.Location = New System.Drawing.Point(3, 3)
        Me.tblpConditions.Name = "tblpConditions"
        Me.tblpConditions.RowCount = 12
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
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpConditions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpConditions.Size = New System.Drawing.Size(992, 324)
        Me.tblpConditions.TabIndex = 0
        '
        'cbMaterialFilterUseRegex
        '
        Me.cbMaterialFilterUseRegex.AutoSize = True
        Me.tblpConditions.SetColumnSpan(Me.cbMaterialFilterUseRegex, 2)
        Me.cbMaterialFilterUseRegex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbMaterialFilterUseRegex.Location = New System.Drawing.Point(321, 253)
        Me.cbMaterialFilterUseRegex.Name = "cbMaterialFilterUseRegex"
        Me.cbMaterialFilterUseRegex.Size = New System.Drawing.Size(312, 19)
        Me.cbMaterialFilterUseRegex.TabIndex = 52
        Me.cbMaterialFilterUseRegex.Text = "use regex"
        Me.cbMaterialFilterUseRegex.UseVisualStyleBackColor = True
        '
        'txtMaterialFilter
        '
        Me.txtMaterialFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMaterialFilter.Location = New System.Drawing.Point(143, 253)
        Me.txtMaterialFilter.Name = "txtMaterialFilter"
        Me.txtMaterialFilter.Size = New System.Drawing.Size(172, 20)
        Me.txtMaterialFilter.TabIndex = 51
        '
        'lblMaterialFilter
        '
        Me.lblMaterialFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaterialFilter.Location = New System.Drawing.Point(3, 250)
        Me.lblMaterialFilter.Name = "lblMaterialFilter"
        Me.lblMaterialFilter.Size = New System.Drawing.Size(134, 25)
        Me.lblMaterialFilter.TabIndex = 50
        Me.lblMaterialFilter.Text = "material filter"
        Me.lblMaterialFilter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFrequency_offset
        '
        Me.lblFrequency_offset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrequency_offset.Location = New System.Drawing.Point(3, 225)
        Me.lblFrequency_offset.Name = "lblFrequency_offset"
        Me.lblFrequency_offset.Size = New System.Drawing.Size(134, 25)
        Me.lblFrequency_offset.TabIndex = 46
        Me.lblFrequency_offset.Text = "Frequency offset"
        Me.lblFrequency_offset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUse_conditions
        '
        Me.lblUse_conditions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_conditions.Location = New System.Drawing.Point(3, 0)
        Me.lblUse_conditions.Name = "lblUse_conditions"
        Me.lblUse_conditions.Size = New System.Drawing.Size(134, 25)
        Me.lblUse_conditions.TabIndex = 0
        Me.lblUse_conditions.Text = "Use conditions:"
        Me.lblUse_conditions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCondition_machine_id
        '
        Me.lblCondition_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCondition_machine_id.Location = New System.Drawing.Point(3, 25)
        Me.lblCondition_machine_id.Name = "lblCondition_machine_id"
        Me.lblCondition_machine_id.Size = New System.Drawing.Size(134, 25)
        Me.lblCondition_machine_id.TabIndex = 1
        Me.lblCondition_machine_id.Text = "Machine:"
        Me.lblCondition_machine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCondition_part_no
        '
        Me.lblCondition_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCondition_part_no.Location = New System.Drawing.Point(3, 50)
        Me.lblCondition_part_no.Name = "lblCondition_part_no"
        Me.lblCondition_part_no.Size = New System.Drawing.Size(134, 25)
        Me.lblCondition_part_no.TabIndex = 2
        Me.lblCondition_part_no.Text = "Part number:"
        Me.lblCondition_part_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCondition_part_type
        '
        Me.lblCondition_part_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCondition_part_type.Location = New System.Drawing.Point(3, 75)
        Me.lblCondition_part_type.Name = "lblCondition_part_type"
        Me.lblCondition_part_type.Size = New System.Drawing.Size(134, 25)
        Me.lblCondition_part_type.TabIndex = 3
        Me.lblCondition_part_type.Text = "Part type:"
        Me.lblCondition_part_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCondition_tool_id
        '
        Me.lblCondition_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCondition_tool_id.Location = New System.Drawing.Point(3, 100)
        Me.lblCondition_tool_id.Name = "lblCondition_tool_id"
        Me.lblCondition_tool_id.Size = New System.Drawing.Size(134, 25)
        Me.lblCondition_tool_id.TabIndex = 4
        Me.lblCondition_tool_id.Text = "Tool Id:"
        Me.lblCondition_tool_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCondition_op_number
        '
        Me.lblCondition_op_number.Location = New System.Drawing.Point(3, 125)
        Me.lblCondition_op_number.Name = "lblCondition_op_number"
        Me.lblCondition_op_number.Size = New System.Drawing.Size(134, 23)
        Me.lblCondition_op_number.TabIndex = 5
        Me.lblCondition_op_number.Text = "Operation number:"
        Me.lblCondition_op_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_conditions
        '
        Me.cbxUse_conditions.AutoSize = True
        Me.tblpConditions.SetColumnSpan(Me.cbxUse_conditions, 2)
        Me.cbxUse_conditions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_conditions.Location = New System.Drawing.Point(143, 3)
        Me.cbxUse_conditions.Name = "cbxUse_conditions"
        Me.cbxUse_conditions.Size = New System.Drawing.Size(350, 19)
        Me.cbxUse_conditions.TabIndex = 6
        Me.cbxUse_conditions.UseVisualStyleBackColor = True
        '
        'cmbCondition_part_no
        '
        Me.tblpConditions.SetColumnSpan(Me.cmbCondition_part_no, 2)
        Me.cmbCondition_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbCondition_part_no.Enabled = False
        Me.cmbCondition_part_no.FormattingEnabled = True
        Me.cmbCondition_part_no.Location = New System.Drawing.Point(143, 53)
        Me.cmbCondition_part_no.Name = "cmbCondition_part_no"
        Me.cmbCondition_part_no.Size = New System.Drawing.Size(350, 21)
        Me.cmbCondition_part_no.TabIndex = 8
        '
        'cmbCondition_part_type
        '
        Me.tblpConditions.SetColumnSpan(Me.cmbCondition_part_type, 2)
        Me.cmbCondition_part_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbCondition_part_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCondition_part_type.Enabled = False
        Me.cmbCondition_part_type.FormattingEnabled = True
        Me.cmbCondition_part_type.Location = New System.Drawing.Point(143, 78)
        Me.cmbCondition_part_type.Name = "cmbCondition_part_type"
        Me.cmbCondition_part_type.Size = New System.Drawing.Size(350, 21)
        Me.cmbCondition_part_type.TabIndex = 9
        '
        'cmbCondition_tool_id
        '
        Me.tblpConditions.SetColumnSpan(Me.cmbCondition_tool_id, 2)
        Me.cmbCondition_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbCondition_tool_id.Enabled = False
        Me.cmbCondition_tool_id.FormattingEnabled = True
        Me.cmbCondition_tool_id.Location = New System.Drawing.Point(143, 103)
        Me.cmbCondition_tool_id.Name = "cmbCondition_tool_id"
        Me.cmbCondition_tool_id.Size = New System.Drawing.Size(350, 21)
        Me.cmbCondition_tool_id.TabIndex = 10
        '
        'tbxCondition_op_number
        '
        Me.tblpConditions.SetColumnSpan(Me.tbxCondition_op_number, 2)
        Me.tbxCondition_op_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCondition_op_number.Enabled = False
        Me.tbxCondition_op_number.Location = New System.Drawing.Point(143, 128)
        Me.tbxCondition_op_number.Name = "tbxCondition_op_number"
        Me.tbxCondition_op_number.Size = New System.Drawing.Size(350, 20)
        Me.tbxCondition_op_number.TabIndex = 11
        '
        'lblUse_multiple_conditions
        '
        Me.lblUse_multiple_conditions.AutoSize = True
        Me.lblUse_multiple_conditions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_multiple_conditions.Location = New System.Drawing.Point(499, 0)
        Me.lblUse_multiple_conditions.Name = "lblUse_multiple_conditions"
        Me.lblUse_multiple_conditions.Size = New System.Drawing.Size(134, 25)
        Me.lblUse_multiple_conditions.TabIndex = 12
        Me.lblUse_multiple_conditions.Text = "Use multi-conditions:"
        Me.lblUse_multiple_conditions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMulti_condition_machine_id
        '
        Me.lblMulti_condition_machine_id.AutoSize = True
        Me.lblMulti_condition_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMulti_condition_machine_id.Location = New System.Drawing.Point(499, 25)
        Me.lblMulti_condition_machine_id.Name = "lblMulti_condition_machine_id"
        Me.lblMulti_condition_machine_id.Size = New System.Drawing.Size(134, 25)
        Me.lblMulti_condition_machine_id.TabIndex = 13
        Me.lblMulti_condition_machine_id.Text = "Machine:"
        Me.lblMulti_condition_machine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMulti_condition_part_number
        '
        Me.lblMulti_condition_part_number.AutoSize = True
        Me.lblMulti_condition_part_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMulti_condition_part_number.Location = New System.Drawing.Point(499, 50)
        Me.lblMulti_condition_part_number.Name = "lblMulti_condition_part_number"
        Me.lblMulti_condition_part_number.Size = New System.Drawing.Size(134, 25)
        Me.lblMulti_condition_part_number.TabIndex = 14
        Me.lblMulti_condition_part_number.Text = "Part number:"
        Me.lblMulti_condition_part_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMulti_condition_part_type
        '
        Me.lblMulti_condition_part_type.AutoSize = True
        Me.lblMulti_condition_part_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMulti_condition_part_type.Location = New System.Drawing.Point(499, 75)
        Me.lblMulti_condition_part_type.Name = "lblMulti_condition_part_type"
        Me.lblMulti_condition_part_type.Size = New System.Drawing.Size(134, 25)
        Me.lblMulti_condition_part_type.TabIndex = 15
        Me.lblMulti_condition_part_type.Text = "Part type:"
        Me.lblMulti_condition_part_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMulti_condition_tool_id
        '
        Me.lblMulti_condition_tool_id.AutoSize = True
        Me.lblMulti_condition_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMulti_condition_tool_id.Location = New System.Drawing.Point(499, 100)
        Me.lblMulti_condition_tool_id.Name = "lblMulti_condition_tool_id"
        Me.lblMulti_condition_tool_id.Size = New System.Drawing.Size(134, 25)
        Me.lblMulti_condition_tool_id.TabIndex = 16
        Me.lblMulti_condition_tool_id.Text = "Tool Id:"
        Me.lblMulti_condition_tool_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_multi_condition
        '
        Me.cbxUse_multi_condition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_multi_condition.Location = New System.Drawing.Point(639, 3)
        Me.cbxUse_multi_condition.Name = "cbxUse_multi_condition"
        Me.cbxUse_multi_condition.Size = New System.Drawing.Size(350, 19)
        Me.cbxUse_multi_condition.TabIndex = 18
        Me.cbxUse_multi_condition.UseVisualStyleBackColor = True
        '
        'cmbMulti_condition_machines
        '
        Me.cmbMulti_condition_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMulti_condition_machines.EditValue = ""
        Me.cmbMulti_condition_machines.Enabled = False
        Me.cmbMulti_condition_machines.Location = New System.Drawing.Point(639, 28)
        Me.cmbMulti_condition_machines.Name = "cmbMulti_condition_machines"
        Me.cmbMulti_condition_machines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMulti_condition_machines.Properties.IncrementalSearch = True
        Me.cmbMulti_condition_machines.Properties.SeparatorChar = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmbMulti_condition_machines.Size = New System.Drawing.Size(350, 20)
        Me.cmbMulti_condition_machines.TabIndex = 19
        '
        'cmbMulti_condition_part_no
        '
        Me.cmbMulti_condition_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMulti_condition_part_no.EditValue = ""
        Me.cmbMulti_condition_part_no.Enabled = False
        Me.cmbMulti_condition_part_no.Location = New System.Drawing.Point(639, 53)
        Me.cmbMulti_condition_part_no.Name = "cmbMulti_condition_part_no"
        Me.cmbMulti_condition_part_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMulti_condition_part_no.Properties.IncrementalSearch = True
        Me.cmbMulti_condition_part_no.Properties.SeparatorChar = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmbMulti_condition_part_no.Size = New System.Drawing.Size(350, 20)
        Me.cmbMulti_condition_part_no.TabIndex = 20
        '
        'cmbMulti_condition_part_type
        '
        Me.cmbMulti_condition_part_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMulti_condition_part_type.EditValue = ""
        Me.cmbMulti_condition_part_type.Enabled = False
        Me.cmbMulti_condition_part_type.Location = New System.Drawing.Point(639, 78)
        Me.cmbMulti_condition_part_type.Name = "cmbMulti_condition_part_type"
        Me.cmbMulti_condition_part_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMulti_condition_part_type.Properties.IncrementalSearch = True
        Me.cmbMulti_condition_part_type.Properties.SeparatorChar = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmbMulti_condition_part_type.Size = New System.Drawing.Size(350, 20)
        Me.cmbMulti_condition_part_type.TabIndex = 21
        '
        'cmbMulti_condition_tool_id
        '
        Me.cmbMulti_condition_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMulti_condition_tool_id.EditValue = ""
        Me.cmbMulti_condition_tool_id.Enabled = False
        Me.cmbMulti_condition_tool_id.Location = New System.Drawing.Point(639, 103)
        Me.cmbMulti_condition_tool_id.Name = "cmbMulti_condition_tool_id"
        Me.cmbMulti_condition_tool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMulti_condition_tool_id.Properties.IncrementalSearch = True
        Me.cmbMulti_condition_tool_id.Properties.SeparatorChar = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmbMulti_condition_tool_id.Size = New System.Drawing.Size(350, 20)
        Me.cmbMulti_condition_tool_id.TabIndex = 22
        '
        'cmbCondition_machine_id
        '
        Me.tblpConditions.SetColumnSpan(Me.cmbCondition_machine_id, 2)
        Me.cmbCondition_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbCondition_machine_id.Location = New System.Drawing.Point(143, 28)
        Me.cmbCondition_machine_id.Name = "cmbCondition_machine_id"
        Me.cmbCondition_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCondition_machine_id.Properties.NullText = ""
        Me.cmbCondition_machine_id.Properties.PopupSizeable = False
        Me.cmbCondition_machine_id.Properties.PopupView = Me.GridView2
        Me.cmbCondition_machine_id.Size = New System.Drawing.Size(350, 20)
        Me.cmbCondition_machine_id.TabIndex = 40
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'cbxUse_frequency
        '
        Me.cbxUse_frequency.AutoSize = True
        Me.tblpConditions.SetColumnSpan(Me.cbxUse_frequency, 2)
        Me.cbxUse_frequency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_frequency.Location = New System.Drawing.Point(143, 178)
        Me.cbxUse_frequency.Name = "cbxUse_frequency"
        Me.cbxUse_frequency.Size = New System.Drawing.Size(350, 19)
        Me.cbxUse_frequency.TabIndex = 41
        Me.cbxUse_frequency.UseVisualStyleBackColor = True
        '
        'lblUse_frequency
        '
        Me.lblUse_frequency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_frequency.Location = New System.Drawing.Point(3, 175)
        Me.lblUse_frequency.Name = "lblUse_frequency"
        Me.lblUse_frequency.Size = New System.Drawing.Size(134, 25)
        Me.lblUse_frequency.TabIndex = 42
        Me.lblUse_frequency.Text = "Use frequency"
        Me.lblUse_frequency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'seFrequency
        '
        Me.tblpConditions.SetColumnSpan(Me.seFrequency, 2)
        Me.seFrequency.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seFrequency.Enabled = False
        Me.seFrequency.Location = New System.Drawing.Point(143, 203)
        Me.seFrequency.Name = "seFrequency"
        Me.seFrequency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seFrequency.Properties.MaskSettings.Set("mask", "N00")
        Me.seFrequency.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seFrequency.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seFrequency.Size = New System.Drawing.Size(350, 20)
        Me.seFrequency.TabIndex = 44
        '
        'lblFrequency
        '
        Me.lblFrequency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrequency.Location = New System.Drawing.Point(3, 200)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(134, 25)
        Me.lblFrequency.TabIndex = 43
        Me.lblFrequency.Text = "Frequency"
        Me.lblFrequency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'seFrequency_offset
        '
        Me.tblpConditions.SetColumnSpan(Me.seFrequency_offset, 2)
        Me.seFrequency_offset.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seFrequency_offset.Enabled = False
        Me.seFrequency_offset.Location = New System.Drawing.Point(143, 228)
        Me.seFrequency_offset.Name = "seFrequency_offset"
        Me.seFrequency_offset.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seFrequency_offset.Properties.MaskSettings.Set("mask", "N00")
        Me.seFrequency_offset.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seFrequency_offset.Size = New System.Drawing.Size(350, 20)
        Me.seFrequency_offset.TabIndex = 45
        '
        'lblFrom_part_info
        '
        Me.lblFrom_part_info.Appearance.Options.UseTextOptions = True
        Me.lblFrom_part_info.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFrom_part_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrom_part_info.Location = New System.Drawing.Point(3, 153)
        Me.lblFrom_part_info.Name = "lblFrom_part_info"
        Me.lblFrom_part_info.Size = New System.Drawing.Size(134, 19)
        Me.lblFrom_part_info.TabIndex = 47
        Me.lblFrom_part_info.Text = "From part info"
        '
        'cbeCondition_from_part_info
        '
        Me.cbeCondition_from_part_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeCondition_from_part_info.Enabled = False
        Me.cbeCondition_from_part_info.Location = New System.Drawing.Point(143, 153)
        Me.cbeCondition_from_part_info.Name = "cbeCondition_from_part_info"
        Me.cbeCondition_from_part_info.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeCondition_from_part_info.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeCondition_from_part_info.Size = New System.Drawing.Size(172, 20)
        Me.cbeCondition_from_part_info.TabIndex = 48
        '
        'teCondition_from_part_info
        '
        Me.teCondition_from_part_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teCondition_from_part_info.Enabled = False
        Me.teCondition_from_part_info.Location = New System.Drawing.Point(321, 153)
        Me.teCondition_from_part_info.Name = "teCondition_from_part_info"
        Me.teCondition_from_part_info.Size = New System.Drawing.Size(172, 20)
        Me.teCondition_from_part_info.TabIndex = 49
        '
        'tbpOutput_from_row
        '
        Me.tbpOutput_from_row.Controls.Add(Me.tblpOutput_row)
        Me.tbpOutput_from_row.Location = New System.Drawing.Point(4, 22)
        Me.tbpOutput_from_row.Name = "tbpOutput_from_row"
        Me.tbpOutput_from_row.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpOutput_from_row.Size = New System.Drawing.Size(998, 330)
        Me.tbpOutput_from_row.TabIndex = 2
        Me.tbpOutput_from_row.Text = "Output"
        Me.tbpOutput_from_row.UseVisualStyleBackColor = True
        '
        'tblpOutput_row
        '
        Me.tblpOutput_row.ColumnCount = 2
        Me.tblpOutput_row.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOutput_row.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOutput_row.Controls.Add(Me.gbxOutput_row_yes, 0, 0)
        Me.tblpOutput_row.Controls.Add(Me.gbxOutput_row_no, 1, 0)
        Me.tblpOutput_row.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOutput_row.Location = New System.Drawing.Point(3, 3)
        Me.tblpOutput_row.Name = "tblpOutput_row"
        Me.tblpOutput_row.RowCount = 1
        Me.tblpOutput_row.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOutput_row.Size = New System.Drawing.Size(992, 324)
        Me.tblpOutput_row.TabIndex = 0
        '
        'gbxOutput_row_yes
        '
        Me.gbxOutput_row_yes.Controls.Add(Me.tblpOutput_on_yes)
        Me.gbxOutput_row_yes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxOutput_row_yes.Location = New System.Drawing.Point(3, 3)
        Me.gbxOutput_row_yes.Name = "gbxOutput_row_yes"
        Me.gbxOutput_row_yes.Size = New System.Drawing.Size(490, 318)
        Me.gbxOutput_row_yes.TabIndex = 0
        Me.gbxOutput_row_yes.TabStop = False
        Me.gbxOutput_row_yes.Text = "Output on Yes"
        '
        'tblpOutput_on_yes
        '
        Me.tblpOutput_on_yes.ColumnCount = 2
        Me.tblpOutput_on_yes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpOutput_on_yes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOutput_on_yes.Controls.Add(Me.lblQuantity_to_create_yes, 0, 1)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblActivity_to_create_yes, 0, 0)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_action_list, 0, 8)
        Me.tblpOutput_on_yes.Controls.Add(Me.beOutput_on_yes_output_folder, 1, 2)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_output_folder, 0, 2)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_mail_address, 0, 3)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_email_header, 0, 4)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_email_message, 0, 5)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_operator_message, 0, 6)
        Me.tblpOutput_on_yes.Controls.Add(Me.lblOutput_on_yes_finish_activity, 0, 7)
        Me.tblpOutput_on_yes.Controls.Add(Me.tbxOutput_on_yes_email_address, 1, 3)
        Me.tblpOutput_on_yes.Controls.Add(Me.tbxOutput_on_yes_email_header, 1, 4)
        Me.tblpOutput_on_yes.Controls.Add(Me.tbxOutput_on_yes_email_message, 1, 5)
        Me.tblpOutput_on_yes.Controls.Add(Me.tbxOutput_on_yes_operator_message, 1, 6)
        Me.tblpOutput_on_yes.Controls.Add(Me.cbxOutput_on_yes_finish_activity, 1, 7)
        Me.tblpOutput_on_yes.Controls.Add(Me.cbeOutput_on_yes_action_list, 1, 8)
        Me.tblpOutput_on_yes.Controls.Add(Me.cmbActivity_to_create_yes, 1, 0)
        Me.tblpOutput_on_yes.Controls.Add(Me.seQuantity_to_create_yes, 1, 1)
        Me.tblpOutput_on_yes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOutput_on_yes.Location = New System.Drawing.Point(3, 16)
        Me.tblpOutput_on_yes.Name = "tblpOutput_on_yes"
        Me.tblpOutput_on_yes.RowCount = 9
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOutput_on_yes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_yes.Size = New System.Drawing.Size(484, 299)
        Me.tblpOutput_on_yes.TabIndex = 0
        '
        'lblQuantity_to_create_yes
        '
        Me.lblQuantity_to_create_yes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity_to_create_yes.Location = New System.Drawing.Point(3, 25)
        Me.lblQuantity_to_create_yes.Name = "lblQuantity_to_create_yes"
        Me.lblQuantity_to_create_yes.Size = New System.Drawing.Size(144, 25)
        Me.lblQuantity_to_create_yes.TabIndex = 31
        Me.lblQuantity_to_create_yes.Text = "Quantity to create"
        Me.lblQuantity_to_create_yes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivity_to_create_yes
        '
        Me.lblActivity_to_create_yes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActivity_to_create_yes.Location = New System.Drawing.Point(3, 0)
        Me.lblActivity_to_create_yes.Name = "lblActivity_to_create_yes"
        Me.lblActivity_to_create_yes.Size = New System.Drawing.Size(144, 25)
        Me.lblActivity_to_create_yes.TabIndex = 30
        Me.lblActivity_to_create_yes.Text = "Activity to create"
        Me.lblActivity_to_create_yes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_yes_action_list
        '
        Me.lblOutput_on_yes_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_action_list.Location = New System.Drawing.Point(3, 274)
        Me.lblOutput_on_yes_action_list.Name = "lblOutput_on_yes_action_list"
        Me.lblOutput_on_yes_action_list.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_yes_action_list.TabIndex = 26
        Me.lblOutput_on_yes_action_list.Text = "Styraktivitet"
        Me.lblOutput_on_yes_action_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'beOutput_on_yes_output_folder
        '
        Me.beOutput_on_yes_output_folder.Location = New System.Drawing.Point(153, 53)
        Me.beOutput_on_yes_output_folder.Name = "beOutput_on_yes_output_folder"
        Me.beOutput_on_yes_output_folder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beOutput_on_yes_output_folder.Size = New System.Drawing.Size(328, 20)
        Me.beOutput_on_yes_output_folder.TabIndex = 24
        '
        'lblOutput_on_yes_output_folder
        '
        Me.lblOutput_on_yes_output_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_output_folder.Location = New System.Drawing.Point(3, 50)
        Me.lblOutput_on_yes_output_folder.Name = "lblOutput_on_yes_output_folder"
        Me.lblOutput_on_yes_output_folder.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_yes_output_folder.TabIndex = 0
        Me.lblOutput_on_yes_output_folder.Text = "Output folder:"
        Me.lblOutput_on_yes_output_folder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_yes_mail_address
        '
        Me.lblOutput_on_yes_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_mail_address.Location = New System.Drawing.Point(3, 75)
        Me.lblOutput_on_yes_mail_address.Name = "lblOutput_on_yes_mail_address"
        Me.lblOutput_on_yes_mail_address.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_yes_mail_address.TabIndex = 1
        Me.lblOutput_on_yes_mail_address.Text = "E-mail address:"
        Me.lblOutput_on_yes_mail_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_yes_email_header
        '
        Me.lblOutput_on_yes_email_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_email_header.Location = New System.Drawing.Point(3, 100)
        Me.lblOutput_on_yes_email_header.Name = "lblOutput_on_yes_email_header"
        Me.lblOutput_on_yes_email_header.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_yes_email_header.TabIndex = 2
        Me.lblOutput_on_yes_email_header.Text = "E-mail header:"
        Me.lblOutput_on_yes_email_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_yes_email_message
        '
        Me.lblOutput_on_yes_email_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_email_message.Location = New System.Drawing.Point(3, 125)
        Me.lblOutput_on_yes_email_message.Name = "lblOutput_on_yes_email_message"
        Me.lblOutput_on_yes_email_message.Size = New System.Drawing.Size(144, 94)
        Me.lblOutput_on_yes_email_message.TabIndex = 3
        Me.lblOutput_on_yes_email_message.Text = "E-mail message:"
        Me.lblOutput_on_yes_email_message.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutput_on_yes_operator_message
        '
        Me.lblOutput_on_yes_operator_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_operator_message.Location = New System.Drawing.Point(3, 219)
        Me.lblOutput_on_yes_operator_message.Name = "lblOutput_on_yes_operator_message"
        Me.lblOutput_on_yes_operator_message.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_yes_operator_message.TabIndex = 4
        Me.lblOutput_on_yes_operator_message.Text = "Operator message:"
        Me.lblOutput_on_yes_operator_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_yes_finish_activity
        '
        Me.lblOutput_on_yes_finish_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_yes_finish_activity.Location = New System.Drawing.Point(3, 244)
        Me.lblOutput_on_yes_finish_activity.Name = "lblOutput_on_yes_finish_activity"
        Me.lblOutput_on_yes_finish_activity.Size = New System.Drawing.Size(144, 30)
        Me.lblOutput_on_yes_finish_activity.TabIndex = 5
        Me.lblOutput_on_yes_finish_activity.Text = "Finish activity:"
        Me.lblOutput_on_yes_finish_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxOutput_on_yes_email_address
        '
        Me.tbxOutput_on_yes_email_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_yes_email_address.Location = New System.Drawing.Point(153, 78)
        Me.tbxOutput_on_yes_email_address.Name = "tbxOutput_on_yes_email_address"
        Me.tbxOutput_on_yes_email_address.Size = New System.Drawing.Size(328, 20)
        Me.tbxOutput_on_yes_email_address.TabIndex = 6
        '
        'tbxOutput_on_yes_email_header
        '
        Me.tbxOutput_on_yes_email_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_yes_email_header.Location = New System.Drawing.Point(153, 103)
        Me.tbxOutput_on_yes_email_header.Name = "tbxOutput_on_yes_email_header"
        Me.tbxOutput_on_yes_email_header.Size = New System.Drawing.Size(328, 20)
        Me.tbxOutput_on_yes_email_header.TabIndex = 7
        '
        'tbxOutput_on_yes_email_message
        '
        Me.tbxOutput_on_yes_email_message.AcceptsReturn = True
        Me.tbxOutput_on_yes_email_message.AcceptsTab = True
        Me.tbxOutput_on_yes_email_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_yes_email_message.Location = New System.Drawing.Point(153, 128)
        Me.tbxOutput_on_yes_email_message.Multiline = True
        Me.tbxOutput_on_yes_email_message.Name = "tbxOutput_on_yes_email_message"
        Me.tbxOutput_on_yes_email_message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbxOutput_on_yes_email_message.Size = New System.Drawing.Size(328, 88)
        Me.tbxOutput_on_yes_email_message.TabIndex = 8
        '
        'tbxOutput_on_yes_operator_message
        '
        Me.tbxOutput_on_yes_operator_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_yes_operator_message.Location = New System.Drawing.Point(153, 222)
        Me.tbxOutput_on_yes_operator_message.Name = "tbxOutput_on_yes_operator_message"
        Me.tbxOutput_on_yes_operator_message.Size = New System.Drawing.Size(328, 20)
        Me.tbxOutput_on_yes_operator_message.TabIndex = 9
        '
        'cbxOutput_on_yes_finish_activity
        '
        Me.cbxOutput_on_yes_finish_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_yes_finish_activity.Location = New System.Drawing.Point(153, 247)
        Me.cbxOutput_on_yes_finish_activity.Name = "cbxOutput_on_yes_finish_activity"
        Me.cbxOutput_on_yes_finish_activity.Size = New System.Drawing.Size(328, 24)
        Me.cbxOutput_on_yes_finish_activity.TabIndex = 25
        Me.cbxOutput_on_yes_finish_activity.UseVisualStyleBackColor = True
        '
        'cbeOutput_on_yes_action_list
        '
        Me.cbeOutput_on_yes_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeOutput_on_yes_action_list.Location = New System.Drawing.Point(153, 277)
        Me.cbeOutput_on_yes_action_list.Name = "cbeOutput_on_yes_action_list"
        Me.cbeOutput_on_yes_action_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeOutput_on_yes_action_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeOutput_on_yes_action_list.Size = New System.Drawing.Size(328, 20)
        Me.cbeOutput_on_yes_action_list.TabIndex = 27
        '
        'cmbActivity_to_create_yes
        '
        Me.cmbActivity_to_create_yes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbActivity_to_create_yes.Location = New System.Drawing.Point(153, 3)
        Me.cmbActivity_to_create_yes.Name = "cmbActivity_to_create_yes"
        Me.cmbActivity_to_create_yes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbActivity_to_create_yes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbActivity_to_create_yes.Size = New System.Drawing.Size(328, 20)
        Me.cmbActivity_to_create_yes.TabIndex = 28
        '
        'seQuantity_to_create_yes
        '
        Me.seQuantity_to_create_yes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seQuantity_to_create_yes.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_yes.Location = New System.Drawing.Point(153, 28)
        Me.seQuantity_to_create_yes.Name = "seQuantity_to_create_yes"
        Me.seQuantity_to_create_yes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity_to_create_yes.Properties.IsFloatValue = False
        Me.seQuantity_to_create_yes.Properties.Mask.EditMask = "N00"
        Me.seQuantity_to_create_yes.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seQuantity_to_create_yes.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_yes.Size = New System.Drawing.Size(328, 20)
        Me.seQuantity_to_create_yes.TabIndex = 29
        '
        'gbxOutput_row_no
        '
        Me.gbxOutput_row_no.Controls.Add(Me.tblpOutput_on_no)
        Me.gbxOutput_row_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxOutput_row_no.Location = New System.Drawing.Point(499, 3)
        Me.gbxOutput_row_no.Name = "gbxOutput_row_no"
        Me.gbxOutput_row_no.Size = New System.Drawing.Size(490, 318)
        Me.gbxOutput_row_no.TabIndex = 1
        Me.gbxOutput_row_no.TabStop = False
        Me.gbxOutput_row_no.Text = "Output on No"
        '
        'tblpOutput_on_no
        '
        Me.tblpOutput_on_no.ColumnCount = 2
        Me.tblpOutput_on_no.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpOutput_on_no.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOutput_on_no.Controls.Add(Me.lblQuantity_to_create_no, 0, 1)
        Me.tblpOutput_on_no.Controls.Add(Me.lblActivity_to_create_no, 0, 0)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_action_list, 0, 8)
        Me.tblpOutput_on_no.Controls.Add(Me.beOutput_on_no_output_folder, 1, 2)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_output_folder, 0, 2)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_email_address, 0, 3)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_email_header, 0, 4)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_email_message, 0, 5)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_operator_message, 0, 6)
        Me.tblpOutput_on_no.Controls.Add(Me.lblOutput_on_no_finish_activity, 0, 7)
        Me.tblpOutput_on_no.Controls.Add(Me.tbxOutput_on_no_operator_message, 1, 6)
        Me.tblpOutput_on_no.Controls.Add(Me.tbxOutput_on_no_email_message, 1, 5)
        Me.tblpOutput_on_no.Controls.Add(Me.tbxOutput_on_no_email_header, 1, 4)
        Me.tblpOutput_on_no.Controls.Add(Me.tbxOutput_on_no_email_address, 1, 3)
        Me.tblpOutput_on_no.Controls.Add(Me.cbxOutput_on_no_finish_activity, 1, 7)
        Me.tblpOutput_on_no.Controls.Add(Me.cbeOutput_on_no_action_list, 1, 8)
        Me.tblpOutput_on_no.Controls.Add(Me.cmbActivity_to_create_no, 1, 0)
        Me.tblpOutput_on_no.Controls.Add(Me.seQuantity_to_create_no, 1, 1)
        Me.tblpOutput_on_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOutput_on_no.Location = New System.Drawing.Point(3, 16)
        Me.tblpOutput_on_no.Name = "tblpOutput_on_no"
        Me.tblpOutput_on_no.RowCount = 9
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOutput_on_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpOutput_on_no.Size = New System.Drawing.Size(484, 299)
        Me.tblpOutput_on_no.TabIndex = 0
        '
        'lblQuantity_to_create_no
        '
        Me.lblQuantity_to_create_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity_to_create_no.Location = New System.Drawing.Point(3, 25)
        Me.lblQuantity_to_create_no.Name = "lblQuantity_to_create_no"
        Me.lblQuantity_to_create_no.Size = New System.Drawing.Size(144, 25)
        Me.lblQuantity_to_create_no.TabIndex = 32
        Me.lblQuantity_to_create_no.Text = "Quantity to create"
        Me.lblQuantity_to_create_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivity_to_create_no
        '
        Me.lblActivity_to_create_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActivity_to_create_no.Location = New System.Drawing.Point(3, 0)
        Me.lblActivity_to_create_no.Name = "lblActivity_to_create_no"
        Me.lblActivity_to_create_no.Size = New System.Drawing.Size(144, 25)
        Me.lblActivity_to_create_no.TabIndex = 31
        Me.lblActivity_to_create_no.Text = "Activity to create"
        Me.lblActivity_to_create_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_no_action_list
        '
        Me.lblOutput_on_no_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_action_list.Location = New System.Drawing.Point(3, 274)
        Me.lblOutput_on_no_action_list.Name = "lblOutput_on_no_action_list"
        Me.lblOutput_on_no_action_list.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_no_action_list.TabIndex = 26
        Me.lblOutput_on_no_action_list.Text = "Styraktivitet"
        Me.lblOutput_on_no_action_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'beOutput_on_no_output_folder
        '
        Me.beOutput_on_no_output_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.beOutput_on_no_output_folder.Location = New System.Drawing.Point(153, 53)
        Me.beOutput_on_no_output_folder.Name = "beOutput_on_no_output_folder"
        Me.beOutput_on_no_output_folder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beOutput_on_no_output_folder.Size = New System.Drawing.Size(328, 20)
        Me.beOutput_on_no_output_folder.TabIndex = 24
        '
        'lblOutput_on_no_output_folder
        '
        Me.lblOutput_on_no_output_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_output_folder.Location = New System.Drawing.Point(3, 50)
        Me.lblOutput_on_no_output_folder.Name = "lblOutput_on_no_output_folder"
        Me.lblOutput_on_no_output_folder.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_no_output_folder.TabIndex = 0
        Me.lblOutput_on_no_output_folder.Text = "Output folder:"
        Me.lblOutput_on_no_output_folder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_no_email_address
        '
        Me.lblOutput_on_no_email_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_email_address.Location = New System.Drawing.Point(3, 75)
        Me.lblOutput_on_no_email_address.Name = "lblOutput_on_no_email_address"
        Me.lblOutput_on_no_email_address.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_no_email_address.TabIndex = 1
        Me.lblOutput_on_no_email_address.Text = "E-mail address:"
        Me.lblOutput_on_no_email_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_no_email_header
        '
        Me.lblOutput_on_no_email_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_email_header.Location = New System.Drawing.Point(3, 100)
        Me.lblOutput_on_no_email_header.Name = "lblOutput_on_no_email_header"
        Me.lblOutput_on_no_email_header.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_no_email_header.TabIndex = 2
        Me.lblOutput_on_no_email_header.Text = "E-mail header:"
        Me.lblOutput_on_no_email_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_no_email_message
        '
        Me.lblOutput_on_no_email_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_email_message.Location = New System.Drawing.Point(3, 125)
        Me.lblOutput_on_no_email_message.Name = "lblOutput_on_no_email_message"
        Me.lblOutput_on_no_email_message.Size = New System.Drawing.Size(144, 94)
        Me.lblOutput_on_no_email_message.TabIndex = 3
        Me.lblOutput_on_no_email_message.Text = "E-mail message:"
        Me.lblOutput_on_no_email_message.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutput_on_no_operator_message
        '
        Me.lblOutput_on_no_operator_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_operator_message.Location = New System.Drawing.Point(3, 219)
        Me.lblOutput_on_no_operator_message.Name = "lblOutput_on_no_operator_message"
        Me.lblOutput_on_no_operator_message.Size = New System.Drawing.Size(144, 25)
        Me.lblOutput_on_no_operator_message.TabIndex = 4
        Me.lblOutput_on_no_operator_message.Text = "Operator message:"
        Me.lblOutput_on_no_operator_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_no_finish_activity
        '
        Me.lblOutput_on_no_finish_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_no_finish_activity.Location = New System.Drawing.Point(3, 244)
        Me.lblOutput_on_no_finish_activity.Name = "lblOutput_on_no_finish_activity"
        Me.lblOutput_on_no_finish_activity.Size = New System.Drawing.Size(144, 30)
        Me.lblOutput_on_no_finish_activity.TabIndex = 5
        Me.lblOutput_on_no_finish_activity.Text = "Finish activity:"
        Me.lblOutput_on_no_finish_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxOutput_on_no_operator_message
        '
        Me.tbxOutput_on_no_operator_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_no_operator_message.Location = New System.Drawing.Point(153, 222)
        Me.tbxOutput_on_no_operator_message.Name = "tbxOutput_on_no_operator_message"
        Me.tbxOutput_on_no_operator_message.Size = New System.Drawing.Size(328, 20)
        Me.tbxOutput_on_no_operator_message.TabIndex = 6
        '
        'tbxOutput_on_no_email_message
        '
        Me.tbxOutput_on_no_email_message.AcceptsReturn = True
        Me.tbxOutput_on_no_email_message.AcceptsTab = True
        Me.tbxOutput_on_no_email_message.AccessibleDescription = "s"
        Me.tbxOutput_on_no_email_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_no_email_message.Location = New System.Drawing.Point(153, 128)
        Me.tbxOutput_on_no_email_message.Multiline = True
        Me.tbxOutput_on_no_email_message.Name = "tbxOutput_on_no_email_message"
        Me.tbxOutput_on_no_email_message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbxOutput_on_no_email_message.Size = New System.Drawing.Size(328, 88)
        Me.tbxOutput_on_no_email_message.TabIndex = 7
        '
        'tbxOutput_on_no_email_header
        '
        Me.tbxOutput_on_no_email_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_no_email_header.Location = New System.Drawing.Point(153, 103)
        Me.tbxOutput_on_no_email_header.Name = "tbxOutput_on_no_email_header"
        Me.tbxOutput_on_no_email_header.Size = New System.Drawing.Size(328, 20)
        Me.tbxOutput_on_no_email_header.TabIndex = 8
        '
        'tbxOutput_on_no_email_address
        '
        Me.tbxOutput_on_no_email_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_no_email_address.Location = New System.Drawing.Point(153, 78)
        Me.tbxOutput_on_no_email_address.Name = "tbxOutput_on_no_email_address"
        Me.tbxOutput_on_no_email_address.Size = New System.Drawing.Size(328, 20)
        Me.tbxOutput_on_no_email_address.TabIndex = 9
        '
        'cbxOutput_on_no_finish_activity
        '
        Me.cbxOutput_on_no_finish_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_no_finish_activity.Location = New System.Drawing.Point(153, 247)
        Me.cbxOutput_on_no_finish_activity.Name = "cbxOutput_on_no_finish_activity"
        Me.cbxOutput_on_no_finish_activity.Size = New System.Drawing.Size(328, 24)
        Me.cbxOutput_on_no_finish_activity.TabIndex = 25
        Me.cbxOutput_on_no_finish_activity.UseVisualStyleBackColor = True
        '
        'cbeOutput_on_no_action_list
        '
        Me.cbeOutput_on_no_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeOutput_on_no_action_list.Location = New System.Drawing.Point(153, 277)
        Me.cbeOutput_on_no_action_list.Name = "cbeOutput_on_no_action_list"
        Me.cbeOutput_on_no_action_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeOutput_on_no_action_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeOutput_on_no_action_list.Size = New System.Drawing.Size(328, 20)
        Me.cbeOutput_on_no_action_list.TabIndex = 27
        '
        'cmbActivity_to_create_no
        '
        Me.cmbActivity_to_create_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbActivity_to_create_no.Location = New System.Drawing.Point(153, 3)
        Me.cmbActivity_to_create_no.Name = "cmbActivity_to_create_no"
        Me.cmbActivity_to_create_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbActivity_to_create_no.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbActivity_to_create_no.Size = New System.Drawing.Size(328, 20)
        Me.cmbActivity_to_create_no.TabIndex = 28
        '
        'seQuantity_to_create_no
        '
        Me.seQuantity_to_create_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seQuantity_to_create_no.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_no.Location = New System.Drawing.Point(153, 28)
        Me.seQuantity_to_create_no.Name = "seQuantity_to_create_no"
        Me.seQuantity_to_create_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity_to_create_no.Properties.IsFloatValue = False
        Me.seQuantity_to_create_no.Properties.Mask.EditMask = "N00"
        Me.seQuantity_to_create_no.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seQuantity_to_create_no.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_no.Size = New System.Drawing.Size(328, 20)
        Me.seQuantity_to_create_no.TabIndex = 29
        '
        'tpOther
        '
        Me.tpOther.Controls.Add(Me.tlpOther)
        Me.tpOther.Location = New System.Drawing.Point(4, 22)
        Me.tpOther.Name = "tpOther"
        Me.tpOther.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOther.Size = New System.Drawing.Size(998, 330)
        Me.tpOther.TabIndex = 3
        Me.tpOther.Text = "Other"
        Me.tpOther.UseVisualStyleBackColor = True
        '
        'tlpOther
        '
        Me.tlpOther.ColumnCount = 4
        Me.tlpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpOther.Controls.Add(Me.cbeMeasurement_method, 3, 1)
        Me.tlpOther.Controls.Add(Me.lblMeasurement_method, 2, 1)
        Me.tlpOther.Controls.Add(Me.lblUpdate_pallet_flag, 0, 0)
        Me.tlpOther.Controls.Add(Me.lblUpdate_pallet_flag_field, 0, 1)
        Me.tlpOther.Controls.Add(Me.ceUpdate_pallet_flag, 1, 0)
        Me.tlpOther.Controls.Add(Me.cbeUpdate_pallet_flag_field, 1, 1)
        Me.tlpOther.Controls.Add(Me.chkSkip_create_on_activity_create, 1, 2)
        Me.tlpOther.Controls.Add(Me.lblSkip_create_on_activity_create, 0, 2)
        Me.tlpOther.Controls.Add(Me.txtMeasureposition, 3, 0)
        Me.tlpOther.Controls.Add(Me.lblMeasure_position, 2, 0)
        Me.tlpOther.Controls.Add(Me.txtDrawingnumber, 1, 3)
        Me.tlpOther.Controls.Add(Me.lblDrawing_number, 0, 3)
        Me.tlpOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOther.Location = New System.Drawing.Point(3, 3)
        Me.tlpOther.Name = "tlpOther"
        Me.tlpOther.RowCount = 5
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOther.Size = New System.Drawing.Size(992, 324)
        Me.tlpOther.TabIndex = 0
        '
        'cbeMeasurement_method
        '
        Me.cbeMeasurement_method.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMeasurement_method.Location = New System.Drawing.Point(644, 33)
        Me.cbeMeasurement_method.Name = "cbeMeasurement_method"
        Me.cbeMeasurement_method.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMeasurement_method.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMeasurement_method.Size = New System.Drawing.Size(345, 20)
        Me.cbeMeasurement_method.TabIndex = 40
        '
        'lblMeasurement_method
        '
        Me.lblMeasurement_method.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMeasurement_method.Location = New System.Drawing.Point(504, 30)
        Me.lblMeasurement_method.Name = "lblMeasurement_method"
        Me.lblMeasurement_method.Size = New System.Drawing.Size(134, 30)
        Me.lblMeasurement_method.TabIndex = 39
        Me.lblMeasurement_method.Text = "Measurement method"
        Me.lblMeasurement_method.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpdate_pallet_flag
        '
        Me.lblUpdate_pallet_flag.Appearance.Options.UseTextOptions = True
        Me.lblUpdate_pallet_flag.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUpdate_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpdate_pallet_flag.Location = New System.Drawing.Point(3, 3)
        Me.lblUpdate_pallet_flag.Name = "lblUpdate_pallet_flag"
        Me.lblUpdate_pallet_flag.Size = New System.Drawing.Size(144, 24)
        Me.lblUpdate_pallet_flag.TabIndex = 0
        Me.lblUpdate_pallet_flag.Text = "Update pallet flag:"
        '
        'lblUpdate_pallet_flag_field
        '
        Me.lblUpdate_pallet_flag_field.Appearance.Options.UseTextOptions = True
        Me.lblUpdate_pallet_flag_field.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUpdate_pallet_flag_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpdate_pallet_flag_field.Location = New System.Drawing.Point(3, 33)
        Me.lblUpdate_pallet_flag_field.Name = "lblUpdate_pallet_flag_field"
        Me.lblUpdate_pallet_flag_field.Size = New System.Drawing.Size(144, 24)
        Me.lblUpdate_pallet_flag_field.TabIndex = 1
        Me.lblUpdate_pallet_flag_field.Text = "Field:"
        '
        'ceUpdate_pallet_flag
        '
        Me.ceUpdate_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceUpdate_pallet_flag.Location = New System.Drawing.Point(153, 3)
        Me.ceUpdate_pallet_flag.Name = "ceUpdate_pallet_flag"
        Me.ceUpdate_pallet_flag.Properties.Caption = ""
        Me.ceUpdate_pallet_flag.Size = New System.Drawing.Size(345, 24)
        Me.ceUpdate_pallet_flag.TabIndex = 2
        '
        'cbeUpdate_pallet_flag_field
        '
        Me.cbeUpdate_pallet_flag_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeUpdate_pallet_flag_field.Enabled = False
        Me.cbeUpdate_pallet_flag_field.Location = New System.Drawing.Point(153, 33)
        Me.cbeUpdate_pallet_flag_field.Name = "cbeUpdate_pallet_flag_field"
        Me.cbeUpdate_pallet_flag_field.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeUpdate_pallet_flag_field.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeUpdate_pallet_flag_field.Size = New System.Drawing.Size(345, 20)
        Me.cbeUpdate_pallet_flag_field.TabIndex = 3
        '
        'chkSkip_create_on_activity_create
        '
        Me.chkSkip_create_on_activity_create.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkSkip_create_on_activity_create.Location = New System.Drawing.Point(153, 63)
        Me.chkSkip_create_on_activity_create.Name = "chkSkip_create_on_activity_create"
        Me.chkSkip_create_on_activity_create.Properties.Caption = ""
        Me.chkSkip_create_on_activity_create.Size = New System.Drawing.Size(345, 24)
        Me.chkSkip_create_on_activity_create.TabIndex = 4
        '
        'lblSkip_create_on_activity_create
        '
        Me.lblSkip_create_on_activity_create.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSkip_create_on_activity_create.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSkip_create_on_activity_create.Location = New System.Drawing.Point(3, 63)
        Me.lblSkip_create_on_activity_create.Name = "lblSkip_create_on_activity_create"
        Me.lblSkip_create_on_activity_create.Size = New System.Drawing.Size(144, 24)
        Me.lblSkip_create_on_activity_create.TabIndex = 5
        Me.lblSkip_create_on_activity_create.Text = "Skip create on activity create"
        '
        'txtMeasureposition
        '
        Me.txtMeasureposition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMeasureposition.Location = New System.Drawing.Point(644, 3)
        Me.txtMeasureposition.Name = "txtMeasureposition"
        Me.txtMeasureposition.Size = New System.Drawing.Size(345, 20)
        Me.txtMeasureposition.TabIndex = 38
        '
        'lblMeasure_position
        '
        Me.lblMeasure_position.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMeasure_position.Location = New System.Drawing.Point(504, 0)
        Me.lblMeasure_position.Name = "lblMeasure_position"
        Me.lblMeasure_position.Size = New System.Drawing.Size(134, 30)
        Me.lblMeasure_position.TabIndex = 36
        Me.lblMeasure_position.Text = "Measureposition"
        Me.lblMeasure_position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrawingnumber
        '
        Me.txtDrawingnumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDrawingnumber.Location = New System.Drawing.Point(153, 93)
        Me.txtDrawingnumber.Name = "txtDrawingnumber"
        Me.txtDrawingnumber.Size = New System.Drawing.Size(345, 20)
        Me.txtDrawingnumber.TabIndex = 37
        '
        'lblDrawing_number
        '
        Me.lblDrawing_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDrawing_number.Location = New System.Drawing.Point(3, 90)
        Me.lblDrawing_number.Name = "lblDrawing_number"
        Me.lblDrawing_number.Size = New System.Drawing.Size(144, 30)
        Me.lblDrawing_number.TabIndex = 35
        Me.lblDrawing_number.Text = "Drawingnumber"
        Me.lblDrawing_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(687, 376)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "Update"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(768, 376)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 12
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(849, 376)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btDelete
        '
        Me.btDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btDelete.Location = New System.Drawing.Point(930, 376)
        Me.btDelete.Name = "btDelete"
        Me.btDelete.Size = New System.Drawing.Size(75, 23)
        Me.btDelete.TabIndex = 10
        Me.btDelete.Text = "Delete"
        Me.btDelete.UseVisualStyleBackColor = True
        '
        'gcLines
        '
        Me.gcLines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcLines.Location = New System.Drawing.Point(6, 405)
        Me.gcLines.MainView = Me.gvLines
        Me.gcLines.Name = "gcLines"
        Me.gcLines.Size = New System.Drawing.Size(1006, 290)
        Me.gcLines.TabIndex = 0
        Me.gcLines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLines})
        '
        'gvLines
        '
        Me.gvLines.Appearance.OddRow.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gvLines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLines.GridControl = Me.gcLines
        Me.gvLines.Name = "gvLines"
        Me.gvLines.OptionsBehavior.Editable = False
        Me.gvLines.OptionsView.EnableAppearanceOddRow = True
        Me.gvLines.OptionsView.ShowGroupPanel = False
        '
        'bgwLoadChecklistLines
        '
        '
        'ucInternal_activity_checklist_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbxLines)
        Me.Controls.Add(Me.gbxChecklist)
        Me.Name = "ucInternal_activity_checklist_admin"
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.gbxChecklist.ResumeLayout(False)
        CType(Me.cbxChecklist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxLines.ResumeLayout(False)
        Me.tcLines.ResumeLayout(False)
        Me.tbpMain_lines.ResumeLayout(False)
        Me.tblpLines.ResumeLayout(False)
        Me.tblpLines.PerformLayout()
        Me.tcValue_selection.ResumeLayout(False)
        Me.tpInput.ResumeLayout(False)
        Me.tblpInput.ResumeLayout(False)
        Me.tblpInput.PerformLayout()
        CType(Me.tbxScan_directory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.cmbSql_queries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpStandard_value.ResumeLayout(False)
        Me.tblpStandard_value.ResumeLayout(False)
        Me.tpFrom_parts.ResumeLayout(False)
        Me.tblpFrom_parts.ResumeLayout(False)
        Me.tblpFrom_parts.PerformLayout()
        CType(Me.cbeParts_upper_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeParts_upper_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeParts_nominal_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeParts_lower_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeParts_lower_reasonable_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpConditions.ResumeLayout(False)
        Me.tblpConditions.ResumeLayout(False)
        Me.tblpConditions.PerformLayout()
        CType(Me.cmbMulti_condition_machines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMulti_condition_part_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMulti_condition_part_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMulti_condition_tool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCondition_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seFrequency_offset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeCondition_from_part_info.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teCondition_from_part_info.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpOutput_from_row.ResumeLayout(False)
        Me.tblpOutput_row.ResumeLayout(False)
        Me.gbxOutput_row_yes.ResumeLayout(False)
        Me.tblpOutput_on_yes.ResumeLayout(False)
        Me.tblpOutput_on_yes.PerformLayout()
        CType(Me.beOutput_on_yes_output_folder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeOutput_on_yes_action_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbActivity_to_create_yes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seQuantity_to_create_yes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxOutput_row_no.ResumeLayout(False)
        Me.tblpOutput_on_no.ResumeLayout(False)
        Me.tblpOutput_on_no.PerformLayout()
        CType(Me.beOutput_on_no_output_folder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeOutput_on_no_action_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbActivity_to_create_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seQuantity_to_create_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpOther.ResumeLayout(False)
        Me.tlpOther.ResumeLayout(False)
        Me.tlpOther.PerformLayout()
        CType(Me.cbeMeasurement_method.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUpdate_pallet_flag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeUpdate_pallet_flag_field.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSkip_create_on_activity_create.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.folderBehaviorManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
