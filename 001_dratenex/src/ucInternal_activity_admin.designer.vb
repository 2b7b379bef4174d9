Partial Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbcList_of_internal_activities = New System.Windows.Forms.GroupBox()
        Me.gcActivities = New DevExpress.XtraGrid.GridControl()
        Me.gvActivities = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gbxInternal_activity = New System.Windows.Forms.GroupBox()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tbpActivities = New System.Windows.Forms.TabPage()
        Me.tlpInternal_activities = New System.Windows.Forms.TableLayoutPanel()
        Me.cbDelete_if_checklist_empty = New System.Windows.Forms.CheckBox()
        Me.lblDelete_if_checklist_empty = New System.Windows.Forms.Label()
        Me.cmbMultiple_order_settings = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMultiple_order_settings = New System.Windows.Forms.Label()
        Me.lblCreate_later = New System.Windows.Forms.Label()
        Me.tbxDuration = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.cxStart_manually = New System.Windows.Forms.CheckBox()
        Me.lblPart_no = New System.Windows.Forms.Label()
        Me.cxActive = New System.Windows.Forms.CheckBox()
        Me.cbxOp_no = New System.Windows.Forms.ComboBox()
        Me.lbloperation_number = New System.Windows.Forms.Label()
        Me.lblDuration = New System.Windows.Forms.Label()
        Me.lblPre_create = New System.Windows.Forms.Label()
        Me.tbxDescription = New System.Windows.Forms.TextBox()
        Me.tbxPre_create = New System.Windows.Forms.TextBox()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.lblStart_manually = New System.Windows.Forms.Label()
        Me.lblAuthentication_mode = New System.Windows.Forms.Label()
        Me.cbxAuthentication_mode = New System.Windows.Forms.ComboBox()
        Me.lblPart_type = New System.Windows.Forms.Label()
        Me.cbxPart_type = New System.Windows.Forms.ComboBox()
        Me.cbxDuration_type = New System.Windows.Forms.ComboBox()
        Me.cbxPart_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxSchedule = New System.Windows.Forms.ComboBox()
        Me.lblSchedule = New System.Windows.Forms.Label()
        Me.cbxType = New System.Windows.Forms.ComboBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cbxChecklists = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblChecklist = New System.Windows.Forms.Label()
        Me.cbxTool_id = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblTool_id = New System.Windows.Forms.Label()
        Me.cbxCategory = New System.Windows.Forms.ComboBox()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.cbxZone = New System.Windows.Forms.ComboBox()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.cbxDepartment = New System.Windows.Forms.ComboBox()
        Me.lblDepartment = New System.Windows.Forms.Label()
        Me.cbxMachines = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.tbxAlarm_period = New System.Windows.Forms.TextBox()
        Me.lblAlarm_period = New System.Windows.Forms.Label()
        Me.cbxInput_group = New System.Windows.Forms.ComboBox()
        Me.lblInput_group = New System.Windows.Forms.Label()
        Me.tbxCreate_later = New System.Windows.Forms.TextBox()
        Me.lblUnique_activity = New System.Windows.Forms.Label()
        Me.cbUnique = New System.Windows.Forms.CheckBox()
        Me.tbpOutput = New System.Windows.Forms.TabPage()
        Me.cbxOutput_on_create_tab = New System.Windows.Forms.TabControl()
        Me.tabpOk = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbOutput_on_ok_message_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_ok_message_group = New System.Windows.Forms.Label()
        Me.lblQuantity_to_create = New System.Windows.Forms.Label()
        Me.cbxOutput_on_ok_action_list = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_ok_action_list = New System.Windows.Forms.Label()
        Me.lblOutput_on_ok_create_after = New System.Windows.Forms.Label()
        Me.lblOutput_on_ok_mail_address = New System.Windows.Forms.Label()
        Me.lblOutput_on_ok_mail_title = New System.Windows.Forms.Label()
        Me.cbxOutput_on_ok_enter_time = New System.Windows.Forms.CheckBox()
        Me.tbxOutput_on_ok_create_after = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_ok_mail_address = New System.Windows.Forms.TextBox()
        Me.seQuantity_to_create_ok = New DevExpress.XtraEditors.SpinEdit()
        Me.tbxOutput_on_ok_mail_message = New System.Windows.Forms.TextBox()
        Me.cmbOutput_on_ok_create_activity = New System.Windows.Forms.ComboBox()
        Me.lblOutput_on_ok_mail_message = New System.Windows.Forms.Label()
        Me.tbxOutput_on_ok_mail_title = New System.Windows.Forms.TextBox()
        Me.lblOutput_on_ok_create_activity = New System.Windows.Forms.Label()
        Me.tabpDeviation = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbOutput_on_deviation_message_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_deviation_message_group = New System.Windows.Forms.Label()
        Me.lblQuantity_to_create_2 = New System.Windows.Forms.Label()
        Me.cbxOutput_on_deviation_action_list = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_deviation_action_list = New System.Windows.Forms.Label()
        Me.lblOutput_on_deviation_create_activity = New System.Windows.Forms.Label()
        Me.lblOutput_on_deviation_create_after = New System.Windows.Forms.Label()
        Me.lblOutput_on_deviation_mail_address = New System.Windows.Forms.Label()
        Me.lblOutput_on_deviation_mail_title = New System.Windows.Forms.Label()
        Me.cbxOutput_on_deviation_enter_time = New System.Windows.Forms.CheckBox()
        Me.cmbOutput_on_deviation_create_activity = New System.Windows.Forms.ComboBox()
        Me.seQuantity_to_create_deviation = New DevExpress.XtraEditors.SpinEdit()
        Me.tbxOutput_on_deviation_create_after = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_deviation_mail_address = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_deviation_mail_title = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_deviation_mail_message = New System.Windows.Forms.TextBox()
        Me.lblOutput_on_deviation_mail_message = New System.Windows.Forms.Label()
        Me.chkIncludeQuestionsWithDeviations = New System.Windows.Forms.CheckBox()
        Me.tabpCanceled = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbOutput_on_cancel_message_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_cancel_message_group = New System.Windows.Forms.Label()
        Me.cbxOutput_on_cancel_action_list = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_cancel_action_list = New System.Windows.Forms.Label()
        Me.lblOutput_on_cancelled_mail_address = New System.Windows.Forms.Label()
        Me.lblOutput_on_cancelled_mail_title = New System.Windows.Forms.Label()
        Me.tbxOutput_on_cancelled_mail_address = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_cancelled_mail_title = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_cancelled_mail_message = New System.Windows.Forms.TextBox()
        Me.lblOutput_on_cancelled_mail_message = New System.Windows.Forms.Label()
        Me.tabpCreated = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbOutput_on_create_message_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_create_message_group = New System.Windows.Forms.Label()
        Me.lblOutput_on_created_quantity = New System.Windows.Forms.Label()
        Me.cbxOutput_on_create_action_list = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOutput_on_created_action_list = New System.Windows.Forms.Label()
        Me.lblOutput_on_created_create_after = New System.Windows.Forms.Label()
        Me.lblOutput_on_created_mail_address = New System.Windows.Forms.Label()
        Me.lblOutput_on_created_mail_title = New System.Windows.Forms.Label()
        Me.cbxOutput_on_create_enter_time = New System.Windows.Forms.CheckBox()
        Me.tbxOutput_on_create_create_after = New System.Windows.Forms.TextBox()
        Me.tbxOutput_on_create_mail_address = New System.Windows.Forms.TextBox()
        Me.seQuantity_to_create_create = New DevExpress.XtraEditors.SpinEdit()
        Me.tbxOutput_on_create_mail_message = New System.Windows.Forms.TextBox()
        Me.cmbOutput_on_create_create_activity = New System.Windows.Forms.ComboBox()
        Me.lblOutput_on_created_mail_message = New System.Windows.Forms.Label()
        Me.tbxOutput_on_create_mail_title = New System.Windows.Forms.TextBox()
        Me.lblOutput_on_created_create_activity = New System.Windows.Forms.Label()
        Me.tbpOther = New System.Windows.Forms.TabPage()
        Me.tblpOther = New System.Windows.Forms.TableLayoutPanel()
        Me.cbOnly_once_per_order = New System.Windows.Forms.CheckBox()
        Me.lblOnly_once_per_order = New System.Windows.Forms.Label()
        Me.lblMaintenance_ID = New System.Windows.Forms.Label()
        Me.lblShow_extra_desc_instead_of_pdf = New System.Windows.Forms.Label()
        Me.txtMainenanceID = New System.Windows.Forms.TextBox()
        Me.chkShowExtraDescriptionInsteadOfPDF = New System.Windows.Forms.CheckBox()
        Me.lblSpecial_function = New System.Windows.Forms.Label()
        Me.lblExtra_info_1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbeExtra_info_1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblBlock_first_piece = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrder_bound = New DevExpress.XtraEditors.LabelControl()
        Me.ceBlock_first_piece = New DevExpress.XtraEditors.CheckEdit()
        Me.ceOrder_bound = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxRules = New System.Windows.Forms.ComboBox()
        Me.lblRules = New System.Windows.Forms.Label()
        Me.cbxSpecial_function = New System.Windows.Forms.ComboBox()
        Me.lblBlock_pallet_flag = New DevExpress.XtraEditors.LabelControl()
        Me.ceBlock_pallet_flag = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSuppress_warning_inactive_part = New DevExpress.XtraEditors.LabelControl()
        Me.lblSuppress_warning_inactive_tool = New DevExpress.XtraEditors.LabelControl()
        Me.cbxSuppress_warning_inactive_tool = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxSuppress_warning_inactive_part = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxUseMultipleChecklists = New System.Windows.Forms.CheckBox()
        Me.lblUseMultipleChecklists = New System.Windows.Forms.Label()
        Me.gbxUseMultipleChecklists = New System.Windows.Forms.GroupBox()
        Me.tbpProcess_values = New System.Windows.Forms.TabPage()
        Me.lblDelay_after_create = New DevExpress.XtraEditors.LabelControl()
        Me.lblSet_to_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblSet_if_value_is = New DevExpress.XtraEditors.LabelControl()
        Me.txtSet_to_value = New DevExpress.XtraEditors.TextEdit()
        Me.nudDelay_after_create = New DevExpress.XtraEditors.SpinEdit()
        Me.lblProcess_value = New DevExpress.XtraEditors.LabelControl()
        Me.txtSet_if_value_is = New DevExpress.XtraEditors.TextEdit()
        Me.cmbProcess_values = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tbpConditions = New System.Windows.Forms.TabPage()
        Me.lblFunction = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFunction = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.gbcList_of_internal_activities.SuspendLayout()
        CType(Me.gcActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxInternal_activity.SuspendLayout()
        Me.tcMain.SuspendLayout()
        Me.tbpActivities.SuspendLayout()
        Me.tlpInternal_activities.SuspendLayout()
        CType(Me.cmbMultiple_order_settings.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxPart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxChecklists.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpOutput.SuspendLayout()
        Me.cbxOutput_on_create_tab.SuspendLayout()
        Me.tabpOk.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.cmbOutput_on_ok_message_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxOutput_on_ok_action_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seQuantity_to_create_ok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpDeviation.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cmbOutput_on_deviation_message_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxOutput_on_deviation_action_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seQuantity_to_create_deviation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpCanceled.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.cmbOutput_on_cancel_message_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxOutput_on_cancel_action_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpCreated.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.cmbOutput_on_create_message_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxOutput_on_create_action_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seQuantity_to_create_create.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpOther.SuspendLayout()
        Me.tblpOther.SuspendLayout()
        CType(Me.cbeExtra_info_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBlock_first_piece.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOrder_bound.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBlock_pallet_flag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSuppress_warning_inactive_tool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSuppress_warning_inactive_part.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpProcess_values.SuspendLayout()
        CType(Me.txtSet_to_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDelay_after_create.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSet_if_value_is.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProcess_values.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpConditions.SuspendLayout()
        CType(Me.cmbFunction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbcList_of_internal_activities
        '
        Me.gbcList_of_internal_activities.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbcList_of_internal_activities.Controls.Add(Me.gcActivities)
        Me.gbcList_of_internal_activities.Location = New System.Drawing.Point(3, 295)
        Me.gbcList_of_internal_activities.Name = "gbcList_of_internal_activities"
        Me.gbcList_of_internal_activities.Size = New System.Drawing.Size(1018, 373)
        Me.gbcList_of_internal_activities.TabIndex = 0
        Me.gbcList_of_internal_activities.TabStop = False
        Me.gbcList_of_internal_activities.Text = "List of Internal Activities"
        '
        'gcActivities
        '
        Me.gcActivities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcActivities.Location = New System.Drawing.Point(3, 16)
        Me.gcActivities.MainView = Me.gvActivities
        Me.gcActivities.Name = "gcActivities"
        Me.gcActivities.Size = New System.Drawing.Size(1012, 354)
        Me.gcActivities.TabIndex = 5
        Me.gcActivities.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvActivities})
        '
        'gvActivities
        '
        Me.gvActivities.Appearance.EvenRow.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gvActivities.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvActivities.GridControl = Me.gcActivities
        Me.gvActivities.Name = "gvActivities"
        Me.gvActivities.OptionsBehavior.Editable = False
        Me.gvActivities.OptionsView.EnableAppearanceEvenRow = True
        Me.gvActivities.OptionsView.ShowGroupPanel = False
        '
        'gbxInternal_activity
        '
        Me.gbxInternal_activity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxInternal_activity.Controls.Add(Me.tcMain)
        Me.gbxInternal_activity.Location = New System.Drawing.Point(6, 3)
        Me.gbxInternal_activity.Name = "gbxInternal_activity"
        Me.gbxInternal_activity.Size = New System.Drawing.Size(1015, 286)
        Me.gbxInternal_activity.TabIndex = 1
        Me.gbxInternal_activity.TabStop = False
        Me.gbxInternal_activity.Text = "Internal Activity"
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(Me.tbpActivities)
        Me.tcMain.Controls.Add(Me.tbpOutput)
        Me.tcMain.Controls.Add(Me.tbpOther)
        Me.tcMain.Controls.Add(Me.tbpProcess_values)
        Me.tcMain.Controls.Add(Me.tbpConditions)
        Me.tcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMain.Location = New System.Drawing.Point(3, 16)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(1009, 267)
        Me.tcMain.TabIndex = 17
        '
        'tbpActivities
        '
        Me.tbpActivities.Controls.Add(Me.tlpInternal_activities)
        Me.tbpActivities.Location = New System.Drawing.Point(4, 22)
        Me.tbpActivities.Name = "tbpActivities"
        Me.tbpActivities.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpActivities.Size = New System.Drawing.Size(1001, 241)
        Me.tbpActivities.TabIndex = 0
        Me.tbpActivities.Text = "Activity"
        Me.tbpActivities.UseVisualStyleBackColor = True
        '
        'tlpInternal_activities
        '
        Me.tlpInternal_activities.ColumnCount = 7
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33446!))
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.00085!))
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.00085!))
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.33018!))
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.00169!))
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.33029!))
        Me.tlpInternal_activities.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.00169!))
        Me.tlpInternal_activities.Controls.Add(Me.cbDelete_if_checklist_empty, 6, 6)
        Me.tlpInternal_activities.Controls.Add(Me.lblDelete_if_checklist_empty, 5, 6)
        Me.tlpInternal_activities.Controls.Add(Me.cmbMultiple_order_settings, 6, 4)
        Me.tlpInternal_activities.Controls.Add(Me.lblMultiple_order_settings, 5, 4)
        Me.tlpInternal_activities.Controls.Add(Me.lblCreate_later, 0, 6)
        Me.tlpInternal_activities.Controls.Add(Me.tbxDuration, 1, 4)
        Me.tlpInternal_activities.Controls.Add(Me.lblDescription, 0, 0)
        Me.tlpInternal_activities.Controls.Add(Me.cxStart_manually, 6, 1)
        Me.tlpInternal_activities.Controls.Add(Me.lblPart_no, 0, 1)
        Me.tlpInternal_activities.Controls.Add(Me.cxActive, 6, 0)
        Me.tlpInternal_activities.Controls.Add(Me.cbxOp_no, 1, 3)
        Me.tlpInternal_activities.Controls.Add(Me.lbloperation_number, 0, 3)
        Me.tlpInternal_activities.Controls.Add(Me.lblDuration, 0, 4)
        Me.tlpInternal_activities.Controls.Add(Me.lblPre_create, 0, 5)
        Me.tlpInternal_activities.Controls.Add(Me.tbxDescription, 1, 0)
        Me.tlpInternal_activities.Controls.Add(Me.tbxPre_create, 1, 5)
        Me.tlpInternal_activities.Controls.Add(Me.lblActive, 5, 0)
        Me.tlpInternal_activities.Controls.Add(Me.lblStart_manually, 5, 1)
        Me.tlpInternal_activities.Controls.Add(Me.lblAuthentication_mode, 5, 2)
        Me.tlpInternal_activities.Controls.Add(Me.cbxAuthentication_mode, 6, 2)
        Me.tlpInternal_activities.Controls.Add(Me.lblPart_type, 0, 2)
        Me.tlpInternal_activities.Controls.Add(Me.cbxPart_type, 1, 2)
        Me.tlpInternal_activities.Controls.Add(Me.cbxDuration_type, 2, 4)
        Me.tlpInternal_activities.Controls.Add(Me.cbxPart_no, 1, 1)
        Me.tlpInternal_activities.Controls.Add(Me.cbxSchedule, 4, 7)
        Me.tlpInternal_activities.Controls.Add(Me.lblSchedule, 3, 7)
        Me.tlpInternal_activities.Controls.Add(Me.cbxType, 4, 6)
        Me.tlpInternal_activities.Controls.Add(Me.lblType, 3, 6)
        Me.tlpInternal_activities.Controls.Add(Me.cbxChecklists, 4, 5)
        Me.tlpInternal_activities.Controls.Add(Me.lblChecklist, 3, 5)
        Me.tlpInternal_activities.Controls.Add(Me.cbxTool_id, 4, 4)
        Me.tlpInternal_activities.Controls.Add(Me.lblTool_id, 3, 4)
        Me.tlpInternal_activities.Controls.Add(Me.cbxCategory, 4, 3)
        Me.tlpInternal_activities.Controls.Add(Me.lblCategory, 3, 3)
        Me.tlpInternal_activities.Controls.Add(Me.cbxZone, 4, 2)
        Me.tlpInternal_activities.Controls.Add(Me.lblZone, 3, 2)
        Me.tlpInternal_activities.Controls.Add(Me.cbxDepartment, 4, 1)
        Me.tlpInternal_activities.Controls.Add(Me.lblDepartment, 3, 1)
        Me.tlpInternal_activities.Controls.Add(Me.cbxMachines, 4, 0)
        Me.tlpInternal_activities.Controls.Add(Me.lblMachine_id, 3, 0)
        Me.tlpInternal_activities.Controls.Add(Me.tbxAlarm_period, 1, 7)
        Me.tlpInternal_activities.Controls.Add(Me.lblAlarm_period, 0, 7)
        Me.tlpInternal_activities.Controls.Add(Me.cbxInput_group, 6, 3)
        Me.tlpInternal_activities.Controls.Add(Me.lblInput_group, 5, 3)
        Me.tlpInternal_activities.Controls.Add(Me.tbxCreate_later, 1, 6)
        Me.tlpInternal_activities.Controls.Add(Me.lblUnique_activity, 5, 5)
        Me.tlpInternal_activities.Controls.Add(Me.cbUnique, 6, 5)
        Me.tlpInternal_activities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInternal_activities.Location = New System.Drawing.Point(3, 3)
        Me.tlpInternal_activities.Name = "tlpInternal_activities"
        Me.tlpInternal_activities.RowCount = 8
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tlpInternal_activities.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpInternal_activities.Size = New System.Drawing.Size(995, 235)
        Me.tlpInternal_activities.TabIndex = 16
        '
        'cbDelete_if_checklist_empty
        '
        Me.cbDelete_if_checklist_empty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbDelete_if_checklist_empty.Location = New System.Drawing.Point(796, 183)
        Me.cbDelete_if_checklist_empty.Name = "cbDelete_if_checklist_empty"
        Me.cbDelete_if_checklist_empty.Size = New System.Drawing.Size(196, 24)
        Me.cbDelete_if_checklist_empty.TabIndex = 48
        Me.cbDelete_if_checklist_empty.UseVisualStyleBackColor = True
        '
        'lblDelete_if_checklist_empty
        '
        Me.lblDelete_if_checklist_empty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDelete_if_checklist_empty.Location = New System.Drawing.Point(634, 180)
        Me.lblDelete_if_checklist_empty.Name = "lblDelete_if_checklist_empty"
        Me.lblDelete_if_checklist_empty.Size = New System.Drawing.Size(156, 30)
        Me.lblDelete_if_checklist_empty.TabIndex = 47
        Me.lblDelete_if_checklist_empty.Text = "delete if empty checklist"
        Me.lblDelete_if_checklist_empty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbMultiple_order_settings
        '
        Me.cmbMultiple_order_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMultiple_order_settings.Location = New System.Drawing.Point(796, 123)
        Me.cmbMultiple_order_settings.Name = "cmbMultiple_order_settings"
        Me.cmbMultiple_order_settings.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMultiple_order_settings.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMultiple_order_settings.Size = New System.Drawing.Size(196, 20)
        Me.cmbMultiple_order_settings.TabIndex = 22
        '
        'lblMultiple_order_settings
        '
        Me.lblMultiple_order_settings.AutoSize = True
        Me.lblMultiple_order_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMultiple_order_settings.Location = New System.Drawing.Point(634, 120)
        Me.lblMultiple_order_settings.Name = "lblMultiple_order_settings"
        Me.lblMultiple_order_settings.Size = New System.Drawing.Size(156, 30)
        Me.lblMultiple_order_settings.TabIndex = 44
        Me.lblMultiple_order_settings.Text = "multiple_order_settings"
        Me.lblMultiple_order_settings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCreate_later
        '
        Me.lblCreate_later.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCreate_later.Location = New System.Drawing.Point(3, 180)
        Me.lblCreate_later.Name = "lblCreate_later"
        Me.lblCreate_later.Size = New System.Drawing.Size(126, 30)
        Me.lblCreate_later.TabIndex = 43
        Me.lblCreate_later.Text = "Create later (min):"
        Me.lblCreate_later.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxDuration
        '
        Me.tbxDuration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxDuration.Location = New System.Drawing.Point(135, 123)
        Me.tbxDuration.MaxLength = 20
        Me.tbxDuration.Name = "tbxDuration"
        Me.tbxDuration.Size = New System.Drawing.Size(93, 20)
        Me.tbxDuration.TabIndex = 5
        '
        'lblDescription
        '
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDescription.Location = New System.Drawing.Point(3, 0)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(126, 30)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cxStart_manually
        '
        Me.cxStart_manually.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cxStart_manually.Location = New System.Drawing.Point(796, 33)
        Me.cxStart_manually.Name = "cxStart_manually"
        Me.cxStart_manually.Size = New System.Drawing.Size(196, 24)
        Me.cxStart_manually.TabIndex = 19
        Me.cxStart_manually.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cxStart_manually.UseVisualStyleBackColor = True
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(3, 30)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(126, 30)
        Me.lblPart_no.TabIndex = 1
        Me.lblPart_no.Text = "Part number:"
        Me.lblPart_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cxActive
        '
        Me.cxActive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cxActive.Location = New System.Drawing.Point(796, 3)
        Me.cxActive.Name = "cxActive"
        Me.cxActive.Size = New System.Drawing.Size(196, 24)
        Me.cxActive.TabIndex = 18
        Me.cxActive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cxActive.UseVisualStyleBackColor = True
        '
        'cbxOp_no
        '
        Me.cbxOp_no.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxOp_no.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tlpInternal_activities.SetColumnSpan(Me.cbxOp_no, 2)
        Me.cbxOp_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOp_no.FormattingEnabled = True
        Me.cbxOp_no.Location = New System.Drawing.Point(135, 93)
        Me.cbxOp_no.Name = "cbxOp_no"
        Me.cbxOp_no.Size = New System.Drawing.Size(192, 21)
        Me.cbxOp_no.TabIndex = 4
        '
        'lbloperation_number
        '
        Me.lbloperation_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbloperation_number.Location = New System.Drawing.Point(3, 90)
        Me.lbloperation_number.Name = "lbloperation_number"
        Me.lbloperation_number.Size = New System.Drawing.Size(126, 30)
        Me.lbloperation_number.TabIndex = 2
        Me.lbloperation_number.Text = "Operation number:"
        Me.lbloperation_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDuration
        '
        Me.lblDuration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDuration.Location = New System.Drawing.Point(3, 120)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(126, 30)
        Me.lblDuration.TabIndex = 3
        Me.lblDuration.Text = "Duration:"
        Me.lblDuration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPre_create
        '
        Me.lblPre_create.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPre_create.Location = New System.Drawing.Point(3, 150)
        Me.lblPre_create.Name = "lblPre_create"
        Me.lblPre_create.Size = New System.Drawing.Size(126, 30)
        Me.lblPre_create.TabIndex = 4
        Me.lblPre_create.Text = "Pre create (min):"
        Me.lblPre_create.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxDescription
        '
        Me.tlpInternal_activities.SetColumnSpan(Me.tbxDescription, 2)
        Me.tbxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxDescription.Location = New System.Drawing.Point(135, 3)
        Me.tbxDescription.MaxLength = 199
        Me.tbxDescription.Name = "tbxDescription"
        Me.tbxDescription.Size = New System.Drawing.Size(192, 20)
        Me.tbxDescription.TabIndex = 1
        '
        'tbxPre_create
        '
        Me.tlpInternal_activities.SetColumnSpan(Me.tbxPre_create, 2)
        Me.tbxPre_create.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxPre_create.Location = New System.Drawing.Point(135, 153)
        Me.tbxPre_create.MaxLength = 20
        Me.tbxPre_create.Name = "tbxPre_create"
        Me.tbxPre_create.Size = New System.Drawing.Size(192, 20)
        Me.tbxPre_create.TabIndex = 7
        '
        'lblActive
        '
        Me.lblActive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActive.Location = New System.Drawing.Point(634, 0)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(156, 30)
        Me.lblActive.TabIndex = 16
        Me.lblActive.Text = "Active"
        Me.lblActive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStart_manually
        '
        Me.lblStart_manually.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_manually.Location = New System.Drawing.Point(634, 30)
        Me.lblStart_manually.Name = "lblStart_manually"
        Me.lblStart_manually.Size = New System.Drawing.Size(156, 30)
        Me.lblStart_manually.TabIndex = 17
        Me.lblStart_manually.Text = "Start manually"
        Me.lblStart_manually.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAuthentication_mode
        '
        Me.lblAuthentication_mode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAuthentication_mode.Location = New System.Drawing.Point(634, 60)
        Me.lblAuthentication_mode.Name = "lblAuthentication_mode"
        Me.lblAuthentication_mode.Size = New System.Drawing.Size(156, 30)
        Me.lblAuthentication_mode.TabIndex = 26
        Me.lblAuthentication_mode.Text = "Authentication"
        Me.lblAuthentication_mode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAuthentication_mode
        '
        Me.cbxAuthentication_mode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAuthentication_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAuthentication_mode.FormattingEnabled = True
        Me.cbxAuthentication_mode.Location = New System.Drawing.Point(796, 63)
        Me.cbxAuthentication_mode.Name = "cbxAuthentication_mode"
        Me.cbxAuthentication_mode.Size = New System.Drawing.Size(196, 21)
        Me.cbxAuthentication_mode.TabIndex = 20
        '
        'lblPart_type
        '
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(3, 60)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(126, 30)
        Me.lblPart_type.TabIndex = 30
        Me.lblPart_type.Text = "Part type:"
        Me.lblPart_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxPart_type
        '
        Me.cbxPart_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxPart_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tlpInternal_activities.SetColumnSpan(Me.cbxPart_type, 2)
        Me.cbxPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPart_type.FormattingEnabled = True
        Me.cbxPart_type.Location = New System.Drawing.Point(135, 63)
        Me.cbxPart_type.Name = "cbxPart_type"
        Me.cbxPart_type.Size = New System.Drawing.Size(192, 21)
        Me.cbxPart_type.TabIndex = 3
        '
        'cbxDuration_type
        '
        Me.cbxDuration_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxDuration_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDuration_type.FormattingEnabled = True
        Me.cbxDuration_type.Location = New System.Drawing.Point(234, 123)
        Me.cbxDuration_type.Name = "cbxDuration_type"
        Me.cbxDuration_type.Size = New System.Drawing.Size(93, 21)
        Me.cbxDuration_type.TabIndex = 6
        '
        'cbxPart_no
        '
        Me.tlpInternal_activities.SetColumnSpan(Me.cbxPart_no, 2)
        Me.cbxPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPart_no.Location = New System.Drawing.Point(135, 33)
        Me.cbxPart_no.Name = "cbxPart_no"
        Me.cbxPart_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxPart_no.Size = New System.Drawing.Size(192, 20)
        Me.cbxPart_no.TabIndex = 2
        '
        'cbxSchedule
        '
        Me.cbxSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSchedule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSchedule.FormattingEnabled = True
        Me.cbxSchedule.Location = New System.Drawing.Point(435, 213)
        Me.cbxSchedule.Name = "cbxSchedule"
        Me.cbxSchedule.Size = New System.Drawing.Size(193, 21)
        Me.cbxSchedule.TabIndex = 17
        '
        'lblSchedule
        '
        Me.lblSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSchedule.Location = New System.Drawing.Point(333, 210)
        Me.lblSchedule.Name = "lblSchedule"
        Me.lblSchedule.Size = New System.Drawing.Size(96, 25)
        Me.lblSchedule.TabIndex = 7
        Me.lblSchedule.Text = "Schedule:"
        Me.lblSchedule.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxType
        '
        Me.cbxType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxType.FormattingEnabled = True
        Me.cbxType.Location = New System.Drawing.Point(435, 183)
        Me.cbxType.Name = "cbxType"
        Me.cbxType.Size = New System.Drawing.Size(193, 21)
        Me.cbxType.TabIndex = 16
        '
        'lblType
        '
        Me.lblType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblType.Location = New System.Drawing.Point(333, 180)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(96, 30)
        Me.lblType.TabIndex = 6
        Me.lblType.Text = "Type:"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxChecklists
        '
        Me.cbxChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxChecklists.Location = New System.Drawing.Point(435, 153)
        Me.cbxChecklists.Name = "cbxChecklists"
        Me.cbxChecklists.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxChecklists.Properties.NullText = ""
        Me.cbxChecklists.Properties.PopupSizeable = False
        Me.cbxChecklists.Properties.PopupView = Me.GridView3
        Me.cbxChecklists.Size = New System.Drawing.Size(193, 20)
        Me.cbxChecklists.TabIndex = 15
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'lblChecklist
        '
        Me.lblChecklist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChecklist.Location = New System.Drawing.Point(333, 150)
        Me.lblChecklist.Name = "lblChecklist"
        Me.lblChecklist.Size = New System.Drawing.Size(96, 30)
        Me.lblChecklist.TabIndex = 11
        Me.lblChecklist.Text = "Checklist:"
        Me.lblChecklist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxTool_id
        '
        Me.cbxTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTool_id.Location = New System.Drawing.Point(435, 123)
        Me.cbxTool_id.Name = "cbxTool_id"
        Me.cbxTool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTool_id.Properties.NullText = ""
        Me.cbxTool_id.Properties.PopupSizeable = False
        Me.cbxTool_id.Properties.PopupView = Me.GridView2
        Me.cbxTool_id.Size = New System.Drawing.Size(193, 20)
        Me.cbxTool_id.TabIndex = 14
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'lblTool_id
        '
        Me.lblTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id.Location = New System.Drawing.Point(333, 120)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Size = New System.Drawing.Size(96, 30)
        Me.lblTool_id.TabIndex = 24
        Me.lblTool_id.Text = "Tools:"
        Me.lblTool_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxCategory
        '
        Me.cbxCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCategory.FormattingEnabled = True
        Me.cbxCategory.Location = New System.Drawing.Point(435, 93)
        Me.cbxCategory.Name = "cbxCategory"
        Me.cbxCategory.Size = New System.Drawing.Size(193, 21)
        Me.cbxCategory.TabIndex = 13
        '
        'lblCategory
        '
        Me.lblCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCategory.Location = New System.Drawing.Point(333, 90)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(96, 30)
        Me.lblCategory.TabIndex = 20
        Me.lblCategory.Text = "Category:"
        Me.lblCategory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxZone
        '
        Me.cbxZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxZone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxZone.FormattingEnabled = True
        Me.cbxZone.Location = New System.Drawing.Point(435, 63)
        Me.cbxZone.Name = "cbxZone"
        Me.cbxZone.Size = New System.Drawing.Size(193, 21)
        Me.cbxZone.TabIndex = 12
        '
        'lblZone
        '
        Me.lblZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblZone.Location = New System.Drawing.Point(333, 60)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(96, 30)
        Me.lblZone.TabIndex = 19
        Me.lblZone.Text = "Zone:"
        Me.lblZone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxDepartment
        '
        Me.cbxDepartment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDepartment.FormattingEnabled = True
        Me.cbxDepartment.Location = New System.Drawing.Point(435, 33)
        Me.cbxDepartment.Name = "cbxDepartment"
        Me.cbxDepartment.Size = New System.Drawing.Size(193, 21)
        Me.cbxDepartment.TabIndex = 11
        '
        'lblDepartment
        '
        Me.lblDepartment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDepartment.Location = New System.Drawing.Point(333, 30)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(96, 30)
        Me.lblDepartment.TabIndex = 18
        Me.lblDepartment.Text = "Department:"
        Me.lblDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxMachines
        '
        Me.cbxMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMachines.Location = New System.Drawing.Point(435, 3)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachines.Properties.NullText = ""
        Me.cbxMachines.Properties.PopupSizeable = False
        Me.cbxMachines.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.cbxMachines.Size = New System.Drawing.Size(193, 20)
        Me.cbxMachines.TabIndex = 10
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(333, 0)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(96, 30)
        Me.lblMachine_id.TabIndex = 10
        Me.lblMachine_id.Text = "Machine id:"
        Me.lblMachine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxAlarm_period
        '
        Me.tlpInternal_activities.SetColumnSpan(Me.tbxAlarm_period, 2)
        Me.tbxAlarm_period.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_period.Location = New System.Drawing.Point(135, 213)
        Me.tbxAlarm_period.MaxLength = 20
        Me.tbxAlarm_period.Name = "tbxAlarm_period"
        Me.tbxAlarm_period.Size = New System.Drawing.Size(192, 20)
        Me.tbxAlarm_period.TabIndex = 9
        '
        'lblAlarm_period
        '
        Me.lblAlarm_period.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_period.Location = New System.Drawing.Point(3, 210)
        Me.lblAlarm_period.Name = "lblAlarm_period"
        Me.lblAlarm_period.Size = New System.Drawing.Size(126, 25)
        Me.lblAlarm_period.TabIndex = 34
        Me.lblAlarm_period.Text = "Alarmperiod (min):"
        Me.lblAlarm_period.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxInput_group
        '
        Me.cbxInput_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxInput_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxInput_group.FormattingEnabled = True
        Me.cbxInput_group.Location = New System.Drawing.Point(796, 93)
        Me.cbxInput_group.Name = "cbxInput_group"
        Me.cbxInput_group.Size = New System.Drawing.Size(196, 21)
        Me.cbxInput_group.TabIndex = 21
        '
        'lblInput_group
        '
        Me.lblInput_group.AutoSize = True
        Me.lblInput_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInput_group.Location = New System.Drawing.Point(634, 90)
        Me.lblInput_group.Name = "lblInput_group"
        Me.lblInput_group.Size = New System.Drawing.Size(156, 30)
        Me.lblInput_group.TabIndex = 36
        Me.lblInput_group.Text = "Input group"
        Me.lblInput_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxCreate_later
        '
        Me.tlpInternal_activities.SetColumnSpan(Me.tbxCreate_later, 2)
        Me.tbxCreate_later.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCreate_later.Location = New System.Drawing.Point(135, 183)
        Me.tbxCreate_later.MaxLength = 20
        Me.tbxCreate_later.Name = "tbxCreate_later"
        Me.tbxCreate_later.Size = New System.Drawing.Size(192, 20)
        Me.tbxCreate_later.TabIndex = 8
        '
        'lblUnique_activity
        '
        Me.lblUnique_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnique_activity.Location = New System.Drawing.Point(634, 150)
        Me.lblUnique_activity.Name = "lblUnique_activity"
        Me.lblUnique_activity.Size = New System.Drawing.Size(156, 30)
        Me.lblUnique_activity.TabIndex = 45
        Me.lblUnique_activity.Text = "Unique"
        Me.lblUnique_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbUnique
        '
        Me.cbUnique.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbUnique.Location = New System.Drawing.Point(796, 153)
        Me.cbUnique.Name = "cbUnique"
        Me.cbUnique.Size = New System.Drawing.Size(196, 24)
        Me.cbUnique.TabIndex = 46
        Me.cbUnique.UseVisualStyleBackColor = True
        '
        'tbpOutput
        '
        Me.tbpOutput.Controls.Add(Me.cbxOutput_on_create_tab)
        Me.tbpOutput.Location = New System.Drawing.Point(4, 22)
        Me.tbpOutput.Name = "tbpOutput"
        Me.tbpOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpOutput.Size = New System.Drawing.Size(1001, 241)
        Me.tbpOutput.TabIndex = 1
        Me.tbpOutput.Text = "Output"
        Me.tbpOutput.UseVisualStyleBackColor = True
        '
        'cbxOutput_on_create_tab
        '
        Me.cbxOutput_on_create_tab.Controls.Add(Me.tabpOk)
        Me.cbxOutput_on_create_tab.Controls.Add(Me.tabpDeviation)
        Me.cbxOutput_on_create_tab.Controls.Add(Me.tabpCanceled)
        Me.cbxOutput_on_create_tab.Controls.Add(Me.tabpCreated)
        Me.cbxOutput_on_create_tab.Location = New System.Drawing.Point(6, 6)
        Me.cbxOutput_on_create_tab.Name = "cbxOutput_on_create_tab"
        Me.cbxOutput_on_create_tab.SelectedIndex = 0
        Me.cbxOutput_on_create_tab.Size = New System.Drawing.Size(992, 222)
        Me.cbxOutput_on_create_tab.TabIndex = 1
        '
        'tabpOk
        '
        Me.tabpOk.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpOk.Location = New System.Drawing.Point(4, 22)
        Me.tabpOk.Name = "tabpOk"
        Me.tabpOk.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOk.Size = New System.Drawing.Size(984, 196)
        Me.tabpOk.TabIndex = 0
        Me.tabpOk.Text = "OK"
        Me.tabpOk.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmbOutput_on_ok_message_group, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_message_group, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblQuantity_to_create, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxOutput_on_ok_action_list, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_action_list, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_create_after, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_mail_address, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_mail_title, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxOutput_on_ok_enter_time, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxOutput_on_ok_create_after, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxOutput_on_ok_mail_address, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.seQuantity_to_create_ok, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxOutput_on_ok_mail_message, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbOutput_on_ok_create_activity, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_mail_message, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxOutput_on_ok_mail_title, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOutput_on_ok_create_activity, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(978, 190)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'cmbOutput_on_ok_message_group
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cmbOutput_on_ok_message_group, 2)
        Me.cmbOutput_on_ok_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_ok_message_group.Location = New System.Drawing.Point(131, 103)
        Me.cmbOutput_on_ok_message_group.Name = "cmbOutput_on_ok_message_group"
        Me.cmbOutput_on_ok_message_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOutput_on_ok_message_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOutput_on_ok_message_group.Size = New System.Drawing.Size(186, 20)
        Me.cmbOutput_on_ok_message_group.TabIndex = 6
        '
        'lblOutput_on_ok_message_group
        '
        Me.lblOutput_on_ok_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_message_group.Location = New System.Drawing.Point(3, 100)
        Me.lblOutput_on_ok_message_group.Name = "lblOutput_on_ok_message_group"
        Me.lblOutput_on_ok_message_group.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_message_group.TabIndex = 48
        Me.lblOutput_on_ok_message_group.Text = "Message group"
        Me.lblOutput_on_ok_message_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQuantity_to_create
        '
        Me.lblQuantity_to_create.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity_to_create.Location = New System.Drawing.Point(3, 25)
        Me.lblQuantity_to_create.Name = "lblQuantity_to_create"
        Me.lblQuantity_to_create.Size = New System.Drawing.Size(122, 25)
        Me.lblQuantity_to_create.TabIndex = 47
        Me.lblQuantity_to_create.Text = "Quantity to create:"
        Me.lblQuantity_to_create.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxOutput_on_ok_action_list
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbxOutput_on_ok_action_list, 2)
        Me.cbxOutput_on_ok_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_ok_action_list.Location = New System.Drawing.Point(131, 128)
        Me.cbxOutput_on_ok_action_list.Name = "cbxOutput_on_ok_action_list"
        Me.cbxOutput_on_ok_action_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxOutput_on_ok_action_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxOutput_on_ok_action_list.Size = New System.Drawing.Size(186, 20)
        Me.cbxOutput_on_ok_action_list.TabIndex = 7
        '
        'lblOutput_on_ok_action_list
        '
        Me.lblOutput_on_ok_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_action_list.Location = New System.Drawing.Point(3, 125)
        Me.lblOutput_on_ok_action_list.Name = "lblOutput_on_ok_action_list"
        Me.lblOutput_on_ok_action_list.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_action_list.TabIndex = 11
        Me.lblOutput_on_ok_action_list.Text = "Action list:"
        Me.lblOutput_on_ok_action_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_ok_create_after
        '
        Me.lblOutput_on_ok_create_after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_create_after.Location = New System.Drawing.Point(3, 50)
        Me.lblOutput_on_ok_create_after.Name = "lblOutput_on_ok_create_after"
        Me.lblOutput_on_ok_create_after.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_create_after.TabIndex = 1
        Me.lblOutput_on_ok_create_after.Text = "Create after (min):"
        Me.lblOutput_on_ok_create_after.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_ok_mail_address
        '
        Me.lblOutput_on_ok_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_mail_address.Location = New System.Drawing.Point(3, 75)
        Me.lblOutput_on_ok_mail_address.Name = "lblOutput_on_ok_mail_address"
        Me.lblOutput_on_ok_mail_address.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_mail_address.TabIndex = 2
        Me.lblOutput_on_ok_mail_address.Text = "Mail address:"
        Me.lblOutput_on_ok_mail_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_ok_mail_title
        '
        Me.lblOutput_on_ok_mail_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_mail_title.Location = New System.Drawing.Point(323, 0)
        Me.lblOutput_on_ok_mail_title.Name = "lblOutput_on_ok_mail_title"
        Me.lblOutput_on_ok_mail_title.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_mail_title.TabIndex = 3
        Me.lblOutput_on_ok_mail_title.Text = "Mail title:"
        Me.lblOutput_on_ok_mail_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxOutput_on_ok_enter_time
        '
        Me.cbxOutput_on_ok_enter_time.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOutput_on_ok_enter_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_ok_enter_time.Location = New System.Drawing.Point(227, 53)
        Me.cbxOutput_on_ok_enter_time.Name = "cbxOutput_on_ok_enter_time"
        Me.cbxOutput_on_ok_enter_time.Size = New System.Drawing.Size(90, 19)
        Me.cbxOutput_on_ok_enter_time.TabIndex = 4
        Me.cbxOutput_on_ok_enter_time.Text = "Enter time:"
        Me.cbxOutput_on_ok_enter_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOutput_on_ok_enter_time.UseVisualStyleBackColor = True
        '
        'tbxOutput_on_ok_create_after
        '
        Me.tbxOutput_on_ok_create_after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_ok_create_after.Location = New System.Drawing.Point(131, 53)
        Me.tbxOutput_on_ok_create_after.Name = "tbxOutput_on_ok_create_after"
        Me.tbxOutput_on_ok_create_after.Size = New System.Drawing.Size(90, 20)
        Me.tbxOutput_on_ok_create_after.TabIndex = 3
        '
        'tbxOutput_on_ok_mail_address
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbxOutput_on_ok_mail_address, 2)
        Me.tbxOutput_on_ok_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_ok_mail_address.Location = New System.Drawing.Point(131, 78)
        Me.tbxOutput_on_ok_mail_address.MaxLength = 999
        Me.tbxOutput_on_ok_mail_address.Name = "tbxOutput_on_ok_mail_address"
        Me.tbxOutput_on_ok_mail_address.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_ok_mail_address.TabIndex = 5
        '
        'seQuantity_to_create_ok
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.seQuantity_to_create_ok, 2)
        Me.seQuantity_to_create_ok.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seQuantity_to_create_ok.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_ok.Enabled = False
        Me.seQuantity_to_create_ok.Location = New System.Drawing.Point(131, 28)
        Me.seQuantity_to_create_ok.Name = "seQuantity_to_create_ok"
        Me.seQuantity_to_create_ok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity_to_create_ok.Properties.Mask.EditMask = "N00"
        Me.seQuantity_to_create_ok.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.seQuantity_to_create_ok.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_ok.Size = New System.Drawing.Size(186, 20)
        Me.seQuantity_to_create_ok.TabIndex = 2
        '
        'tbxOutput_on_ok_mail_message
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbxOutput_on_ok_mail_message, 2)
        Me.tbxOutput_on_ok_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_ok_mail_message.Location = New System.Drawing.Point(451, 28)
        Me.tbxOutput_on_ok_mail_message.Multiline = True
        Me.tbxOutput_on_ok_mail_message.Name = "tbxOutput_on_ok_mail_message"
        Me.TableLayoutPanel1.SetRowSpan(Me.tbxOutput_on_ok_mail_message, 4)
        Me.tbxOutput_on_ok_mail_message.Size = New System.Drawing.Size(186, 94)
        Me.tbxOutput_on_ok_mail_message.TabIndex = 9
        '
        'cmbOutput_on_ok_create_activity
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cmbOutput_on_ok_create_activity, 2)
        Me.cmbOutput_on_ok_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_ok_create_activity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutput_on_ok_create_activity.FormattingEnabled = True
        Me.cmbOutput_on_ok_create_activity.Location = New System.Drawing.Point(131, 3)
        Me.cmbOutput_on_ok_create_activity.Name = "cmbOutput_on_ok_create_activity"
        Me.cmbOutput_on_ok_create_activity.Size = New System.Drawing.Size(186, 21)
        Me.cmbOutput_on_ok_create_activity.TabIndex = 1
        '
        'lblOutput_on_ok_mail_message
        '
        Me.lblOutput_on_ok_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_mail_message.Location = New System.Drawing.Point(323, 25)
        Me.lblOutput_on_ok_mail_message.Name = "lblOutput_on_ok_mail_message"
        Me.lblOutput_on_ok_mail_message.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_mail_message.TabIndex = 10
        Me.lblOutput_on_ok_mail_message.Text = "Mail message:"
        Me.lblOutput_on_ok_mail_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxOutput_on_ok_mail_title
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbxOutput_on_ok_mail_title, 2)
        Me.tbxOutput_on_ok_mail_title.Location = New System.Drawing.Point(451, 3)
        Me.tbxOutput_on_ok_mail_title.MaxLength = 999
        Me.tbxOutput_on_ok_mail_title.Name = "tbxOutput_on_ok_mail_title"
        Me.tbxOutput_on_ok_mail_title.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_ok_mail_title.TabIndex = 8
        '
        'lblOutput_on_ok_create_activity
        '
        Me.lblOutput_on_ok_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_ok_create_activity.Location = New System.Drawing.Point(3, 0)
        Me.lblOutput_on_ok_create_activity.Name = "lblOutput_on_ok_create_activity"
        Me.lblOutput_on_ok_create_activity.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_ok_create_activity.TabIndex = 0
        Me.lblOutput_on_ok_create_activity.Text = "Create activity:"
        Me.lblOutput_on_ok_create_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabpDeviation
        '
        Me.tabpDeviation.Controls.Add(Me.TableLayoutPanel2)
        Me.tabpDeviation.Location = New System.Drawing.Point(4, 22)
        Me.tabpDeviation.Name = "tabpDeviation"
        Me.tabpDeviation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDeviation.Size = New System.Drawing.Size(984, 196)
        Me.tabpDeviation.TabIndex = 1
        Me.tabpDeviation.Text = "tabpDeviation"
        Me.tabpDeviation.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cmbOutput_on_deviation_message_group, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_message_group, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblQuantity_to_create_2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxOutput_on_deviation_action_list, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_action_list, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_create_activity, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_create_after, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_mail_address, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_mail_title, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxOutput_on_deviation_enter_time, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbOutput_on_deviation_create_activity, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.seQuantity_to_create_deviation, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.tbxOutput_on_deviation_create_after, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.tbxOutput_on_deviation_mail_address, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.tbxOutput_on_deviation_mail_title, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.tbxOutput_on_deviation_mail_message, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOutput_on_deviation_mail_message, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.chkIncludeQuestionsWithDeviations, 4, 5)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(978, 190)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'cmbOutput_on_deviation_message_group
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cmbOutput_on_deviation_message_group, 2)
        Me.cmbOutput_on_deviation_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_deviation_message_group.Location = New System.Drawing.Point(131, 103)
        Me.cmbOutput_on_deviation_message_group.Name = "cmbOutput_on_deviation_message_group"
        Me.cmbOutput_on_deviation_message_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOutput_on_deviation_message_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOutput_on_deviation_message_group.Size = New System.Drawing.Size(186, 20)
        Me.cmbOutput_on_deviation_message_group.TabIndex = 6
        '
        'lblOutput_on_deviation_message_group
        '
        Me.lblOutput_on_deviation_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_message_group.Location = New System.Drawing.Point(3, 100)
        Me.lblOutput_on_deviation_message_group.Name = "lblOutput_on_deviation_message_group"
        Me.lblOutput_on_deviation_message_group.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_message_group.TabIndex = 50
        Me.lblOutput_on_deviation_message_group.Text = "Message group"
        Me.lblOutput_on_deviation_message_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQuantity_to_create_2
        '
        Me.lblQuantity_to_create_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity_to_create_2.Location = New System.Drawing.Point(3, 25)
        Me.lblQuantity_to_create_2.Name = "lblQuantity_to_create_2"
        Me.lblQuantity_to_create_2.Size = New System.Drawing.Size(122, 25)
        Me.lblQuantity_to_create_2.TabIndex = 48
        Me.lblQuantity_to_create_2.Text = "Quantity to create:"
        Me.lblQuantity_to_create_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxOutput_on_deviation_action_list
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbxOutput_on_deviation_action_list, 2)
        Me.cbxOutput_on_deviation_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_deviation_action_list.Location = New System.Drawing.Point(131, 128)
        Me.cbxOutput_on_deviation_action_list.Name = "cbxOutput_on_deviation_action_list"
        Me.cbxOutput_on_deviation_action_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxOutput_on_deviation_action_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxOutput_on_deviation_action_list.Size = New System.Drawing.Size(186, 20)
        Me.cbxOutput_on_deviation_action_list.TabIndex = 7
        '
        'lblOutput_on_deviation_action_list
        '
        Me.lblOutput_on_deviation_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_action_list.Location = New System.Drawing.Point(3, 125)
        Me.lblOutput_on_deviation_action_list.Name = "lblOutput_on_deviation_action_list"
        Me.lblOutput_on_deviation_action_list.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_action_list.TabIndex = 11
        Me.lblOutput_on_deviation_action_list.Text = "Action list:"
        Me.lblOutput_on_deviation_action_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_deviation_create_activity
        '
        Me.lblOutput_on_deviation_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_create_activity.Location = New System.Drawing.Point(3, 0)
        Me.lblOutput_on_deviation_create_activity.Name = "lblOutput_on_deviation_create_activity"
        Me.lblOutput_on_deviation_create_activity.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_create_activity.TabIndex = 0
        Me.lblOutput_on_deviation_create_activity.Text = "Create activity:"
        Me.lblOutput_on_deviation_create_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_deviation_create_after
        '
        Me.lblOutput_on_deviation_create_after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_create_after.Location = New System.Drawing.Point(3, 50)
        Me.lblOutput_on_deviation_create_after.Name = "lblOutput_on_deviation_create_after"
        Me.lblOutput_on_deviation_create_after.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_create_after.TabIndex = 1
        Me.lblOutput_on_deviation_create_after.Text = "Create after (min):"
        Me.lblOutput_on_deviation_create_after.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_deviation_mail_address
        '
        Me.lblOutput_on_deviation_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_mail_address.Location = New System.Drawing.Point(3, 75)
        Me.lblOutput_on_deviation_mail_address.Name = "lblOutput_on_deviation_mail_address"
        Me.lblOutput_on_deviation_mail_address.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_mail_address.TabIndex = 2
        Me.lblOutput_on_deviation_mail_address.Text = "Mail address:"
        Me.lblOutput_on_deviation_mail_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_deviation_mail_title
        '
        Me.lblOutput_on_deviation_mail_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_mail_title.Location = New System.Drawing.Point(323, 0)
        Me.lblOutput_on_deviation_mail_title.Name = "lblOutput_on_deviation_mail_title"
        Me.lblOutput_on_deviation_mail_title.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_mail_title.TabIndex = 3
        Me.lblOutput_on_deviation_mail_title.Text = "Mail title:"
        Me.lblOutput_on_deviation_mail_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxOutput_on_deviation_enter_time
        '
        Me.cbxOutput_on_deviation_enter_time.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOutput_on_deviation_enter_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_deviation_enter_time.Location = New System.Drawing.Point(227, 53)
        Me.cbxOutput_on_deviation_enter_time.Name = "cbxOutput_on_deviation_enter_time"
        Me.cbxOutput_on_deviation_enter_time.Size = New System.Drawing.Size(90, 19)
        Me.cbxOutput_on_deviation_enter_time.TabIndex = 4
        Me.cbxOutput_on_deviation_enter_time.Text = "Enter time:"
        Me.cbxOutput_on_deviation_enter_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOutput_on_deviation_enter_time.UseVisualStyleBackColor = True
        '
        'cmbOutput_on_deviation_create_activity
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cmbOutput_on_deviation_create_activity, 2)
        Me.cmbOutput_on_deviation_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_deviation_create_activity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutput_on_deviation_create_activity.FormattingEnabled = True
        Me.cmbOutput_on_deviation_create_activity.Location = New System.Drawing.Point(131, 3)
        Me.cmbOutput_on_deviation_create_activity.Name = "cmbOutput_on_deviation_create_activity"
        Me.cmbOutput_on_deviation_create_activity.Size = New System.Drawing.Size(186, 21)
        Me.cmbOutput_on_deviation_create_activity.TabIndex = 1
        '
        'seQuantity_to_create_deviation
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.seQuantity_to_create_deviation, 2)
        Me.seQuantity_to_create_deviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seQuantity_to_create_deviation.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_deviation.Enabled = False
        Me.seQuantity_to_create_deviation.Location = New System.Drawing.Point(131, 28)
        Me.seQuantity_to_create_deviation.Name = "seQuantity_to_create_deviation"
        Me.seQuantity_to_create_deviation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity_to_create_deviation.Properties.MaskSettings.Set("mask", "N00")
        Me.seQuantity_to_create_deviation.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.seQuantity_to_create_deviation.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_deviation.Size = New System.Drawing.Size(186, 20)
        Me.seQuantity_to_create_deviation.TabIndex = 2
        '
        'tbxOutput_on_deviation_create_after
        '
        Me.tbxOutput_on_deviation_create_after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_deviation_create_after.Location = New System.Drawing.Point(131, 53)
        Me.tbxOutput_on_deviation_create_after.Name = "tbxOutput_on_deviation_create_after"
        Me.tbxOutput_on_deviation_create_after.Size = New System.Drawing.Size(90, 20)
        Me.tbxOutput_on_deviation_create_after.TabIndex = 3
        '
        'tbxOutput_on_deviation_mail_address
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.tbxOutput_on_deviation_mail_address, 2)
        Me.tbxOutput_on_deviation_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_deviation_mail_address.Location = New System.Drawing.Point(131, 78)
        Me.tbxOutput_on_deviation_mail_address.MaxLength = 999
        Me.tbxOutput_on_deviation_mail_address.Name = "tbxOutput_on_deviation_mail_address"
        Me.tbxOutput_on_deviation_mail_address.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_deviation_mail_address.TabIndex = 5
        '
        'tbxOutput_on_deviation_mail_title
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.tbxOutput_on_deviation_mail_title, 2)
        Me.tbxOutput_on_deviation_mail_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_deviation_mail_title.Location = New System.Drawing.Point(451, 3)
        Me.tbxOutput_on_deviation_mail_title.MaxLength = 999
        Me.tbxOutput_on_deviation_mail_title.Name = "tbxOutput_on_deviation_mail_title"
        Me.tbxOutput_on_deviation_mail_title.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_deviation_mail_title.TabIndex = 8
        '
        'tbxOutput_on_deviation_mail_message
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.tbxOutput_on_deviation_mail_message, 2)
        Me.tbxOutput_on_deviation_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_deviation_mail_message.Location = New System.Drawing.Point(451, 28)
        Me.tbxOutput_on_deviation_mail_message.Multiline = True
        Me.tbxOutput_on_deviation_mail_message.Name = "tbxOutput_on_deviation_mail_message"
        Me.TableLayoutPanel2.SetRowSpan(Me.tbxOutput_on_deviation_mail_message, 4)
        Me.tbxOutput_on_deviation_mail_message.Size = New System.Drawing.Size(186, 94)
        Me.tbxOutput_on_deviation_mail_message.TabIndex = 9
        '
        'lblOutput_on_deviation_mail_message
        '
        Me.lblOutput_on_deviation_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_deviation_mail_message.Location = New System.Drawing.Point(323, 25)
        Me.lblOutput_on_deviation_mail_message.Name = "lblOutput_on_deviation_mail_message"
        Me.lblOutput_on_deviation_mail_message.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_deviation_mail_message.TabIndex = 10
        Me.lblOutput_on_deviation_mail_message.Text = "Mail message:"
        Me.lblOutput_on_deviation_mail_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkIncludeQuestionsWithDeviations
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.chkIncludeQuestionsWithDeviations, 3)
        Me.chkIncludeQuestionsWithDeviations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkIncludeQuestionsWithDeviations.Location = New System.Drawing.Point(451, 128)
        Me.chkIncludeQuestionsWithDeviations.Name = "chkIncludeQuestionsWithDeviations"
        Me.chkIncludeQuestionsWithDeviations.Size = New System.Drawing.Size(524, 19)
        Me.chkIncludeQuestionsWithDeviations.TabIndex = 51
        Me.chkIncludeQuestionsWithDeviations.Text = "Include questions with deviations?"
        Me.chkIncludeQuestionsWithDeviations.UseVisualStyleBackColor = True
        '
        'tabpCanceled
        '
        Me.tabpCanceled.Controls.Add(Me.TableLayoutPanel3)
        Me.tabpCanceled.Location = New System.Drawing.Point(4, 22)
        Me.tabpCanceled.Name = "tabpCanceled"
        Me.tabpCanceled.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCanceled.Size = New System.Drawing.Size(984, 196)
        Me.tabpCanceled.TabIndex = 2
        Me.tabpCanceled.Text = "Canceled"
        Me.tabpCanceled.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.cmbOutput_on_cancel_message_group, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOutput_on_cancel_message_group, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxOutput_on_cancel_action_list, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOutput_on_cancel_action_list, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOutput_on_cancelled_mail_address, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOutput_on_cancelled_mail_title, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tbxOutput_on_cancelled_mail_address, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.tbxOutput_on_cancelled_mail_title, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tbxOutput_on_cancelled_mail_message, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOutput_on_cancelled_mail_message, 3, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(978, 190)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'cmbOutput_on_cancel_message_group
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cmbOutput_on_cancel_message_group, 2)
        Me.cmbOutput_on_cancel_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_cancel_message_group.Location = New System.Drawing.Point(131, 103)
        Me.cmbOutput_on_cancel_message_group.Name = "cmbOutput_on_cancel_message_group"
        Me.cmbOutput_on_cancel_message_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOutput_on_cancel_message_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOutput_on_cancel_message_group.Size = New System.Drawing.Size(186, 20)
        Me.cmbOutput_on_cancel_message_group.TabIndex = 2
        '
        'lblOutput_on_cancel_message_group
        '
        Me.lblOutput_on_cancel_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_cancel_message_group.Location = New System.Drawing.Point(3, 100)
        Me.lblOutput_on_cancel_message_group.Name = "lblOutput_on_cancel_message_group"
        Me.lblOutput_on_cancel_message_group.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_cancel_message_group.TabIndex = 52
        Me.lblOutput_on_cancel_message_group.Text = "Message group"
        Me.lblOutput_on_cancel_message_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxOutput_on_cancel_action_list
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cbxOutput_on_cancel_action_list, 2)
        Me.cbxOutput_on_cancel_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_cancel_action_list.Location = New System.Drawing.Point(131, 128)
        Me.cbxOutput_on_cancel_action_list.Name = "cbxOutput_on_cancel_action_list"
        Me.cbxOutput_on_cancel_action_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxOutput_on_cancel_action_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxOutput_on_cancel_action_list.Size = New System.Drawing.Size(186, 20)
        Me.cbxOutput_on_cancel_action_list.TabIndex = 3
        '
        'lblOutput_on_cancel_action_list
        '
        Me.lblOutput_on_cancel_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_cancel_action_list.Location = New System.Drawing.Point(3, 125)
        Me.lblOutput_on_cancel_action_list.Name = "lblOutput_on_cancel_action_list"
        Me.lblOutput_on_cancel_action_list.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_cancel_action_list.TabIndex = 11
        Me.lblOutput_on_cancel_action_list.Text = "Action list:"
        Me.lblOutput_on_cancel_action_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_cancelled_mail_address
        '
        Me.lblOutput_on_cancelled_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_cancelled_mail_address.Location = New System.Drawing.Point(3, 75)
        Me.lblOutput_on_cancelled_mail_address.Name = "lblOutput_on_cancelled_mail_address"
        Me.lblOutput_on_cancelled_mail_address.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_cancelled_mail_address.TabIndex = 2
        Me.lblOutput_on_cancelled_mail_address.Text = "Mail address:"
        Me.lblOutput_on_cancelled_mail_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_cancelled_mail_title
        '
        Me.lblOutput_on_cancelled_mail_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_cancelled_mail_title.Location = New System.Drawing.Point(323, 0)
        Me.lblOutput_on_cancelled_mail_title.Name = "lblOutput_on_cancelled_mail_title"
        Me.lblOutput_on_cancelled_mail_title.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_cancelled_mail_title.TabIndex = 3
        Me.lblOutput_on_cancelled_mail_title.Text = "Mail title:"
        Me.lblOutput_on_cancelled_mail_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxOutput_on_cancelled_mail_address
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.tbxOutput_on_cancelled_mail_address, 2)
        Me.tbxOutput_on_cancelled_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_cancelled_mail_address.Location = New System.Drawing.Point(131, 78)
        Me.tbxOutput_on_cancelled_mail_address.MaxLength = 999
        Me.tbxOutput_on_cancelled_mail_address.Name = "tbxOutput_on_cancelled_mail_address"
        Me.tbxOutput_on_cancelled_mail_address.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_cancelled_mail_address.TabIndex = 1
        '
        'tbxOutput_on_cancelled_mail_title
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.tbxOutput_on_cancelled_mail_title, 2)
        Me.tbxOutput_on_cancelled_mail_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_cancelled_mail_title.Location = New System.Drawing.Point(451, 3)
        Me.tbxOutput_on_cancelled_mail_title.MaxLength = 999
        Me.tbxOutput_on_cancelled_mail_title.Name = "tbxOutput_on_cancelled_mail_title"
        Me.tbxOutput_on_cancelled_mail_title.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_cancelled_mail_title.TabIndex = 4
        '
        'tbxOutput_on_cancelled_mail_message
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.tbxOutput_on_cancelled_mail_message, 2)
        Me.tbxOutput_on_cancelled_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_cancelled_mail_message.Location = New System.Drawing.Point(451, 28)
        Me.tbxOutput_on_cancelled_mail_message.Multiline = True
        Me.tbxOutput_on_cancelled_mail_message.Name = "tbxOutput_on_cancelled_mail_message"
        Me.TableLayoutPanel3.SetRowSpan(Me.tbxOutput_on_cancelled_mail_message, 4)
        Me.tbxOutput_on_cancelled_mail_message.Size = New System.Drawing.Size(186, 94)
        Me.tbxOutput_on_cancelled_mail_message.TabIndex = 5
        '
        'lblOutput_on_cancelled_mail_message
        '
        Me.lblOutput_on_cancelled_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_cancelled_mail_message.Location = New System.Drawing.Point(323, 25)
        Me.lblOutput_on_cancelled_mail_message.Name = "lblOutput_on_cancelled_mail_message"
        Me.lblOutput_on_cancelled_mail_message.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_cancelled_mail_message.TabIndex = 10
        Me.lblOutput_on_cancelled_mail_message.Text = "Mail message:"
        Me.lblOutput_on_cancelled_mail_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabpCreated
        '
        Me.tabpCreated.Controls.Add(Me.TableLayoutPanel4)
        Me.tabpCreated.Location = New System.Drawing.Point(4, 22)
        Me.tabpCreated.Name = "tabpCreated"
        Me.tabpCreated.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCreated.Size = New System.Drawing.Size(984, 196)
        Me.tabpCreated.TabIndex = 3
        Me.tabpCreated.Text = "created"
        Me.tabpCreated.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 7
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.cmbOutput_on_create_message_group, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_create_message_group, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_quantity, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxOutput_on_create_action_list, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_action_list, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_create_after, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_mail_address, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_mail_title, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxOutput_on_create_enter_time, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.tbxOutput_on_create_create_after, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.tbxOutput_on_create_mail_address, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.seQuantity_to_create_create, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.tbxOutput_on_create_mail_message, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.cmbOutput_on_create_create_activity, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_mail_message, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.tbxOutput_on_create_mail_title, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOutput_on_created_create_activity, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(978, 190)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'cmbOutput_on_create_message_group
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cmbOutput_on_create_message_group, 2)
        Me.cmbOutput_on_create_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_create_message_group.Location = New System.Drawing.Point(131, 103)
        Me.cmbOutput_on_create_message_group.Name = "cmbOutput_on_create_message_group"
        Me.cmbOutput_on_create_message_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOutput_on_create_message_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOutput_on_create_message_group.Size = New System.Drawing.Size(186, 20)
        Me.cmbOutput_on_create_message_group.TabIndex = 6
        '
        'lblOutput_on_create_message_group
        '
        Me.lblOutput_on_create_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_create_message_group.Location = New System.Drawing.Point(3, 100)
        Me.lblOutput_on_create_message_group.Name = "lblOutput_on_create_message_group"
        Me.lblOutput_on_create_message_group.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_create_message_group.TabIndex = 54
        Me.lblOutput_on_create_message_group.Text = "Message group"
        Me.lblOutput_on_create_message_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_created_quantity
        '
        Me.lblOutput_on_created_quantity.Location = New System.Drawing.Point(3, 25)
        Me.lblOutput_on_created_quantity.Name = "lblOutput_on_created_quantity"
        Me.lblOutput_on_created_quantity.Size = New System.Drawing.Size(121, 25)
        Me.lblOutput_on_created_quantity.TabIndex = 47
        Me.lblOutput_on_created_quantity.Text = "Quantity to create:"
        Me.lblOutput_on_created_quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOutput_on_created_quantity.Visible = False
        '
        'cbxOutput_on_create_action_list
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cbxOutput_on_create_action_list, 2)
        Me.cbxOutput_on_create_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_create_action_list.Location = New System.Drawing.Point(131, 128)
        Me.cbxOutput_on_create_action_list.Name = "cbxOutput_on_create_action_list"
        Me.cbxOutput_on_create_action_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxOutput_on_create_action_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxOutput_on_create_action_list.Size = New System.Drawing.Size(186, 20)
        Me.cbxOutput_on_create_action_list.TabIndex = 7
        '
        'lblOutput_on_created_action_list
        '
        Me.lblOutput_on_created_action_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_created_action_list.Location = New System.Drawing.Point(3, 125)
        Me.lblOutput_on_created_action_list.Name = "lblOutput_on_created_action_list"
        Me.lblOutput_on_created_action_list.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_created_action_list.TabIndex = 11
        Me.lblOutput_on_created_action_list.Text = "Action list:"
        Me.lblOutput_on_created_action_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_created_create_after
        '
        Me.lblOutput_on_created_create_after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_created_create_after.Location = New System.Drawing.Point(3, 50)
        Me.lblOutput_on_created_create_after.Name = "lblOutput_on_created_create_after"
        Me.lblOutput_on_created_create_after.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_created_create_after.TabIndex = 1
        Me.lblOutput_on_created_create_after.Text = "Create after (min):"
        Me.lblOutput_on_created_create_after.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOutput_on_created_create_after.Visible = False
        '
        'lblOutput_on_created_mail_address
        '
        Me.lblOutput_on_created_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_created_mail_address.Location = New System.Drawing.Point(3, 75)
        Me.lblOutput_on_created_mail_address.Name = "lblOutput_on_created_mail_address"
        Me.lblOutput_on_created_mail_address.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_created_mail_address.TabIndex = 2
        Me.lblOutput_on_created_mail_address.Text = "Mail address:"
        Me.lblOutput_on_created_mail_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput_on_created_mail_title
        '
        Me.lblOutput_on_created_mail_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_created_mail_title.Location = New System.Drawing.Point(323, 0)
        Me.lblOutput_on_created_mail_title.Name = "lblOutput_on_created_mail_title"
        Me.lblOutput_on_created_mail_title.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_created_mail_title.TabIndex = 3
        Me.lblOutput_on_created_mail_title.Text = "Mail title:"
        Me.lblOutput_on_created_mail_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxOutput_on_create_enter_time
        '
        Me.cbxOutput_on_create_enter_time.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOutput_on_create_enter_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOutput_on_create_enter_time.Location = New System.Drawing.Point(227, 53)
        Me.cbxOutput_on_create_enter_time.Name = "cbxOutput_on_create_enter_time"
        Me.cbxOutput_on_create_enter_time.Size = New System.Drawing.Size(90, 19)
        Me.cbxOutput_on_create_enter_time.TabIndex = 4
        Me.cbxOutput_on_create_enter_time.Text = "Enter time:"
        Me.cbxOutput_on_create_enter_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOutput_on_create_enter_time.UseVisualStyleBackColor = True
        Me.cbxOutput_on_create_enter_time.Visible = False
        '
        'tbxOutput_on_create_create_after
        '
        Me.tbxOutput_on_create_create_after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_create_create_after.Location = New System.Drawing.Point(131, 53)
        Me.tbxOutput_on_create_create_after.Name = "tbxOutput_on_create_create_after"
        Me.tbxOutput_on_create_create_after.Size = New System.Drawing.Size(90, 20)
        Me.tbxOutput_on_create_create_after.TabIndex = 3
        Me.tbxOutput_on_create_create_after.Visible = False
        '
        'tbxOutput_on_create_mail_address
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.tbxOutput_on_create_mail_address, 2)
        Me.tbxOutput_on_create_mail_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_create_mail_address.Location = New System.Drawing.Point(131, 78)
        Me.tbxOutput_on_create_mail_address.MaxLength = 999
        Me.tbxOutput_on_create_mail_address.Name = "tbxOutput_on_create_mail_address"
        Me.tbxOutput_on_create_mail_address.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_create_mail_address.TabIndex = 5
        '
        'seQuantity_to_create_create
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.seQuantity_to_create_create, 2)
        Me.seQuantity_to_create_create.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seQuantity_to_create_create.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_create.Enabled = False
        Me.seQuantity_to_create_create.Location = New System.Drawing.Point(131, 28)
        Me.seQuantity_to_create_create.Name = "seQuantity_to_create_create"
        Me.seQuantity_to_create_create.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seQuantity_to_create_create.Properties.MaskSettings.Set("mask", "N00")
        Me.seQuantity_to_create_create.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.seQuantity_to_create_create.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seQuantity_to_create_create.Size = New System.Drawing.Size(186, 20)
        Me.seQuantity_to_create_create.TabIndex = 2
        Me.seQuantity_to_create_create.Visible = False
        '
        'tbxOutput_on_create_mail_message
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.tbxOutput_on_create_mail_message, 2)
        Me.tbxOutput_on_create_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOutput_on_create_mail_message.Location = New System.Drawing.Point(451, 28)
        Me.tbxOutput_on_create_mail_message.Multiline = True
        Me.tbxOutput_on_create_mail_message.Name = "tbxOutput_on_create_mail_message"
        Me.TableLayoutPanel4.SetRowSpan(Me.tbxOutput_on_create_mail_message, 4)
        Me.tbxOutput_on_create_mail_message.Size = New System.Drawing.Size(186, 94)
        Me.tbxOutput_on_create_mail_message.TabIndex = 9
        '
        'cmbOutput_on_create_create_activity
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cmbOutput_on_create_create_activity, 2)
        Me.cmbOutput_on_create_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOutput_on_create_create_activity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutput_on_create_create_activity.FormattingEnabled = True
        Me.cmbOutput_on_create_create_activity.Location = New System.Drawing.Point(131, 3)
        Me.cmbOutput_on_create_create_activity.Name = "cmbOutput_on_create_create_activity"
        Me.cmbOutput_on_create_create_activity.Size = New System.Drawing.Size(186, 21)
        Me.cmbOutput_on_create_create_activity.TabIndex = 1
        Me.cmbOutput_on_create_create_activity.Visible = False
        '
        'lblOutput_on_created_mail_message
        '
        Me.lblOutput_on_created_mail_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_created_mail_message.Location = New System.Drawing.Point(323, 25)
        Me.lblOutput_on_created_mail_message.Name = "lblOutput_on_created_mail_message"
        Me.lblOutput_on_created_mail_message.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_created_mail_message.TabIndex = 10
        Me.lblOutput_on_created_mail_message.Text = "Mail message:"
        Me.lblOutput_on_created_mail_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxOutput_on_create_mail_title
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.tbxOutput_on_create_mail_title, 2)
        Me.tbxOutput_on_create_mail_title.Location = New System.Drawing.Point(451, 3)
        Me.tbxOutput_on_create_mail_title.MaxLength = 999
        Me.tbxOutput_on_create_mail_title.Name = "tbxOutput_on_create_mail_title"
        Me.tbxOutput_on_create_mail_title.Size = New System.Drawing.Size(186, 20)
        Me.tbxOutput_on_create_mail_title.TabIndex = 8
        '
        'lblOutput_on_created_create_activity
        '
        Me.lblOutput_on_created_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutput_on_created_create_activity.Location = New System.Drawing.Point(3, 0)
        Me.lblOutput_on_created_create_activity.Name = "lblOutput_on_created_create_activity"
        Me.lblOutput_on_created_create_activity.Size = New System.Drawing.Size(122, 25)
        Me.lblOutput_on_created_create_activity.TabIndex = 0
        Me.lblOutput_on_created_create_activity.Text = "Create activity:"
        Me.lblOutput_on_created_create_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOutput_on_created_create_activity.Visible = False
        '
        'tbpOther
        '
        Me.tbpOther.Controls.Add(Me.tblpOther)
        Me.tbpOther.Location = New System.Drawing.Point(4, 22)
        Me.tbpOther.Name = "tbpOther"
        Me.tbpOther.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpOther.Size = New System.Drawing.Size(1001, 241)
        Me.tbpOther.TabIndex = 2
        Me.tbpOther.Text = "Other"
        Me.tbpOther.UseVisualStyleBackColor = True
        '
        'tblpOther
        '
        Me.tblpOther.ColumnCount = 6
        Me.tblpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.tblpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.tblpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.18593!))
        Me.tblpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0804!))
        Me.tblpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.tblpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.tblpOther.Controls.Add(Me.cbOnly_once_per_order, 3, 5)
        Me.tblpOther.Controls.Add(Me.lblOnly_once_per_order, 2, 5)
        Me.tblpOther.Controls.Add(Me.lblMaintenance_ID, 2, 3)
        Me.tblpOther.Controls.Add(Me.lblShow_extra_desc_instead_of_pdf, 2, 4)
        Me.tblpOther.Controls.Add(Me.txtMainenanceID, 3, 3)
        Me.tblpOther.Controls.Add(Me.chkShowExtraDescriptionInsteadOfPDF, 3, 4)
        Me.tblpOther.Controls.Add(Me.lblSpecial_function, 0, 6)
        Me.tblpOther.Controls.Add(Me.lblExtra_info_1, 0, 0)
        Me.tblpOther.Controls.Add(Me.cbeExtra_info_1, 1, 0)
        Me.tblpOther.Controls.Add(Me.lblBlock_first_piece, 0, 2)
        Me.tblpOther.Controls.Add(Me.lblOrder_bound, 0, 3)
        Me.tblpOther.Controls.Add(Me.ceBlock_first_piece, 1, 2)
        Me.tblpOther.Controls.Add(Me.ceOrder_bound, 1, 3)
        Me.tblpOther.Controls.Add(Me.cbxRules, 1, 5)
        Me.tblpOther.Controls.Add(Me.lblRules, 0, 5)
        Me.tblpOther.Controls.Add(Me.cbxSpecial_function, 1, 6)
        Me.tblpOther.Controls.Add(Me.lblBlock_pallet_flag, 2, 2)
        Me.tblpOther.Controls.Add(Me.ceBlock_pallet_flag, 3, 2)
        Me.tblpOther.Controls.Add(Me.lblSuppress_warning_inactive_part, 2, 0)
        Me.tblpOther.Controls.Add(Me.lblSuppress_warning_inactive_tool, 2, 1)
        Me.tblpOther.Controls.Add(Me.cbxSuppress_warning_inactive_tool, 3, 1)
        Me.tblpOther.Controls.Add(Me.cbxSuppress_warning_inactive_part, 3, 0)
        Me.tblpOther.Controls.Add(Me.cbxUseMultipleChecklists, 3, 6)
        Me.tblpOther.Controls.Add(Me.lblUseMultipleChecklists, 2, 6)
        Me.tblpOther.Controls.Add(Me.gbxUseMultipleChecklists, 4, 0)
        Me.tblpOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOther.Location = New System.Drawing.Point(3, 3)
        Me.tblpOther.Name = "tblpOther"
        Me.tblpOther.RowCount = 7
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tblpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpOther.Size = New System.Drawing.Size(995, 235)
        Me.tblpOther.TabIndex = 0
        '
        'cbOnly_once_per_order
        '
        Me.cbOnly_once_per_order.AutoSize = True
        Me.cbOnly_once_per_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbOnly_once_per_order.Location = New System.Drawing.Point(505, 168)
        Me.cbOnly_once_per_order.Name = "cbOnly_once_per_order"
        Me.cbOnly_once_per_order.Size = New System.Drawing.Size(154, 27)
        Me.cbOnly_once_per_order.TabIndex = 56
        Me.cbOnly_once_per_order.UseVisualStyleBackColor = True
        '
        'lblOnly_once_per_order
        '
        Me.lblOnly_once_per_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOnly_once_per_order.Location = New System.Drawing.Point(334, 165)
        Me.lblOnly_once_per_order.Name = "lblOnly_once_per_order"
        Me.lblOnly_once_per_order.Size = New System.Drawing.Size(165, 33)
        Me.lblOnly_once_per_order.TabIndex = 55
        Me.lblOnly_once_per_order.Text = "only once per order"
        Me.lblOnly_once_per_order.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMaintenance_ID
        '
        Me.lblMaintenance_ID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaintenance_ID.Location = New System.Drawing.Point(334, 99)
        Me.lblMaintenance_ID.Name = "lblMaintenance_ID"
        Me.lblMaintenance_ID.Size = New System.Drawing.Size(165, 33)
        Me.lblMaintenance_ID.TabIndex = 51
        Me.lblMaintenance_ID.Text = "Maintenance ID"
        Me.lblMaintenance_ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShow_extra_desc_instead_of_pdf
        '
        Me.lblShow_extra_desc_instead_of_pdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShow_extra_desc_instead_of_pdf.Location = New System.Drawing.Point(334, 132)
        Me.lblShow_extra_desc_instead_of_pdf.Name = "lblShow_extra_desc_instead_of_pdf"
        Me.lblShow_extra_desc_instead_of_pdf.Size = New System.Drawing.Size(165, 33)
        Me.lblShow_extra_desc_instead_of_pdf.TabIndex = 52
        Me.lblShow_extra_desc_instead_of_pdf.Text = "Show extra desc. instead of pdf"
        Me.lblShow_extra_desc_instead_of_pdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMainenanceID
        '
        Me.txtMainenanceID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMainenanceID.Location = New System.Drawing.Point(505, 102)
        Me.txtMainenanceID.Name = "txtMainenanceID"
        Me.txtMainenanceID.Size = New System.Drawing.Size(154, 20)
        Me.txtMainenanceID.TabIndex = 53
        '
        'chkShowExtraDescriptionInsteadOfPDF
        '
        Me.chkShowExtraDescriptionInsteadOfPDF.AutoSize = True
        Me.chkShowExtraDescriptionInsteadOfPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkShowExtraDescriptionInsteadOfPDF.Location = New System.Drawing.Point(505, 135)
        Me.chkShowExtraDescriptionInsteadOfPDF.Name = "chkShowExtraDescriptionInsteadOfPDF"
        Me.chkShowExtraDescriptionInsteadOfPDF.Size = New System.Drawing.Size(154, 27)
        Me.chkShowExtraDescriptionInsteadOfPDF.TabIndex = 54
        Me.chkShowExtraDescriptionInsteadOfPDF.UseVisualStyleBackColor = True
        '
        'lblSpecial_function
        '
        Me.lblSpecial_function.Location = New System.Drawing.Point(3, 198)
        Me.lblSpecial_function.Name = "lblSpecial_function"
        Me.lblSpecial_function.Size = New System.Drawing.Size(126, 27)
        Me.lblSpecial_function.TabIndex = 31
        Me.lblSpecial_function.Text = "Special function"
        Me.lblSpecial_function.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExtra_info_1
        '
        Me.lblExtra_info_1.Appearance.Options.UseTextOptions = True
        Me.lblExtra_info_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_info_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblExtra_info_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblExtra_info_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblExtra_info_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_info_1.Location = New System.Drawing.Point(3, 3)
        Me.lblExtra_info_1.Name = "lblExtra_info_1"
        Me.tblpOther.SetRowSpan(Me.lblExtra_info_1, 2)
        Me.lblExtra_info_1.Size = New System.Drawing.Size(126, 60)
        Me.lblExtra_info_1.TabIndex = 0
        Me.lblExtra_info_1.Text = "Extra info:"
        '
        'cbeExtra_info_1
        '
        Me.cbeExtra_info_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeExtra_info_1.Location = New System.Drawing.Point(135, 3)
        Me.cbeExtra_info_1.Name = "cbeExtra_info_1"
        Me.cbeExtra_info_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeExtra_info_1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeExtra_info_1.Size = New System.Drawing.Size(193, 20)
        Me.cbeExtra_info_1.TabIndex = 1
        '
        'lblBlock_first_piece
        '
        Me.lblBlock_first_piece.Appearance.Options.UseTextOptions = True
        Me.lblBlock_first_piece.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBlock_first_piece.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBlock_first_piece.Location = New System.Drawing.Point(3, 69)
        Me.lblBlock_first_piece.Name = "lblBlock_first_piece"
        Me.lblBlock_first_piece.Size = New System.Drawing.Size(126, 27)
        Me.lblBlock_first_piece.TabIndex = 2
        Me.lblBlock_first_piece.Text = "Block first piece:"
        '
        'lblOrder_bound
        '
        Me.lblOrder_bound.Appearance.Options.UseTextOptions = True
        Me.lblOrder_bound.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOrder_bound.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_bound.Location = New System.Drawing.Point(3, 102)
        Me.lblOrder_bound.Name = "lblOrder_bound"
        Me.lblOrder_bound.Size = New System.Drawing.Size(126, 27)
        Me.lblOrder_bound.TabIndex = 3
        Me.lblOrder_bound.Text = "Order bound:"
        '
        'ceBlock_first_piece
        '
        Me.ceBlock_first_piece.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceBlock_first_piece.Location = New System.Drawing.Point(135, 69)
        Me.ceBlock_first_piece.Name = "ceBlock_first_piece"
        Me.ceBlock_first_piece.Properties.Caption = ""
        Me.ceBlock_first_piece.Size = New System.Drawing.Size(193, 27)
        Me.ceBlock_first_piece.TabIndex = 2
        '
        'ceOrder_bound
        '
        Me.ceOrder_bound.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceOrder_bound.Location = New System.Drawing.Point(135, 102)
        Me.ceOrder_bound.Name = "ceOrder_bound"
        Me.ceOrder_bound.Properties.Caption = ""
        Me.ceOrder_bound.Size = New System.Drawing.Size(193, 27)
        Me.ceOrder_bound.TabIndex = 3
        '
        'cbxRules
        '
        Me.cbxRules.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxRules.FormattingEnabled = True
        Me.cbxRules.Location = New System.Drawing.Point(135, 168)
        Me.cbxRules.Name = "cbxRules"
        Me.cbxRules.Size = New System.Drawing.Size(193, 21)
        Me.cbxRules.TabIndex = 4
        '
        'lblRules
        '
        Me.lblRules.Location = New System.Drawing.Point(3, 165)
        Me.lblRules.Name = "lblRules"
        Me.lblRules.Size = New System.Drawing.Size(126, 27)
        Me.lblRules.TabIndex = 12
        Me.lblRules.Text = "Rules:"
        Me.lblRules.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxSpecial_function
        '
        Me.cbxSpecial_function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSpecial_function.FormattingEnabled = True
        Me.cbxSpecial_function.Location = New System.Drawing.Point(135, 201)
        Me.cbxSpecial_function.Name = "cbxSpecial_function"
        Me.cbxSpecial_function.Size = New System.Drawing.Size(193, 21)
        Me.cbxSpecial_function.TabIndex = 5
        '
        'lblBlock_pallet_flag
        '
        Me.lblBlock_pallet_flag.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblBlock_pallet_flag.Appearance.Options.UseFont = True
        Me.lblBlock_pallet_flag.Appearance.Options.UseTextOptions = True
        Me.lblBlock_pallet_flag.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBlock_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBlock_pallet_flag.Location = New System.Drawing.Point(334, 69)
        Me.lblBlock_pallet_flag.Name = "lblBlock_pallet_flag"
        Me.lblBlock_pallet_flag.Size = New System.Drawing.Size(165, 27)
        Me.lblBlock_pallet_flag.TabIndex = 32
        Me.lblBlock_pallet_flag.Text = "Block pallet flag:"
        '
        'ceBlock_pallet_flag
        '
        Me.ceBlock_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceBlock_pallet_flag.Location = New System.Drawing.Point(505, 69)
        Me.ceBlock_pallet_flag.Name = "ceBlock_pallet_flag"
        Me.ceBlock_pallet_flag.Properties.Caption = ""
        Me.ceBlock_pallet_flag.Size = New System.Drawing.Size(154, 27)
        Me.ceBlock_pallet_flag.TabIndex = 8
        '
        'lblSuppress_warning_inactive_part
        '
        Me.lblSuppress_warning_inactive_part.Appearance.Options.UseTextOptions = True
        Me.lblSuppress_warning_inactive_part.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSuppress_warning_inactive_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSuppress_warning_inactive_part.Location = New System.Drawing.Point(334, 3)
        Me.lblSuppress_warning_inactive_part.Name = "lblSuppress_warning_inactive_part"
        Me.lblSuppress_warning_inactive_part.Size = New System.Drawing.Size(165, 27)
        Me.lblSuppress_warning_inactive_part.TabIndex = 34
        Me.lblSuppress_warning_inactive_part.Text = "Suppress warning inactive part:"
        '
        'lblSuppress_warning_inactive_tool
        '
        Me.lblSuppress_warning_inactive_tool.Appearance.Options.UseTextOptions = True
        Me.lblSuppress_warning_inactive_tool.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSuppress_warning_inactive_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSuppress_warning_inactive_tool.Location = New System.Drawing.Point(334, 36)
        Me.lblSuppress_warning_inactive_tool.Name = "lblSuppress_warning_inactive_tool"
        Me.lblSuppress_warning_inactive_tool.Size = New System.Drawing.Size(165, 27)
        Me.lblSuppress_warning_inactive_tool.TabIndex = 35
        Me.lblSuppress_warning_inactive_tool.Text = "Suppress warning inactive tool:"
        '
        'cbxSuppress_warning_inactive_tool
        '
        Me.cbxSuppress_warning_inactive_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSuppress_warning_inactive_tool.Location = New System.Drawing.Point(505, 36)
        Me.cbxSuppress_warning_inactive_tool.Name = "cbxSuppress_warning_inactive_tool"
        Me.cbxSuppress_warning_inactive_tool.Properties.Caption = ""
        Me.cbxSuppress_warning_inactive_tool.Size = New System.Drawing.Size(154, 27)
        Me.cbxSuppress_warning_inactive_tool.TabIndex = 7
        '
        'cbxSuppress_warning_inactive_part
        '
        Me.cbxSuppress_warning_inactive_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSuppress_warning_inactive_part.Location = New System.Drawing.Point(505, 3)
        Me.cbxSuppress_warning_inactive_part.Name = "cbxSuppress_warning_inactive_part"
        Me.cbxSuppress_warning_inactive_part.Properties.Caption = ""
        Me.cbxSuppress_warning_inactive_part.Size = New System.Drawing.Size(154, 27)
        Me.cbxSuppress_warning_inactive_part.TabIndex = 6
        '
        'cbxUseMultipleChecklists
        '
        Me.cbxUseMultipleChecklists.AutoSize = True
        Me.cbxUseMultipleChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUseMultipleChecklists.Location = New System.Drawing.Point(505, 201)
        Me.cbxUseMultipleChecklists.Name = "cbxUseMultipleChecklists"
        Me.cbxUseMultipleChecklists.Size = New System.Drawing.Size(154, 31)
        Me.cbxUseMultipleChecklists.TabIndex = 57
        Me.cbxUseMultipleChecklists.UseVisualStyleBackColor = True
        '
        'lblUseMultipleChecklists
        '
        Me.lblUseMultipleChecklists.AutoSize = True
        Me.lblUseMultipleChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUseMultipleChecklists.Location = New System.Drawing.Point(334, 198)
        Me.lblUseMultipleChecklists.Name = "lblUseMultipleChecklists"
        Me.lblUseMultipleChecklists.Size = New System.Drawing.Size(165, 37)
        Me.lblUseMultipleChecklists.TabIndex = 58
        Me.lblUseMultipleChecklists.Text = "Use multiple checklists"
        Me.lblUseMultipleChecklists.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxUseMultipleChecklists
        '
        Me.tblpOther.SetColumnSpan(Me.gbxUseMultipleChecklists, 2)
        Me.gbxUseMultipleChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxUseMultipleChecklists.Location = New System.Drawing.Point(665, 3)
        Me.gbxUseMultipleChecklists.Name = "gbxUseMultipleChecklists"
        Me.tblpOther.SetRowSpan(Me.gbxUseMultipleChecklists, 7)
        Me.gbxUseMultipleChecklists.Size = New System.Drawing.Size(327, 229)
        Me.gbxUseMultipleChecklists.TabIndex = 59
        Me.gbxUseMultipleChecklists.TabStop = False
        Me.gbxUseMultipleChecklists.Text = "Multiple checklists"
        '
        'tbpProcess_values
        '
        Me.tbpProcess_values.Controls.Add(Me.lblDelay_after_create)
        Me.tbpProcess_values.Controls.Add(Me.lblSet_to_value)
        Me.tbpProcess_values.Controls.Add(Me.lblSet_if_value_is)
        Me.tbpProcess_values.Controls.Add(Me.txtSet_to_value)
        Me.tbpProcess_values.Controls.Add(Me.nudDelay_after_create)
        Me.tbpProcess_values.Controls.Add(Me.lblProcess_value)
        Me.tbpProcess_values.Controls.Add(Me.txtSet_if_value_is)
        Me.tbpProcess_values.Controls.Add(Me.cmbProcess_values)
        Me.tbpProcess_values.Location = New System.Drawing.Point(4, 22)
        Me.tbpProcess_values.Name = "tbpProcess_values"
        Me.tbpProcess_values.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpProcess_values.Size = New System.Drawing.Size(1001, 241)
        Me.tbpProcess_values.TabIndex = 3
        Me.tbpProcess_values.Text = "Process values"
        Me.tbpProcess_values.UseVisualStyleBackColor = True
        '
        'lblDelay_after_create
        '
        Me.lblDelay_after_create.Location = New System.Drawing.Point(17, 87)
        Me.lblDelay_after_create.Name = "lblDelay_after_create"
        Me.lblDelay_after_create.Size = New System.Drawing.Size(104, 13)
        Me.lblDelay_after_create.TabIndex = 23
        Me.lblDelay_after_create.Text = "Delay after create (s)"
        '
        'lblSet_to_value
        '
        Me.lblSet_to_value.Location = New System.Drawing.Point(17, 61)
        Me.lblSet_to_value.Name = "lblSet_to_value"
        Me.lblSet_to_value.Size = New System.Drawing.Size(58, 13)
        Me.lblSet_to_value.TabIndex = 22
        Me.lblSet_to_value.Text = "Set to value"
        '
        'lblSet_if_value_is
        '
        Me.lblSet_if_value_is.Location = New System.Drawing.Point(17, 35)
        Me.lblSet_if_value_is.Name = "lblSet_if_value_is"
        Me.lblSet_if_value_is.Size = New System.Drawing.Size(64, 13)
        Me.lblSet_if_value_is.TabIndex = 21
        Me.lblSet_if_value_is.Text = "Set if value is"
        '
        'txtSet_to_value
        '
        Me.txtSet_to_value.Location = New System.Drawing.Point(183, 58)
        Me.txtSet_to_value.Name = "txtSet_to_value"
        Me.txtSet_to_value.Properties.MaxLength = 100
        Me.txtSet_to_value.Size = New System.Drawing.Size(186, 20)
        Me.txtSet_to_value.TabIndex = 3
        '
        'nudDelay_after_create
        '
        Me.nudDelay_after_create.EditValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudDelay_after_create.Location = New System.Drawing.Point(183, 84)
        Me.nudDelay_after_create.Name = "nudDelay_after_create"
        Me.nudDelay_after_create.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudDelay_after_create.Size = New System.Drawing.Size(186, 20)
        Me.nudDelay_after_create.TabIndex = 4
        '
        'lblProcess_value
        '
        Me.lblProcess_value.Location = New System.Drawing.Point(17, 9)
        Me.lblProcess_value.Name = "lblProcess_value"
        Me.lblProcess_value.Size = New System.Drawing.Size(66, 13)
        Me.lblProcess_value.TabIndex = 18
        Me.lblProcess_value.Text = "Process value"
        '
        'txtSet_if_value_is
        '
        Me.txtSet_if_value_is.Location = New System.Drawing.Point(183, 32)
        Me.txtSet_if_value_is.Name = "txtSet_if_value_is"
        Me.txtSet_if_value_is.Properties.MaxLength = 100
        Me.txtSet_if_value_is.Size = New System.Drawing.Size(186, 20)
        Me.txtSet_if_value_is.TabIndex = 2
        '
        'cmbProcess_values
        '
        Me.cmbProcess_values.Location = New System.Drawing.Point(183, 6)
        Me.cmbProcess_values.Name = "cmbProcess_values"
        Me.cmbProcess_values.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProcess_values.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbProcess_values.Size = New System.Drawing.Size(186, 20)
        Me.cmbProcess_values.TabIndex = 1
        '
        'tbpConditions
        '
        Me.tbpConditions.Controls.Add(Me.lblFunction)
        Me.tbpConditions.Controls.Add(Me.cmbFunction)
        Me.tbpConditions.Location = New System.Drawing.Point(4, 22)
        Me.tbpConditions.Name = "tbpConditions"
        Me.tbpConditions.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpConditions.Size = New System.Drawing.Size(1001, 241)
        Me.tbpConditions.TabIndex = 4
        Me.tbpConditions.Text = "Conditions"
        Me.tbpConditions.UseVisualStyleBackColor = True
        '
        'lblFunction
        '
        Me.lblFunction.Location = New System.Drawing.Point(17, 9)
        Me.lblFunction.Name = "lblFunction"
        Me.lblFunction.Size = New System.Drawing.Size(45, 13)
        Me.lblFunction.TabIndex = 1
        Me.lblFunction.Text = "Function:"
        '
        'cmbFunction
        '
        Me.cmbFunction.Location = New System.Drawing.Point(183, 6)
        Me.cmbFunction.Name = "cmbFunction"
        Me.cmbFunction.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFunction.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFunction.Size = New System.Drawing.Size(186, 20)
        Me.cmbFunction.TabIndex = 0
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(943, 674)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 13
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(862, 674)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(781, 674)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 11
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(700, 674)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 10
        Me.btnSave_new.Text = "Save New"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'ucInternal_activity_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.gbxInternal_activity)
        Me.Controls.Add(Me.gbcList_of_internal_activities)
        Me.Name = "ucInternal_activity_admin"
        Me.Size = New System.Drawing.Size(1024, 700)
        Me.gbcList_of_internal_activities.ResumeLayout(False)
        CType(Me.gcActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvActivities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxInternal_activity.ResumeLayout(False)
        Me.tcMain.ResumeLayout(False)
        Me.tbpActivities.ResumeLayout(False)
        Me.tlpInternal_activities.ResumeLayout(False)
        Me.tlpInternal_activities.PerformLayout()
        CType(Me.cmbMultiple_order_settings.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxPart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxChecklists.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpOutput.ResumeLayout(False)
        Me.cbxOutput_on_create_tab.ResumeLayout(False)
        Me.tabpOk.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.cmbOutput_on_ok_message_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxOutput_on_ok_action_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seQuantity_to_create_ok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDeviation.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cmbOutput_on_deviation_message_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxOutput_on_deviation_action_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seQuantity_to_create_deviation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpCanceled.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.cmbOutput_on_cancel_message_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxOutput_on_cancel_action_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpCreated.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.cmbOutput_on_create_message_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxOutput_on_create_action_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seQuantity_to_create_create.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpOther.ResumeLayout(False)
        Me.tblpOther.ResumeLayout(False)
        Me.tblpOther.PerformLayout()
        CType(Me.cbeExtra_info_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBlock_first_piece.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOrder_bound.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBlock_pallet_flag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSuppress_warning_inactive_tool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSuppress_warning_inactive_part.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpProcess_values.ResumeLayout(False)
        Me.tbpProcess_values.PerformLayout()
        CType(Me.txtSet_to_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDelay_after_create.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSet_if_value_is.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProcess_values.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpConditions.ResumeLayout(False)
        Me.tbpConditions.PerformLayout()
        CType(Me.cmbFunction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
