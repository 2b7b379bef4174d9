Partial Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard_object_settings2))
        Me.tabSettings = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpLimits = New DevExpress.XtraTab.XtraTabPage()
        Me.gcDefault_color = New DevExpress.XtraEditors.GroupControl()
        Me.cmbDefault_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDefault_color = New System.Windows.Forms.Label()
        Me.gcLimits4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLimits4_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seLimits4_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seLimits4_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLimits4_color = New System.Windows.Forms.Label()
        Me.lblLimits4_high = New System.Windows.Forms.Label()
        Me.lblLimits4_low = New System.Windows.Forms.Label()
        Me.gcLimits3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLimits3_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seLimits3_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seLimits3_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLimits3_color = New System.Windows.Forms.Label()
        Me.lblLimits3_high = New System.Windows.Forms.Label()
        Me.lblLimits3_low = New System.Windows.Forms.Label()
        Me.gcLimits2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLimits2_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seLimits2_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seLimits2_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLimits2_color = New System.Windows.Forms.Label()
        Me.lblLimits2_high = New System.Windows.Forms.Label()
        Me.lblLimits2_low = New System.Windows.Forms.Label()
        Me.gcLimit1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLimits1_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seLimits1_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seLimits1_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLimits1_color = New System.Windows.Forms.Label()
        Me.lblLimits1_high = New System.Windows.Forms.Label()
        Me.lblLimits1_low = New System.Windows.Forms.Label()
        Me.tabpLocation_and_size = New DevExpress.XtraTab.XtraTabPage()
        Me.gcSplitter_position = New DevExpress.XtraEditors.GroupControl()
        Me.lblSplitter_position = New System.Windows.Forms.Label()
        Me.seSplitter_position = New DevExpress.XtraEditors.SpinEdit()
        Me.gcSize = New DevExpress.XtraEditors.GroupControl()
        Me.seWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.seHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.lblHeight = New DevExpress.XtraEditors.LabelControl()
        Me.lblWidth = New DevExpress.XtraEditors.LabelControl()
        Me.gcPosition = New DevExpress.XtraEditors.GroupControl()
        Me.btnMove_up = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMove_down = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMove_right = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMove_left = New DevExpress.XtraEditors.SimpleButton()
        Me.sePosx = New DevExpress.XtraEditors.SpinEdit()
        Me.lblYpos = New DevExpress.XtraEditors.LabelControl()
        Me.sePosy = New DevExpress.XtraEditors.SpinEdit()
        Me.lblXpos = New DevExpress.XtraEditors.LabelControl()
        Me.tabpMachine_and_sql = New DevExpress.XtraTab.XtraTabPage()
        Me.gcMachine_and_sql = New DevExpress.XtraEditors.GroupControl()
        Me.cmbColor_when_no_production = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblColor_when_no_production = New System.Windows.Forms.Label()
        Me.cmbMachine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSQL_query = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSql_query = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSql_query = New DevExpress.XtraEditors.LabelControl()
        Me.tabpHeader = New DevExpress.XtraTab.XtraTabPage()
        Me.gcBackground_color = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBackground_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblBackground_color = New DevExpress.XtraEditors.LabelControl()
        Me.gcHeader_text = New DevExpress.XtraEditors.GroupControl()
        Me.txtHeader_text = New DevExpress.XtraEditors.TextEdit()
        Me.lblHeader_text = New DevExpress.XtraEditors.LabelControl()
        Me.gcHeader_text_color = New DevExpress.XtraEditors.GroupControl()
        Me.cmbHeader_text_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblHeader_text_color = New DevExpress.XtraEditors.LabelControl()
        Me.gcBorderless = New DevExpress.XtraEditors.GroupControl()
        Me.lblBorderless = New DevExpress.XtraEditors.LabelControl()
        Me.ceBorderless = New DevExpress.XtraEditors.CheckEdit()
        Me.gcHeader_text_font = New DevExpress.XtraEditors.GroupControl()
        Me.lblHeader_text_font = New DevExpress.XtraEditors.LabelControl()
        Me.feHeader_text_font = New DevExpress.XtraEditors.FontEdit()
        Me.lblHeader_text_size = New DevExpress.XtraEditors.LabelControl()
        Me.seHeader_text_size = New DevExpress.XtraEditors.SpinEdit()
        Me.gcShow_header = New DevExpress.XtraEditors.GroupControl()
        Me.lblShow_header = New DevExpress.XtraEditors.LabelControl()
        Me.ceShow_header = New DevExpress.XtraEditors.CheckEdit()
        Me.tabpText = New DevExpress.XtraTab.XtraTabPage()
        Me.gcShow_text = New DevExpress.XtraEditors.GroupControl()
        Me.lblShow_text = New DevExpress.XtraEditors.LabelControl()
        Me.ceShow_text = New DevExpress.XtraEditors.CheckEdit()
        Me.gcText_font = New DevExpress.XtraEditors.GroupControl()
        Me.lblText_font = New DevExpress.XtraEditors.LabelControl()
        Me.feFont = New DevExpress.XtraEditors.FontEdit()
        Me.lblText_size = New DevExpress.XtraEditors.LabelControl()
        Me.seSize = New DevExpress.XtraEditors.SpinEdit()
        Me.gcText_posiotion = New DevExpress.XtraEditors.GroupControl()
        Me.lblLabel_pos_y = New DevExpress.XtraEditors.LabelControl()
        Me.lblLabel_pos_x = New DevExpress.XtraEditors.LabelControl()
        Me.seLabel_pos_y = New DevExpress.XtraEditors.SpinEdit()
        Me.seLabel_pos_x = New DevExpress.XtraEditors.SpinEdit()
        Me.btnLabel_left = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLabel_right = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLabel_down = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLabel_up = New DevExpress.XtraEditors.SimpleButton()
        Me.tabpMin_max = New DevExpress.XtraTab.XtraTabPage()
        Me.gcNumber_of_decimals = New DevExpress.XtraEditors.GroupControl()
        Me.seNumber_of_decimals = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDecimals_shown = New System.Windows.Forms.Label()
        Me.gcMin_max_value = New DevExpress.XtraEditors.GroupControl()
        Me.seMax_value = New DevExpress.XtraEditors.SpinEdit()
        Me.seMin_value = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMin_value = New System.Windows.Forms.Label()
        Me.lblMax_value = New System.Windows.Forms.Label()
        Me.gcTick_count = New DevExpress.XtraEditors.GroupControl()
        Me.seMinor_tickcount = New DevExpress.XtraEditors.SpinEdit()
        Me.seMajor_tickcount = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMajor_tickcount = New System.Windows.Forms.Label()
        Me.lblMinor_tickcount = New System.Windows.Forms.Label()
        Me.tabpColored_limits = New DevExpress.XtraTab.XtraTabPage()
        Me.gcYellow_limit = New DevExpress.XtraEditors.GroupControl()
        Me.seYellow_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seYellow_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblYellow_limit_high = New System.Windows.Forms.Label()
        Me.lblYellow_limit_low = New System.Windows.Forms.Label()
        Me.gcGreen_limit = New DevExpress.XtraEditors.GroupControl()
        Me.seGreen_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seGreen_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblGreen_limit_high = New System.Windows.Forms.Label()
        Me.lblGreen_limit_low = New System.Windows.Forms.Label()
        Me.gcRed_limits = New DevExpress.XtraEditors.GroupControl()
        Me.seRed_high = New DevExpress.XtraEditors.SpinEdit()
        Me.seRed_low = New DevExpress.XtraEditors.SpinEdit()
        Me.lblRed_limit_high = New System.Windows.Forms.Label()
        Me.lblRed_limit_low = New System.Windows.Forms.Label()
        Me.tabpOther = New DevExpress.XtraTab.XtraTabPage()
        Me.gcExcel = New DevExpress.XtraEditors.GroupControl()
        Me.lblExcel_message = New DevExpress.XtraEditors.LabelControl()
        Me.txtExcel_from = New DevExpress.XtraEditors.TextEdit()
        Me.txtExcel_to = New DevExpress.XtraEditors.TextEdit()
        Me.seExcel_to = New DevExpress.XtraEditors.SpinEdit()
        Me.seExcel_from = New DevExpress.XtraEditors.SpinEdit()
        Me.lblExcel_to = New DevExpress.XtraEditors.LabelControl()
        Me.lblExcel_from = New DevExpress.XtraEditors.LabelControl()
        Me.gcOwn_value = New DevExpress.XtraEditors.GroupControl()
        Me.lblOV_tone_direction = New DevExpress.XtraEditors.LabelControl()
        Me.cbeOV_tone_direction = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceOV_tone_dark = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOV_tone_dark = New DevExpress.XtraEditors.LabelControl()
        Me.ceOV_Tone_light = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOV_tone_light = New DevExpress.XtraEditors.LabelControl()
        Me.ceOV_tone = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOV_tone = New DevExpress.XtraEditors.LabelControl()
        Me.ceHide_text = New DevExpress.XtraEditors.CheckEdit()
        Me.lblHide_text = New DevExpress.XtraEditors.LabelControl()
        Me.ceBottom_right = New DevExpress.XtraEditors.CheckEdit()
        Me.ceMid_right = New DevExpress.XtraEditors.CheckEdit()
        Me.ceTop_right = New DevExpress.XtraEditors.CheckEdit()
        Me.ceBottom_mid = New DevExpress.XtraEditors.CheckEdit()
        Me.ceMid_mid = New DevExpress.XtraEditors.CheckEdit()
        Me.ceTop_mid = New DevExpress.XtraEditors.CheckEdit()
        Me.ceBottom_left = New DevExpress.XtraEditors.CheckEdit()
        Me.ceMid_left = New DevExpress.XtraEditors.CheckEdit()
        Me.ceTop_left = New DevExpress.XtraEditors.CheckEdit()
        Me.lblText_alignment = New DevExpress.XtraEditors.LabelControl()
        Me.seOwn_value_number_of_decimals = New DevExpress.XtraEditors.SpinEdit()
        Me.lblOwn_value_number_of_decimals = New System.Windows.Forms.Label()
        Me.ceShow_border = New DevExpress.XtraEditors.CheckEdit()
        Me.lblShow_border = New DevExpress.XtraEditors.LabelControl()
        Me.tabpSpltText = New DevExpress.XtraTab.XtraTabPage()
        Me.gcSplit_text = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceMachinePriorityRightBox = New DevExpress.XtraEditors.CheckEdit()
        Me.ceMachinePriorityLeftBox = New DevExpress.XtraEditors.CheckEdit()
        Me.lblMachinePriorityLeftRight = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachinePriorityHeight = New DevExpress.XtraEditors.LabelControl()
        Me.seShowMachinePriorityHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMachinePriorityWidth = New DevExpress.XtraEditors.LabelControl()
        Me.seShowMachinePriorityWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.lblShowMachinePriorityLocation = New DevExpress.XtraEditors.LabelControl()
        Me.cmbShowMachinePriorityLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceShowMachinePriority = New DevExpress.XtraEditors.CheckEdit()
        Me.lblShowMachinePriority = New DevExpress.XtraEditors.LabelControl()
        Me.lblWarnAfterXSeconds = New DevExpress.XtraEditors.LabelControl()
        Me.seWarnIfNoStopReason = New DevExpress.XtraEditors.SpinEdit()
        Me.ceWarnIfNoStopReason = New DevExpress.XtraEditors.CheckEdit()
        Me.lblWarnIfNoStopReason = New DevExpress.XtraEditors.LabelControl()
        Me.cmbWarnIfNoStopReason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblWarningColor = New System.Windows.Forms.Label()
        Me.lblST_orientation = New DevExpress.XtraEditors.LabelControl()
        Me.cmbST_orientation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceStop_group = New DevExpress.XtraEditors.CheckEdit()
        Me.lblStop_group = New DevExpress.XtraEditors.LabelControl()
        Me.ceMachine_description = New DevExpress.XtraEditors.CheckEdit()
        Me.lblMachine_description = New DevExpress.XtraEditors.LabelControl()
        Me.ceMachine_and_stop_color = New DevExpress.XtraEditors.CheckEdit()
        Me.lblMachine_and_stop_color = New DevExpress.XtraEditors.LabelControl()
        Me.lblGradient_direction = New DevExpress.XtraEditors.LabelControl()
        Me.cmbGradient_direction = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceGradient_to_dark = New DevExpress.XtraEditors.CheckEdit()
        Me.lblGradient_to_dark = New DevExpress.XtraEditors.LabelControl()
        Me.ceGradient_to_light = New DevExpress.XtraEditors.CheckEdit()
        Me.lblGradient_to_light = New DevExpress.XtraEditors.LabelControl()
        Me.ceGradient = New DevExpress.XtraEditors.CheckEdit()
        Me.lblGradient = New DevExpress.XtraEditors.LabelControl()
        Me.tabpImage_from_sql = New DevExpress.XtraTab.XtraTabPage()
        Me.gcImage_from_sql = New DevExpress.XtraEditors.GroupControl()
        Me.lblImage_from_sql5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImage_from_sql5 = New DevExpress.XtraEditors.TextEdit()
        Me.cmbImage_from_sql5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblImage_from_sql4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImage_from_sql4 = New DevExpress.XtraEditors.TextEdit()
        Me.cmbImage_from_sql4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblImage_from_sql3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImage_from_sql3 = New DevExpress.XtraEditors.TextEdit()
        Me.cmbImage_from_sql3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblImage_from_sql2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImage_from_sql2 = New DevExpress.XtraEditors.TextEdit()
        Me.cmbImage_from_sql2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblImage_from_sql_image = New DevExpress.XtraEditors.LabelControl()
        Me.lblImage_from_sql_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblImage_from_sql1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImage_from_sql1 = New DevExpress.XtraEditors.TextEdit()
        Me.cmbImage_from_sql1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tabpOther3 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcOther3_grid = New DevExpress.XtraEditors.GroupControl()
        Me.ceGridShowColumnHeader = New DevExpress.XtraEditors.CheckEdit()
        Me.lblGridShowColumnHeaders = New DevExpress.XtraEditors.LabelControl()
        Me.gcMachine_status_image = New DevExpress.XtraEditors.GroupControl()
        Me.ceRun_image2 = New DevExpress.XtraEditors.CheckEdit()
        Me.ceRun_image1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblRun_image1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRun_image2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceHide_if_no_image = New DevExpress.XtraEditors.CheckEdit()
        Me.lblHide_if_no_image = New DevExpress.XtraEditors.LabelControl()
        Me.ceShow_run_image = New DevExpress.XtraEditors.CheckEdit()
        Me.lblShow_run_image = New DevExpress.XtraEditors.LabelControl()
        Me.ceStop_image2 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblStop_image2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceStop_image1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblStop_image1 = New DevExpress.XtraEditors.LabelControl()
        Me.gcMoving_text = New DevExpress.XtraEditors.GroupControl()
        Me.cmbMoving_text_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblText_color = New System.Windows.Forms.Label()
        Me.lblChars_to_show = New DevExpress.XtraEditors.LabelControl()
        Me.seChars_to_show = New DevExpress.XtraEditors.SpinEdit()
        Me.gcGraph = New DevExpress.XtraEditors.GroupControl()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.tabpOther4 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcMultiple_objects = New DevExpress.XtraEditors.GroupControl()
        Me.ceUse_circle_color = New DevExpress.XtraEditors.CheckEdit()
        Me.lblUse_circle_color = New DevExpress.XtraEditors.LabelControl()
        Me.seNr_in_height = New DevExpress.XtraEditors.SpinEdit()
        Me.seNr_in_width = New DevExpress.XtraEditors.SpinEdit()
        Me.lblNr_in_height = New DevExpress.XtraEditors.LabelControl()
        Me.lblNr_in_width = New DevExpress.XtraEditors.LabelControl()
        Me.btnChart_wizard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_layout = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_object = New DevExpress.XtraEditors.SimpleButton()
        Me.timArrow_buttons = New System.Windows.Forms.Timer(Me.components)
        Me.timLabel_arrow_buttons = New System.Windows.Forms.Timer(Me.components)
        Me.lblDont_save = New DevExpress.XtraEditors.LabelControl()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.bgwLoad_machines = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_sql_querries = New System.ComponentModel.BackgroundWorker()
        Me.btnCopy_and_paste = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.tabSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSettings.SuspendLayout()
        Me.tabpLimits.SuspendLayout()
        CType(Me.gcDefault_color, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDefault_color.SuspendLayout()
        CType(Me.cmbDefault_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLimits4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLimits4.SuspendLayout()
        CType(Me.cmbLimits4_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits4_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits4_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLimits3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLimits3.SuspendLayout()
        CType(Me.cmbLimits3_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits3_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits3_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLimits2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLimits2.SuspendLayout()
        CType(Me.cmbLimits2_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits2_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits2_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLimit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLimit1.SuspendLayout()
        CType(Me.cmbLimits1_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits1_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLimits1_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpLocation_and_size.SuspendLayout()
        CType(Me.gcSplitter_position, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSplitter_position.SuspendLayout()
        CType(Me.seSplitter_position.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSize.SuspendLayout()
        CType(Me.seWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPosition.SuspendLayout()
        CType(Me.sePosx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePosy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpMachine_and_sql.SuspendLayout()
        CType(Me.gcMachine_and_sql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMachine_and_sql.SuspendLayout()
        CType(Me.cmbColor_when_no_production.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSQL_query.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpHeader.SuspendLayout()
        CType(Me.gcBackground_color, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBackground_color.SuspendLayout()
        CType(Me.cmbBackground_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcHeader_text, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcHeader_text.SuspendLayout()
        CType(Me.txtHeader_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcHeader_text_color, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcHeader_text_color.SuspendLayout()
        CType(Me.cmbHeader_text_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBorderless, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBorderless.SuspendLayout()
        CType(Me.ceBorderless.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcHeader_text_font, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcHeader_text_font.SuspendLayout()
        CType(Me.feHeader_text_font.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seHeader_text_size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcShow_header, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcShow_header.SuspendLayout()
        CType(Me.ceShow_header.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpText.SuspendLayout()
        CType(Me.gcShow_text, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcShow_text.SuspendLayout()
        CType(Me.ceShow_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcText_font, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcText_font.SuspendLayout()
        CType(Me.feFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcText_posiotion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcText_posiotion.SuspendLayout()
        CType(Me.seLabel_pos_y.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLabel_pos_x.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpMin_max.SuspendLayout()
        CType(Me.gcNumber_of_decimals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcNumber_of_decimals.SuspendLayout()
        CType(Me.seNumber_of_decimals.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMin_max_value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMin_max_value.SuspendLayout()
        CType(Me.seMax_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMin_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTick_count, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTick_count.SuspendLayout()
        CType(Me.seMinor_tickcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMajor_tickcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpColored_limits.SuspendLayout()
        CType(Me.gcYellow_limit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcYellow_limit.SuspendLayout()
        CType(Me.seYellow_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seYellow_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGreen_limit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcGreen_limit.SuspendLayout()
        CType(Me.seGreen_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGreen_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRed_limits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRed_limits.SuspendLayout()
        CType(Me.seRed_high.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seRed_low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpOther.SuspendLayout()
        CType(Me.gcExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcExcel.SuspendLayout()
        CType(Me.txtExcel_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExcel_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seExcel_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seExcel_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOwn_value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcOwn_value.SuspendLayout()
        CType(Me.cbeOV_tone_direction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOV_tone_dark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOV_Tone_light.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOV_tone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceHide_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBottom_right.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMid_right.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTop_right.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBottom_mid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMid_mid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTop_mid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBottom_left.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMid_left.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTop_left.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seOwn_value_number_of_decimals.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceShow_border.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpSpltText.SuspendLayout()
        CType(Me.gcSplit_text, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSplit_text.SuspendLayout()
        CType(Me.ceMachinePriorityRightBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMachinePriorityLeftBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seShowMachinePriorityHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seShowMachinePriorityWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbShowMachinePriorityLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceShowMachinePriority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seWarnIfNoStopReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceWarnIfNoStopReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbWarnIfNoStopReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbST_orientation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStop_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMachine_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMachine_and_stop_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGradient_direction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGradient_to_dark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGradient_to_light.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGradient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpImage_from_sql.SuspendLayout()
        CType(Me.gcImage_from_sql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcImage_from_sql.SuspendLayout()
        CType(Me.txtImage_from_sql5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbImage_from_sql5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImage_from_sql4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbImage_from_sql4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImage_from_sql3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbImage_from_sql3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImage_from_sql2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbImage_from_sql2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImage_from_sql1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbImage_from_sql1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpOther3.SuspendLayout()
        CType(Me.gcOther3_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcOther3_grid.SuspendLayout()
        CType(Me.ceGridShowColumnHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMachine_status_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMachine_status_image.SuspendLayout()
        CType(Me.ceRun_image2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceRun_image1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceHide_if_no_image.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceShow_run_image.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStop_image2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStop_image1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMoving_text, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMoving_text.SuspendLayout()
        CType(Me.cmbMoving_text_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seChars_to_show.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcGraph.SuspendLayout()
        Me.tabpOther4.SuspendLayout()
        CType(Me.gcMultiple_objects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMultiple_objects.SuspendLayout()
        CType(Me.ceUse_circle_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seNr_in_height.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seNr_in_width.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabSettings
        '
        Me.tabSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSettings.Location = New System.Drawing.Point(0, 0)
        Me.tabSettings.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.SelectedTabPage = Me.tabpLimits
        Me.tabSettings.Size = New System.Drawing.Size(567, 298)
        Me.tabSettings.TabIndex = 0
        Me.tabSettings.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpLocation_and_size, Me.tabpMachine_and_sql, Me.tabpHeader, Me.tabpLimits, Me.tabpText, Me.tabpMin_max, Me.tabpColored_limits, Me.tabpOther, Me.tabpSpltText, Me.tabpImage_from_sql, Me.tabpOther3, Me.tabpOther4})
        '
        'tabpLimits
        '
        Me.tabpLimits.Controls.Add(Me.gcDefault_color)
        Me.tabpLimits.Controls.Add(Me.gcLimits4)
        Me.tabpLimits.Controls.Add(Me.gcLimits3)
        Me.tabpLimits.Controls.Add(Me.gcLimits2)
        Me.tabpLimits.Controls.Add(Me.gcLimit1)
        Me.tabpLimits.Name = "tabpLimits"
        Me.tabpLimits.Size = New System.Drawing.Size(565, 273)
        Me.tabpLimits.Text = "Limits"
        '
        'gcDefault_color
        '
        Me.gcDefault_color.Controls.Add(Me.cmbDefault_color)
        Me.gcDefault_color.Controls.Add(Me.lblDefault_color)
        Me.gcDefault_color.Location = New System.Drawing.Point(3, 217)
        Me.gcDefault_color.Name = "gcDefault_color"
        Me.gcDefault_color.Size = New System.Drawing.Size(554, 46)
        Me.gcDefault_color.TabIndex = 7
        Me.gcDefault_color.Text = "Default_color"
        '
        'cmbDefault_color
        '
        Me.cmbDefault_color.Location = New System.Drawing.Point(169, 23)
        Me.cmbDefault_color.Name = "cmbDefault_color"
        Me.cmbDefault_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDefault_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDefault_color.Size = New System.Drawing.Size(100, 20)
        Me.cmbDefault_color.TabIndex = 7
        '
        'lblDefault_color
        '
        Me.lblDefault_color.AutoSize = True
        Me.lblDefault_color.Location = New System.Drawing.Point(5, 26)
        Me.lblDefault_color.Name = "lblDefault_color"
        Me.lblDefault_color.Size = New System.Drawing.Size(32, 13)
        Me.lblDefault_color.TabIndex = 6
        Me.lblDefault_color.Text = "Color"
        '
        'gcLimits4
        '
        Me.gcLimits4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcLimits4.Controls.Add(Me.cmbLimits4_color)
        Me.gcLimits4.Controls.Add(Me.seLimits4_high)
        Me.gcLimits4.Controls.Add(Me.seLimits4_low)
        Me.gcLimits4.Controls.Add(Me.lblLimits4_color)
        Me.gcLimits4.Controls.Add(Me.lblLimits4_high)
        Me.gcLimits4.Controls.Add(Me.lblLimits4_low)
        Me.gcLimits4.Location = New System.Drawing.Point(283, 110)
        Me.gcLimits4.Name = "gcLimits4"
        Me.gcLimits4.Size = New System.Drawing.Size(274, 101)
        Me.gcLimits4.TabIndex = 6
        Me.gcLimits4.Text = "Limits 4"
        '
        'cmbLimits4_color
        '
        Me.cmbLimits4_color.Location = New System.Drawing.Point(169, 75)
        Me.cmbLimits4_color.Name = "cmbLimits4_color"
        Me.cmbLimits4_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLimits4_color.Size = New System.Drawing.Size(100, 20)
        Me.cmbLimits4_color.TabIndex = 5
        '
        'seLimits4_high
        '
        Me.seLimits4_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits4_high.Location = New System.Drawing.Point(169, 49)
        Me.seLimits4_high.Name = "seLimits4_high"
        Me.seLimits4_high.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits4_high.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits4_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits4_high.Size = New System.Drawing.Size(100, 20)
        Me.seLimits4_high.TabIndex = 4
        '
        'seLimits4_low
        '
        Me.seLimits4_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits4_low.Location = New System.Drawing.Point(169, 23)
        Me.seLimits4_low.Name = "seLimits4_low"
        Me.seLimits4_low.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits4_low.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits4_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits4_low.Size = New System.Drawing.Size(100, 20)
        Me.seLimits4_low.TabIndex = 3
        '
        'lblLimits4_color
        '
        Me.lblLimits4_color.AutoSize = True
        Me.lblLimits4_color.Location = New System.Drawing.Point(5, 78)
        Me.lblLimits4_color.Name = "lblLimits4_color"
        Me.lblLimits4_color.Size = New System.Drawing.Size(32, 13)
        Me.lblLimits4_color.TabIndex = 2
        Me.lblLimits4_color.Text = "Color"
        '
        'lblLimits4_high
        '
        Me.lblLimits4_high.AutoSize = True
        Me.lblLimits4_high.Location = New System.Drawing.Point(5, 52)
        Me.lblLimits4_high.Name = "lblLimits4_high"
        Me.lblLimits4_high.Size = New System.Drawing.Size(28, 13)
        Me.lblLimits4_high.TabIndex = 1
        Me.lblLimits4_high.Text = "High"
        '
        'lblLimits4_low
        '
        Me.lblLimits4_low.AutoSize = True
        Me.lblLimits4_low.Location = New System.Drawing.Point(5, 26)
        Me.lblLimits4_low.Name = "lblLimits4_low"
        Me.lblLimits4_low.Size = New System.Drawing.Size(26, 13)
        Me.lblLimits4_low.TabIndex = 0
        Me.lblLimits4_low.Text = "Low"
        '
        'gcLimits3
        '
        Me.gcLimits3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcLimits3.Controls.Add(Me.cmbLimits3_color)
        Me.gcLimits3.Controls.Add(Me.seLimits3_high)
        Me.gcLimits3.Controls.Add(Me.seLimits3_low)
        Me.gcLimits3.Controls.Add(Me.lblLimits3_color)
        Me.gcLimits3.Controls.Add(Me.lblLimits3_high)
        Me.gcLimits3.Controls.Add(Me.lblLimits3_low)
        Me.gcLimits3.Location = New System.Drawing.Point(3, 110)
        Me.gcLimits3.Name = "gcLimits3"
        Me.gcLimits3.Size = New System.Drawing.Size(274, 101)
        Me.gcLimits3.TabIndex = 6
        Me.gcLimits3.Text = "Limits 3"
        '
        'cmbLimits3_color
        '
        Me.cmbLimits3_color.Location = New System.Drawing.Point(169, 75)
        Me.cmbLimits3_color.Name = "cmbLimits3_color"
        Me.cmbLimits3_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLimits3_color.Size = New System.Drawing.Size(100, 20)
        Me.cmbLimits3_color.TabIndex = 5
        '
        'seLimits3_high
        '
        Me.seLimits3_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits3_high.Location = New System.Drawing.Point(169, 49)
        Me.seLimits3_high.Name = "seLimits3_high"
        Me.seLimits3_high.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits3_high.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits3_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits3_high.Size = New System.Drawing.Size(100, 20)
        Me.seLimits3_high.TabIndex = 4
        '
        'seLimits3_low
        '
        Me.seLimits3_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits3_low.Location = New System.Drawing.Point(169, 23)
        Me.seLimits3_low.Name = "seLimits3_low"
        Me.seLimits3_low.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits3_low.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits3_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits3_low.Size = New System.Drawing.Size(100, 20)
        Me.seLimits3_low.TabIndex = 3
        '
        'lblLimits3_color
        '
        Me.lblLimits3_color.AutoSize = True
        Me.lblLimits3_color.Location = New System.Drawing.Point(5, 78)
        Me.lblLimits3_color.Name = "lblLimits3_color"
        Me.lblLimits3_color.Size = New System.Drawing.Size(32, 13)
        Me.lblLimits3_color.TabIndex = 2
        Me.lblLimits3_color.Text = "Color"
        '
        'lblLimits3_high
        '
        Me.lblLimits3_high.AutoSize = True
        Me.lblLimits3_high.Location = New System.Drawing.Point(5, 52)
        Me.lblLimits3_high.Name = "lblLimits3_high"
        Me.lblLimits3_high.Size = New System.Drawing.Size(28, 13)
        Me.lblLimits3_high.TabIndex = 1
        Me.lblLimits3_high.Text = "High"
        '
        'lblLimits3_low
        '
        Me.lblLimits3_low.AutoSize = True
        Me.lblLimits3_low.Location = New System.Drawing.Point(5, 26)
        Me.lblLimits3_low.Name = "lblLimits3_low"
        Me.lblLimits3_low.Size = New System.Drawing.Size(26, 13)
        Me.lblLimits3_low.TabIndex = 0
        Me.lblLimits3_low.Text = "Low"
        '
        'gcLimits2
        '
        Me.gcLimits2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcLimits2.Controls.Add(Me.cmbLimits2_color)
        Me.gcLimits2.Controls.Add(Me.seLimits2_high)
        Me.gcLimits2.Controls.Add(Me.seLimits2_low)
        Me.gcLimits2.Controls.Add(Me.lblLimits2_color)
        Me.gcLimits2.Controls.Add(Me.lblLimits2_high)
        Me.gcLimits2.Controls.Add(Me.lblLimits2_low)
        Me.gcLimits2.Location = New System.Drawing.Point(283, 3)
        Me.gcLimits2.Name = "gcLimits2"
        Me.gcLimits2.Size = New System.Drawing.Size(274, 101)
        Me.gcLimits2.TabIndex = 6
        Me.gcLimits2.Text = "Limits 2"
        '
        'cmbLimits2_color
        '
        Me.cmbLimits2_color.Location = New System.Drawing.Point(169, 75)
        Me.cmbLimits2_color.Name = "cmbLimits2_color"
        Me.cmbLimits2_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLimits2_color.Size = New System.Drawing.Size(100, 20)
        Me.cmbLimits2_color.TabIndex = 5
        '
        'seLimits2_high
        '
        Me.seLimits2_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits2_high.Location = New System.Drawing.Point(169, 49)
        Me.seLimits2_high.Name = "seLimits2_high"
        Me.seLimits2_high.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits2_high.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits2_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits2_high.Size = New System.Drawing.Size(100, 20)
        Me.seLimits2_high.TabIndex = 4
        '
        'seLimits2_low
        '
        Me.seLimits2_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits2_low.Location = New System.Drawing.Point(169, 23)
        Me.seLimits2_low.Name = "seLimits2_low"
        Me.seLimits2_low.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits2_low.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits2_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits2_low.Size = New System.Drawing.Size(100, 20)
        Me.seLimits2_low.TabIndex = 3
        '
        'lblLimits2_color
        '
        Me.lblLimits2_color.AutoSize = True
        Me.lblLimits2_color.Location = New System.Drawing.Point(5, 78)
        Me.lblLimits2_color.Name = "lblLimits2_color"
        Me.lblLimits2_color.Size = New System.Drawing.Size(32, 13)
        Me.lblLimits2_color.TabIndex = 2
        Me.lblLimits2_color.Text = "Color"
        '
        'lblLimits2_high
        '
        Me.lblLimits2_high.AutoSize = True
        Me.lblLimits2_high.Location = New System.Drawing.Point(5, 52)
        Me.lblLimits2_high.Name = "lblLimits2_high"
        Me.lblLimits2_high.Size = New System.Drawing.Size(28, 13)
        Me.lblLimits2_high.TabIndex = 1
        Me.lblLimits2_high.Text = "High"
        '
        'lblLimits2_low
        '
        Me.lblLimits2_low.AutoSize = True
        Me.lblLimits2_low.Location = New System.Drawing.Point(5, 26)
        Me.lblLimits2_low.Name = "lblLimits2_low"
        Me.lblLimits2_low.Size = New System.Drawing.Size(26, 13)
        Me.lblLimits2_low.TabIndex = 0
        Me.lblLimits2_low.Text = "Low"
        '
        'gcLimit1
        '
        Me.gcLimit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcLimit1.Controls.Add(Me.cmbLimits1_color)
        Me.gcLimit1.Controls.Add(Me.seLimits1_high)
        Me.gcLimit1.Controls.Add(Me.seLimits1_low)
        Me.gcLimit1.Controls.Add(Me.lblLimits1_color)
        Me.gcLimit1.Controls.Add(Me.lblLimits1_high)
        Me.gcLimit1.Controls.Add(Me.lblLimits1_low)
        Me.gcLimit1.Location = New System.Drawing.Point(3, 3)
        Me.gcLimit1.Name = "gcLimit1"
        Me.gcLimit1.Size = New System.Drawing.Size(274, 101)
        Me.gcLimit1.TabIndex = 0
        Me.gcLimit1.Text = "Limits 1"
        '
        'cmbLimits1_color
        '
        Me.cmbLimits1_color.Location = New System.Drawing.Point(169, 75)
        Me.cmbLimits1_color.Name = "cmbLimits1_color"
        Me.cmbLimits1_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLimits1_color.Size = New System.Drawing.Size(100, 20)
        Me.cmbLimits1_color.TabIndex = 5
        '
        'seLimits1_high
        '
        Me.seLimits1_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits1_high.Location = New System.Drawing.Point(169, 49)
        Me.seLimits1_high.Name = "seLimits1_high"
        Me.seLimits1_high.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits1_high.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits1_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits1_high.Size = New System.Drawing.Size(100, 20)
        Me.seLimits1_high.TabIndex = 4
        '
        'seLimits1_low
        '
        Me.seLimits1_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLimits1_low.Location = New System.Drawing.Point(169, 23)
        Me.seLimits1_low.Name = "seLimits1_low"
        Me.seLimits1_low.Properties.Appearance.Options.UseTextOptions = True
        Me.seLimits1_low.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLimits1_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLimits1_low.Size = New System.Drawing.Size(100, 20)
        Me.seLimits1_low.TabIndex = 3
        '
        'lblLimits1_color
        '
        Me.lblLimits1_color.AutoSize = True
        Me.lblLimits1_color.Location = New System.Drawing.Point(5, 78)
        Me.lblLimits1_color.Name = "lblLimits1_color"
        Me.lblLimits1_color.Size = New System.Drawing.Size(32, 13)
        Me.lblLimits1_color.TabIndex = 2
        Me.lblLimits1_color.Text = "Color"
        '
        'lblLimits1_high
        '
        Me.lblLimits1_high.AutoSize = True
        Me.lblLimits1_high.Location = New System.Drawing.Point(5, 52)
        Me.lblLimits1_high.Name = "lblLimits1_high"
        Me.lblLimits1_high.Size = New System.Drawing.Size(28, 13)
        Me.lblLimits1_high.TabIndex = 1
        Me.lblLimits1_high.Text = "High"
        '
        'lblLimits1_low
        '
        Me.lblLimits1_low.AutoSize = True
        Me.lblLimits1_low.Location = New System.Drawing.Point(5, 26)
        Me.lblLimits1_low.Name = "lblLimits1_low"
        Me.lblLimits1_low.Size = New System.Drawing.Size(26, 13)
        Me.lblLimits1_low.TabIndex = 0
        Me.lblLimits1_low.Text = "Low"
        '
        'tabpLocation_and_size
        '
        Me.tabpLocation_and_size.Controls.Add(Me.gcSplitter_position)
        Me.tabpLocation_and_size.Controls.Add(Me.gcSize)
        Me.tabpLocation_and_size.Controls.Add(Me.gcPosition)
        Me.tabpLocation_and_size.Name = "tabpLocation_and_size"
        Me.tabpLocation_and_size.Size = New System.Drawing.Size(565, 273)
        Me.tabpLocation_and_size.Text = "Location and size"
        '
        'gcSplitter_position
        '
        Me.gcSplitter_position.Controls.Add(Me.lblSplitter_position)
        Me.gcSplitter_position.Controls.Add(Me.seSplitter_position)
        Me.gcSplitter_position.Location = New System.Drawing.Point(3, 178)
        Me.gcSplitter_position.Name = "gcSplitter_position"
        Me.gcSplitter_position.Size = New System.Drawing.Size(555, 81)
        Me.gcSplitter_position.TabIndex = 305
        Me.gcSplitter_position.Text = "Splitter position"
        '
        'lblSplitter_position
        '
        Me.lblSplitter_position.Location = New System.Drawing.Point(6, 26)
        Me.lblSplitter_position.Name = "lblSplitter_position"
        Me.lblSplitter_position.Size = New System.Drawing.Size(148, 20)
        Me.lblSplitter_position.TabIndex = 304
        Me.lblSplitter_position.Text = "Splitter position"
        '
        'seSplitter_position
        '
        Me.seSplitter_position.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seSplitter_position.Location = New System.Drawing.Point(159, 23)
        Me.seSplitter_position.Name = "seSplitter_position"
        Me.seSplitter_position.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSplitter_position.Properties.IsFloatValue = False
        Me.seSplitter_position.Properties.Mask.EditMask = "N00"
        Me.seSplitter_position.Size = New System.Drawing.Size(100, 20)
        Me.seSplitter_position.TabIndex = 303
        '
        'gcSize
        '
        Me.gcSize.Controls.Add(Me.seWidth)
        Me.gcSize.Controls.Add(Me.seHeight)
        Me.gcSize.Controls.Add(Me.lblHeight)
        Me.gcSize.Controls.Add(Me.lblWidth)
        Me.gcSize.Location = New System.Drawing.Point(3, 91)
        Me.gcSize.Name = "gcSize"
        Me.gcSize.Size = New System.Drawing.Size(555, 81)
        Me.gcSize.TabIndex = 304
        Me.gcSize.Text = "Size"
        '
        'seWidth
        '
        Me.seWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seWidth.Location = New System.Drawing.Point(159, 23)
        Me.seWidth.Name = "seWidth"
        Me.seWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seWidth.Properties.IsFloatValue = False
        Me.seWidth.Properties.Mask.EditMask = "N00"
        Me.seWidth.Size = New System.Drawing.Size(100, 20)
        Me.seWidth.TabIndex = 299
        '
        'seHeight
        '
        Me.seHeight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seHeight.Location = New System.Drawing.Point(159, 53)
        Me.seHeight.Name = "seHeight"
        Me.seHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seHeight.Properties.IsFloatValue = False
        Me.seHeight.Properties.Mask.EditMask = "N00"
        Me.seHeight.Size = New System.Drawing.Size(100, 20)
        Me.seHeight.TabIndex = 300
        '
        'lblHeight
        '
        Me.lblHeight.Location = New System.Drawing.Point(9, 56)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(30, 13)
        Me.lblHeight.TabIndex = 302
        Me.lblHeight.Text = "height"
        '
        'lblWidth
        '
        Me.lblWidth.Location = New System.Drawing.Point(9, 26)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(26, 13)
        Me.lblWidth.TabIndex = 301
        Me.lblWidth.Text = "width"
        '
        'gcPosition
        '
        Me.gcPosition.Controls.Add(Me.btnMove_up)
        Me.gcPosition.Controls.Add(Me.btnMove_down)
        Me.gcPosition.Controls.Add(Me.btnMove_right)
        Me.gcPosition.Controls.Add(Me.btnMove_left)
        Me.gcPosition.Controls.Add(Me.sePosx)
        Me.gcPosition.Controls.Add(Me.lblYpos)
        Me.gcPosition.Controls.Add(Me.sePosy)
        Me.gcPosition.Controls.Add(Me.lblXpos)
        Me.gcPosition.Location = New System.Drawing.Point(3, 3)
        Me.gcPosition.Name = "gcPosition"
        Me.gcPosition.Size = New System.Drawing.Size(555, 82)
        Me.gcPosition.TabIndex = 303
        Me.gcPosition.Text = "Position"
        '
        'btnMove_up
        '
        Me.btnMove_up.Location = New System.Drawing.Point(318, 23)
        Me.btnMove_up.Name = "btnMove_up"
        Me.btnMove_up.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_up.TabIndex = 291
        Me.btnMove_up.Text = "↑"
        '
        'btnMove_down
        '
        Me.btnMove_down.Location = New System.Drawing.Point(318, 52)
        Me.btnMove_down.Name = "btnMove_down"
        Me.btnMove_down.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_down.TabIndex = 292
        Me.btnMove_down.Text = "↓"
        '
        'btnMove_right
        '
        Me.btnMove_right.Location = New System.Drawing.Point(348, 52)
        Me.btnMove_right.Name = "btnMove_right"
        Me.btnMove_right.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_right.TabIndex = 293
        Me.btnMove_right.Text = "→"
        '
        'btnMove_left
        '
        Me.btnMove_left.Location = New System.Drawing.Point(288, 52)
        Me.btnMove_left.Name = "btnMove_left"
        Me.btnMove_left.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_left.TabIndex = 294
        Me.btnMove_left.Text = "←"
        '
        'sePosx
        '
        Me.sePosx.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sePosx.Location = New System.Drawing.Point(159, 23)
        Me.sePosx.Name = "sePosx"
        Me.sePosx.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePosx.Properties.IsFloatValue = False
        Me.sePosx.Properties.Mask.EditMask = "N00"
        Me.sePosx.Size = New System.Drawing.Size(100, 20)
        Me.sePosx.TabIndex = 295
        '
        'lblYpos
        '
        Me.lblYpos.Location = New System.Drawing.Point(9, 56)
        Me.lblYpos.Name = "lblYpos"
        Me.lblYpos.Size = New System.Drawing.Size(27, 13)
        Me.lblYpos.TabIndex = 298
        Me.lblYpos.Text = "y-pos"
        '
        'sePosy
        '
        Me.sePosy.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sePosy.Location = New System.Drawing.Point(159, 53)
        Me.sePosy.Name = "sePosy"
        Me.sePosy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePosy.Properties.IsFloatValue = False
        Me.sePosy.Properties.Mask.EditMask = "N00"
        Me.sePosy.Size = New System.Drawing.Size(100, 20)
        Me.sePosy.TabIndex = 296
        '
        'lblXpos
        '
        Me.lblXpos.Location = New System.Drawing.Point(9, 26)
        Me.lblXpos.Name = "lblXpos"
        Me.lblXpos.Size = New System.Drawing.Size(27, 13)
        Me.lblXpos.TabIndex = 297
        Me.lblXpos.Text = "x-pos"
        '
        'tabpMachine_and_sql
        '
        Me.tabpMachine_and_sql.Controls.Add(Me.gcMachine_and_sql)
        Me.tabpMachine_and_sql.Name = "tabpMachine_and_sql"
        Me.tabpMachine_and_sql.PageVisible = False
        Me.tabpMachine_and_sql.Size = New System.Drawing.Size(565, 273)
        Me.tabpMachine_and_sql.Text = "machine and sql"
        '
        'gcMachine_and_sql
        '
        Me.gcMachine_and_sql.Controls.Add(Me.cmbColor_when_no_production)
        Me.gcMachine_and_sql.Controls.Add(Me.lblColor_when_no_production)
        Me.gcMachine_and_sql.Controls.Add(Me.cmbMachine_id)
        Me.gcMachine_and_sql.Controls.Add(Me.lblMachine_id)
        Me.gcMachine_and_sql.Controls.Add(Me.cmbSQL_query)
        Me.gcMachine_and_sql.Controls.Add(Me.btnSql_query)
        Me.gcMachine_and_sql.Controls.Add(Me.lblSql_query)
        Me.gcMachine_and_sql.Location = New System.Drawing.Point(3, 3)
        Me.gcMachine_and_sql.Name = "gcMachine_and_sql"
        Me.gcMachine_and_sql.Size = New System.Drawing.Size(560, 264)
        Me.gcMachine_and_sql.TabIndex = 332
        Me.gcMachine_and_sql.Text = "Machine and sql"
        '
        'cmbColor_when_no_production
        '
        Me.cmbColor_when_no_production.Location = New System.Drawing.Point(118, 26)
        Me.cmbColor_when_no_production.Name = "cmbColor_when_no_production"
        Me.cmbColor_when_no_production.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbColor_when_no_production.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbColor_when_no_production.Size = New System.Drawing.Size(256, 20)
        Me.cmbColor_when_no_production.TabIndex = 295
        '
        'lblColor_when_no_production
        '
        Me.lblColor_when_no_production.AutoSize = True
        Me.lblColor_when_no_production.Location = New System.Drawing.Point(7, 29)
        Me.lblColor_when_no_production.Name = "lblColor_when_no_production"
        Me.lblColor_when_no_production.Size = New System.Drawing.Size(105, 13)
        Me.lblColor_when_no_production.TabIndex = 294
        Me.lblColor_when_no_production.Text = "Color when no prod."
        '
        'cmbMachine_id
        '
        Me.cmbMachine_id.Location = New System.Drawing.Point(118, 78)
        Me.cmbMachine_id.Name = "cmbMachine_id"
        Me.cmbMachine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine_id.Size = New System.Drawing.Size(256, 20)
        Me.cmbMachine_id.TabIndex = 27
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Location = New System.Drawing.Point(10, 81)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(53, 13)
        Me.lblMachine_id.TabIndex = 28
        Me.lblMachine_id.Text = "machine_id"
        '
        'cmbSQL_query
        '
        Me.cmbSQL_query.Location = New System.Drawing.Point(118, 52)
        Me.cmbSQL_query.Name = "cmbSQL_query"
        Me.cmbSQL_query.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSQL_query.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSQL_query.Size = New System.Drawing.Size(256, 20)
        Me.cmbSQL_query.TabIndex = 25
        '
        'btnSql_query
        '
        Me.btnSql_query.Location = New System.Drawing.Point(380, 50)
        Me.btnSql_query.Name = "btnSql_query"
        Me.btnSql_query.Size = New System.Drawing.Size(75, 23)
        Me.btnSql_query.TabIndex = 26
        Me.btnSql_query.Text = "SQL Query"
        '
        'lblSql_query
        '
        Me.lblSql_query.Location = New System.Drawing.Point(10, 55)
        Me.lblSql_query.Name = "lblSql_query"
        Me.lblSql_query.Size = New System.Drawing.Size(44, 13)
        Me.lblSql_query.TabIndex = 24
        Me.lblSql_query.Text = "sql query"
        '
        'tabpHeader
        '
        Me.tabpHeader.Controls.Add(Me.gcBackground_color)
        Me.tabpHeader.Controls.Add(Me.gcHeader_text)
        Me.tabpHeader.Controls.Add(Me.gcHeader_text_color)
        Me.tabpHeader.Controls.Add(Me.gcBorderless)
        Me.tabpHeader.Controls.Add(Me.gcHeader_text_font)
        Me.tabpHeader.Controls.Add(Me.gcShow_header)
        Me.tabpHeader.Name = "tabpHeader"
        Me.tabpHeader.Size = New System.Drawing.Size(565, 273)
        Me.tabpHeader.Text = "Header text"
        '
        'gcBackground_color
        '
        Me.gcBackground_color.Controls.Add(Me.cmbBackground_color)
        Me.gcBackground_color.Controls.Add(Me.lblBackground_color)
        Me.gcBackground_color.Location = New System.Drawing.Point(3, 210)
        Me.gcBackground_color.Name = "gcBackground_color"
        Me.gcBackground_color.Size = New System.Drawing.Size(556, 53)
        Me.gcBackground_color.TabIndex = 335
        Me.gcBackground_color.Text = "Background_color"
        Me.gcBackground_color.Visible = False
        '
        'cmbBackground_color
        '
        Me.cmbBackground_color.Location = New System.Drawing.Point(117, 28)
        Me.cmbBackground_color.Name = "cmbBackground_color"
        Me.cmbBackground_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBackground_color.Size = New System.Drawing.Size(153, 20)
        Me.cmbBackground_color.TabIndex = 1
        '
        'lblBackground_color
        '
        Me.lblBackground_color.Location = New System.Drawing.Point(8, 31)
        Me.lblBackground_color.Name = "lblBackground_color"
        Me.lblBackground_color.Size = New System.Drawing.Size(82, 13)
        Me.lblBackground_color.TabIndex = 0
        Me.lblBackground_color.Text = "Background color"
        '
        'gcHeader_text
        '
        Me.gcHeader_text.Controls.Add(Me.txtHeader_text)
        Me.gcHeader_text.Controls.Add(Me.lblHeader_text)
        Me.gcHeader_text.Location = New System.Drawing.Point(3, 63)
        Me.gcHeader_text.Name = "gcHeader_text"
        Me.gcHeader_text.Size = New System.Drawing.Size(556, 52)
        Me.gcHeader_text.TabIndex = 335
        Me.gcHeader_text.Text = "Header text"
        '
        'txtHeader_text
        '
        Me.txtHeader_text.Location = New System.Drawing.Point(117, 23)
        Me.txtHeader_text.Name = "txtHeader_text"
        Me.txtHeader_text.Size = New System.Drawing.Size(433, 20)
        Me.txtHeader_text.TabIndex = 1
        '
        'lblHeader_text
        '
        Me.lblHeader_text.Location = New System.Drawing.Point(8, 26)
        Me.lblHeader_text.Name = "lblHeader_text"
        Me.lblHeader_text.Size = New System.Drawing.Size(58, 13)
        Me.lblHeader_text.TabIndex = 0
        Me.lblHeader_text.Text = "Header text"
        '
        'gcHeader_text_color
        '
        Me.gcHeader_text_color.Controls.Add(Me.cmbHeader_text_color)
        Me.gcHeader_text_color.Controls.Add(Me.lblHeader_text_color)
        Me.gcHeader_text_color.Location = New System.Drawing.Point(284, 121)
        Me.gcHeader_text_color.Name = "gcHeader_text_color"
        Me.gcHeader_text_color.Size = New System.Drawing.Size(275, 85)
        Me.gcHeader_text_color.TabIndex = 334
        Me.gcHeader_text_color.Text = "Header text color"
        '
        'cmbHeader_text_color
        '
        Me.cmbHeader_text_color.Location = New System.Drawing.Point(117, 26)
        Me.cmbHeader_text_color.Name = "cmbHeader_text_color"
        Me.cmbHeader_text_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHeader_text_color.Size = New System.Drawing.Size(153, 20)
        Me.cmbHeader_text_color.TabIndex = 1
        '
        'lblHeader_text_color
        '
        Me.lblHeader_text_color.Location = New System.Drawing.Point(8, 29)
        Me.lblHeader_text_color.Name = "lblHeader_text_color"
        Me.lblHeader_text_color.Size = New System.Drawing.Size(84, 13)
        Me.lblHeader_text_color.TabIndex = 0
        Me.lblHeader_text_color.Text = "Header text color"
        '
        'gcBorderless
        '
        Me.gcBorderless.Controls.Add(Me.lblBorderless)
        Me.gcBorderless.Controls.Add(Me.ceBorderless)
        Me.gcBorderless.Location = New System.Drawing.Point(284, 3)
        Me.gcBorderless.Name = "gcBorderless"
        Me.gcBorderless.Size = New System.Drawing.Size(275, 54)
        Me.gcBorderless.TabIndex = 332
        Me.gcBorderless.Text = "Borderless"
        '
        'lblBorderless
        '
        Me.lblBorderless.Location = New System.Drawing.Point(8, 26)
        Me.lblBorderless.Name = "lblBorderless"
        Me.lblBorderless.Size = New System.Drawing.Size(50, 13)
        Me.lblBorderless.TabIndex = 2
        Me.lblBorderless.Text = "Borderless"
        '
        'ceBorderless
        '
        Me.ceBorderless.Location = New System.Drawing.Point(117, 23)
        Me.ceBorderless.Name = "ceBorderless"
        Me.ceBorderless.Properties.Caption = ""
        Me.ceBorderless.Size = New System.Drawing.Size(75, 20)
        Me.ceBorderless.TabIndex = 1
        '
        'gcHeader_text_font
        '
        Me.gcHeader_text_font.Controls.Add(Me.lblHeader_text_font)
        Me.gcHeader_text_font.Controls.Add(Me.feHeader_text_font)
        Me.gcHeader_text_font.Controls.Add(Me.lblHeader_text_size)
        Me.gcHeader_text_font.Controls.Add(Me.seHeader_text_size)
        Me.gcHeader_text_font.Location = New System.Drawing.Point(3, 121)
        Me.gcHeader_text_font.Name = "gcHeader_text_font"
        Me.gcHeader_text_font.Size = New System.Drawing.Size(275, 85)
        Me.gcHeader_text_font.TabIndex = 333
        Me.gcHeader_text_font.Text = "Font"
        '
        'lblHeader_text_font
        '
        Me.lblHeader_text_font.Location = New System.Drawing.Point(7, 29)
        Me.lblHeader_text_font.Name = "lblHeader_text_font"
        Me.lblHeader_text_font.Size = New System.Drawing.Size(22, 13)
        Me.lblHeader_text_font.TabIndex = 327
        Me.lblHeader_text_font.Text = "Font"
        '
        'feHeader_text_font
        '
        Me.feHeader_text_font.Location = New System.Drawing.Point(117, 26)
        Me.feHeader_text_font.Name = "feHeader_text_font"
        Me.feHeader_text_font.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.feHeader_text_font.Size = New System.Drawing.Size(153, 20)
        Me.feHeader_text_font.TabIndex = 324
        '
        'lblHeader_text_size
        '
        Me.lblHeader_text_size.Location = New System.Drawing.Point(7, 58)
        Me.lblHeader_text_size.Name = "lblHeader_text_size"
        Me.lblHeader_text_size.Size = New System.Drawing.Size(43, 13)
        Me.lblHeader_text_size.TabIndex = 326
        Me.lblHeader_text_size.Text = "Font size"
        '
        'seHeader_text_size
        '
        Me.seHeader_text_size.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.seHeader_text_size.Location = New System.Drawing.Point(117, 55)
        Me.seHeader_text_size.Name = "seHeader_text_size"
        Me.seHeader_text_size.Properties.Appearance.Options.UseTextOptions = True
        Me.seHeader_text_size.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seHeader_text_size.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seHeader_text_size.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.seHeader_text_size.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.seHeader_text_size.Size = New System.Drawing.Size(153, 20)
        Me.seHeader_text_size.TabIndex = 325
        '
        'gcShow_header
        '
        Me.gcShow_header.Controls.Add(Me.lblShow_header)
        Me.gcShow_header.Controls.Add(Me.ceShow_header)
        Me.gcShow_header.Location = New System.Drawing.Point(3, 3)
        Me.gcShow_header.Name = "gcShow_header"
        Me.gcShow_header.Size = New System.Drawing.Size(275, 54)
        Me.gcShow_header.TabIndex = 331
        Me.gcShow_header.Text = "Show header"
        '
        'lblShow_header
        '
        Me.lblShow_header.Location = New System.Drawing.Point(8, 26)
        Me.lblShow_header.Name = "lblShow_header"
        Me.lblShow_header.Size = New System.Drawing.Size(63, 13)
        Me.lblShow_header.TabIndex = 2
        Me.lblShow_header.Text = "Show header"
        '
        'ceShow_header
        '
        Me.ceShow_header.Location = New System.Drawing.Point(117, 23)
        Me.ceShow_header.Name = "ceShow_header"
        Me.ceShow_header.Properties.Caption = ""
        Me.ceShow_header.Size = New System.Drawing.Size(75, 20)
        Me.ceShow_header.TabIndex = 1
        '
        'tabpText
        '
        Me.tabpText.Controls.Add(Me.gcShow_text)
        Me.tabpText.Controls.Add(Me.gcText_font)
        Me.tabpText.Controls.Add(Me.gcText_posiotion)
        Me.tabpText.Name = "tabpText"
        Me.tabpText.Size = New System.Drawing.Size(565, 273)
        Me.tabpText.Text = "Text"
        '
        'gcShow_text
        '
        Me.gcShow_text.Controls.Add(Me.lblShow_text)
        Me.gcShow_text.Controls.Add(Me.ceShow_text)
        Me.gcShow_text.Location = New System.Drawing.Point(3, 196)
        Me.gcShow_text.Name = "gcShow_text"
        Me.gcShow_text.Size = New System.Drawing.Size(555, 67)
        Me.gcShow_text.TabIndex = 2
        Me.gcShow_text.Text = "show text"
        '
        'lblShow_text
        '
        Me.lblShow_text.Location = New System.Drawing.Point(8, 26)
        Me.lblShow_text.Name = "lblShow_text"
        Me.lblShow_text.Size = New System.Drawing.Size(49, 13)
        Me.lblShow_text.TabIndex = 324
        Me.lblShow_text.Text = "Show text"
        '
        'ceShow_text
        '
        Me.ceShow_text.Location = New System.Drawing.Point(94, 23)
        Me.ceShow_text.Name = "ceShow_text"
        Me.ceShow_text.Properties.Caption = ""
        Me.ceShow_text.Size = New System.Drawing.Size(75, 20)
        Me.ceShow_text.TabIndex = 0
        '
        'gcText_font
        '
        Me.gcText_font.Controls.Add(Me.lblText_font)
        Me.gcText_font.Controls.Add(Me.feFont)
        Me.gcText_font.Controls.Add(Me.lblText_size)
        Me.gcText_font.Controls.Add(Me.seSize)
        Me.gcText_font.Location = New System.Drawing.Point(3, 3)
        Me.gcText_font.Name = "gcText_font"
        Me.gcText_font.Size = New System.Drawing.Size(555, 86)
        Me.gcText_font.TabIndex = 1
        Me.gcText_font.Text = "Font"
        '
        'lblText_font
        '
        Me.lblText_font.Location = New System.Drawing.Point(7, 29)
        Me.lblText_font.Name = "lblText_font"
        Me.lblText_font.Size = New System.Drawing.Size(22, 13)
        Me.lblText_font.TabIndex = 327
        Me.lblText_font.Text = "Font"
        '
        'feFont
        '
        Me.feFont.Location = New System.Drawing.Point(94, 26)
        Me.feFont.Name = "feFont"
        Me.feFont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.feFont.Size = New System.Drawing.Size(197, 20)
        Me.feFont.TabIndex = 324
        '
        'lblText_size
        '
        Me.lblText_size.Location = New System.Drawing.Point(7, 58)
        Me.lblText_size.Name = "lblText_size"
        Me.lblText_size.Size = New System.Drawing.Size(43, 13)
        Me.lblText_size.TabIndex = 326
        Me.lblText_size.Text = "Font size"
        '
        'seSize
        '
        Me.seSize.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.seSize.Location = New System.Drawing.Point(94, 55)
        Me.seSize.Name = "seSize"
        Me.seSize.Properties.Appearance.Options.UseTextOptions = True
        Me.seSize.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSize.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.seSize.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.seSize.Size = New System.Drawing.Size(197, 20)
        Me.seSize.TabIndex = 325
        '
        'gcText_posiotion
        '
        Me.gcText_posiotion.Controls.Add(Me.lblLabel_pos_y)
        Me.gcText_posiotion.Controls.Add(Me.lblLabel_pos_x)
        Me.gcText_posiotion.Controls.Add(Me.seLabel_pos_y)
        Me.gcText_posiotion.Controls.Add(Me.seLabel_pos_x)
        Me.gcText_posiotion.Controls.Add(Me.btnLabel_left)
        Me.gcText_posiotion.Controls.Add(Me.btnLabel_right)
        Me.gcText_posiotion.Controls.Add(Me.btnLabel_down)
        Me.gcText_posiotion.Controls.Add(Me.btnLabel_up)
        Me.gcText_posiotion.Location = New System.Drawing.Point(3, 95)
        Me.gcText_posiotion.Name = "gcText_posiotion"
        Me.gcText_posiotion.Size = New System.Drawing.Size(555, 95)
        Me.gcText_posiotion.TabIndex = 0
        Me.gcText_posiotion.Text = "Position"
        '
        'lblLabel_pos_y
        '
        Me.lblLabel_pos_y.Location = New System.Drawing.Point(6, 59)
        Me.lblLabel_pos_y.Name = "lblLabel_pos_y"
        Me.lblLabel_pos_y.Size = New System.Drawing.Size(27, 13)
        Me.lblLabel_pos_y.TabIndex = 323
        Me.lblLabel_pos_y.Text = "y-pos"
        '
        'lblLabel_pos_x
        '
        Me.lblLabel_pos_x.Location = New System.Drawing.Point(6, 29)
        Me.lblLabel_pos_x.Name = "lblLabel_pos_x"
        Me.lblLabel_pos_x.Size = New System.Drawing.Size(27, 13)
        Me.lblLabel_pos_x.TabIndex = 322
        Me.lblLabel_pos_x.Text = "x-pos"
        '
        'seLabel_pos_y
        '
        Me.seLabel_pos_y.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLabel_pos_y.Location = New System.Drawing.Point(94, 56)
        Me.seLabel_pos_y.Name = "seLabel_pos_y"
        Me.seLabel_pos_y.Properties.Appearance.Options.UseTextOptions = True
        Me.seLabel_pos_y.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLabel_pos_y.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLabel_pos_y.Properties.IsFloatValue = False
        Me.seLabel_pos_y.Properties.Mask.EditMask = "N00"
        Me.seLabel_pos_y.Size = New System.Drawing.Size(100, 20)
        Me.seLabel_pos_y.TabIndex = 321
        '
        'seLabel_pos_x
        '
        Me.seLabel_pos_x.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLabel_pos_x.Location = New System.Drawing.Point(94, 26)
        Me.seLabel_pos_x.Name = "seLabel_pos_x"
        Me.seLabel_pos_x.Properties.Appearance.Options.UseTextOptions = True
        Me.seLabel_pos_x.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seLabel_pos_x.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLabel_pos_x.Properties.IsFloatValue = False
        Me.seLabel_pos_x.Properties.Mask.EditMask = "N00"
        Me.seLabel_pos_x.Size = New System.Drawing.Size(100, 20)
        Me.seLabel_pos_x.TabIndex = 320
        '
        'btnLabel_left
        '
        Me.btnLabel_left.Location = New System.Drawing.Point(207, 53)
        Me.btnLabel_left.Name = "btnLabel_left"
        Me.btnLabel_left.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_left.TabIndex = 319
        Me.btnLabel_left.Text = "←"
        '
        'btnLabel_right
        '
        Me.btnLabel_right.Location = New System.Drawing.Point(267, 53)
        Me.btnLabel_right.Name = "btnLabel_right"
        Me.btnLabel_right.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_right.TabIndex = 318
        Me.btnLabel_right.Text = "→"
        '
        'btnLabel_down
        '
        Me.btnLabel_down.Location = New System.Drawing.Point(237, 53)
        Me.btnLabel_down.Name = "btnLabel_down"
        Me.btnLabel_down.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_down.TabIndex = 317
        Me.btnLabel_down.Text = "↓"
        '
        'btnLabel_up
        '
        Me.btnLabel_up.Location = New System.Drawing.Point(237, 24)
        Me.btnLabel_up.Name = "btnLabel_up"
        Me.btnLabel_up.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_up.TabIndex = 316
        Me.btnLabel_up.Text = "↑"
        '
        'tabpMin_max
        '
        Me.tabpMin_max.Controls.Add(Me.gcNumber_of_decimals)
        Me.tabpMin_max.Controls.Add(Me.gcMin_max_value)
        Me.tabpMin_max.Controls.Add(Me.gcTick_count)
        Me.tabpMin_max.Name = "tabpMin_max"
        Me.tabpMin_max.Size = New System.Drawing.Size(565, 273)
        Me.tabpMin_max.Text = "MinMax"
        '
        'gcNumber_of_decimals
        '
        Me.gcNumber_of_decimals.Controls.Add(Me.seNumber_of_decimals)
        Me.gcNumber_of_decimals.Controls.Add(Me.lblDecimals_shown)
        Me.gcNumber_of_decimals.Location = New System.Drawing.Point(3, 87)
        Me.gcNumber_of_decimals.Name = "gcNumber_of_decimals"
        Me.gcNumber_of_decimals.Size = New System.Drawing.Size(555, 49)
        Me.gcNumber_of_decimals.TabIndex = 271
        Me.gcNumber_of_decimals.Text = "Number of decimals"
        '
        'seNumber_of_decimals
        '
        Me.seNumber_of_decimals.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seNumber_of_decimals.Location = New System.Drawing.Point(179, 23)
        Me.seNumber_of_decimals.Name = "seNumber_of_decimals"
        Me.seNumber_of_decimals.Properties.Appearance.Options.UseTextOptions = True
        Me.seNumber_of_decimals.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seNumber_of_decimals.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seNumber_of_decimals.Properties.IsFloatValue = False
        Me.seNumber_of_decimals.Properties.Mask.EditMask = "N00"
        Me.seNumber_of_decimals.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.seNumber_of_decimals.Size = New System.Drawing.Size(143, 20)
        Me.seNumber_of_decimals.TabIndex = 269
        '
        'lblDecimals_shown
        '
        Me.lblDecimals_shown.Location = New System.Drawing.Point(5, 26)
        Me.lblDecimals_shown.Name = "lblDecimals_shown"
        Me.lblDecimals_shown.Size = New System.Drawing.Size(148, 20)
        Me.lblDecimals_shown.TabIndex = 267
        Me.lblDecimals_shown.Text = "Number of decimals shown"
        '
        'gcMin_max_value
        '
        Me.gcMin_max_value.Controls.Add(Me.seMax_value)
        Me.gcMin_max_value.Controls.Add(Me.seMin_value)
        Me.gcMin_max_value.Controls.Add(Me.lblMin_value)
        Me.gcMin_max_value.Controls.Add(Me.lblMax_value)
        Me.gcMin_max_value.Location = New System.Drawing.Point(3, 3)
        Me.gcMin_max_value.Name = "gcMin_max_value"
        Me.gcMin_max_value.Size = New System.Drawing.Size(555, 78)
        Me.gcMin_max_value.TabIndex = 270
        Me.gcMin_max_value.Text = "Min/Max"
        '
        'seMax_value
        '
        Me.seMax_value.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMax_value.Location = New System.Drawing.Point(179, 49)
        Me.seMax_value.Name = "seMax_value"
        Me.seMax_value.Properties.Appearance.Options.UseTextOptions = True
        Me.seMax_value.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seMax_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMax_value.Properties.IsFloatValue = False
        Me.seMax_value.Properties.Mask.EditMask = "N00"
        Me.seMax_value.Size = New System.Drawing.Size(143, 20)
        Me.seMax_value.TabIndex = 268
        '
        'seMin_value
        '
        Me.seMin_value.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMin_value.Location = New System.Drawing.Point(179, 23)
        Me.seMin_value.Name = "seMin_value"
        Me.seMin_value.Properties.Appearance.Options.UseTextOptions = True
        Me.seMin_value.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seMin_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMin_value.Properties.IsFloatValue = False
        Me.seMin_value.Properties.Mask.EditMask = "N00"
        Me.seMin_value.Size = New System.Drawing.Size(143, 20)
        Me.seMin_value.TabIndex = 267
        '
        'lblMin_value
        '
        Me.lblMin_value.Location = New System.Drawing.Point(5, 26)
        Me.lblMin_value.Name = "lblMin_value"
        Me.lblMin_value.Size = New System.Drawing.Size(148, 20)
        Me.lblMin_value.TabIndex = 263
        Me.lblMin_value.Text = "Min. value"
        '
        'lblMax_value
        '
        Me.lblMax_value.Location = New System.Drawing.Point(5, 52)
        Me.lblMax_value.Name = "lblMax_value"
        Me.lblMax_value.Size = New System.Drawing.Size(148, 20)
        Me.lblMax_value.TabIndex = 265
        Me.lblMax_value.Text = "Max. value"
        '
        'gcTick_count
        '
        Me.gcTick_count.Controls.Add(Me.seMinor_tickcount)
        Me.gcTick_count.Controls.Add(Me.seMajor_tickcount)
        Me.gcTick_count.Controls.Add(Me.lblMajor_tickcount)
        Me.gcTick_count.Controls.Add(Me.lblMinor_tickcount)
        Me.gcTick_count.Location = New System.Drawing.Point(3, 142)
        Me.gcTick_count.Name = "gcTick_count"
        Me.gcTick_count.Size = New System.Drawing.Size(555, 121)
        Me.gcTick_count.TabIndex = 269
        Me.gcTick_count.Text = "Tick count"
        '
        'seMinor_tickcount
        '
        Me.seMinor_tickcount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMinor_tickcount.Location = New System.Drawing.Point(179, 49)
        Me.seMinor_tickcount.Name = "seMinor_tickcount"
        Me.seMinor_tickcount.Properties.Appearance.Options.UseTextOptions = True
        Me.seMinor_tickcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seMinor_tickcount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMinor_tickcount.Properties.IsFloatValue = False
        Me.seMinor_tickcount.Properties.Mask.EditMask = "N00"
        Me.seMinor_tickcount.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.seMinor_tickcount.Size = New System.Drawing.Size(143, 20)
        Me.seMinor_tickcount.TabIndex = 263
        '
        'seMajor_tickcount
        '
        Me.seMajor_tickcount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMajor_tickcount.Location = New System.Drawing.Point(179, 23)
        Me.seMajor_tickcount.Name = "seMajor_tickcount"
        Me.seMajor_tickcount.Properties.Appearance.Options.UseTextOptions = True
        Me.seMajor_tickcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seMajor_tickcount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMajor_tickcount.Properties.IsFloatValue = False
        Me.seMajor_tickcount.Properties.Mask.EditMask = "N00"
        Me.seMajor_tickcount.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.seMajor_tickcount.Size = New System.Drawing.Size(143, 20)
        Me.seMajor_tickcount.TabIndex = 262
        '
        'lblMajor_tickcount
        '
        Me.lblMajor_tickcount.Location = New System.Drawing.Point(5, 26)
        Me.lblMajor_tickcount.Name = "lblMajor_tickcount"
        Me.lblMajor_tickcount.Size = New System.Drawing.Size(143, 20)
        Me.lblMajor_tickcount.TabIndex = 259
        Me.lblMajor_tickcount.Text = "Major tickcount"
        '
        'lblMinor_tickcount
        '
        Me.lblMinor_tickcount.Location = New System.Drawing.Point(5, 52)
        Me.lblMinor_tickcount.Name = "lblMinor_tickcount"
        Me.lblMinor_tickcount.Size = New System.Drawing.Size(143, 20)
        Me.lblMinor_tickcount.TabIndex = 261
        Me.lblMinor_tickcount.Text = "Minor tickcount"
        '
        'tabpColored_limits
        '
        Me.tabpColored_limits.Controls.Add(Me.gcYellow_limit)
        Me.tabpColored_limits.Controls.Add(Me.gcGreen_limit)
        Me.tabpColored_limits.Controls.Add(Me.gcRed_limits)
        Me.tabpColored_limits.Name = "tabpColored_limits"
        Me.tabpColored_limits.Size = New System.Drawing.Size(565, 273)
        Me.tabpColored_limits.Text = "Colored limits"
        '
        'gcYellow_limit
        '
        Me.gcYellow_limit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcYellow_limit.Controls.Add(Me.seYellow_high)
        Me.gcYellow_limit.Controls.Add(Me.seYellow_low)
        Me.gcYellow_limit.Controls.Add(Me.lblYellow_limit_high)
        Me.gcYellow_limit.Controls.Add(Me.lblYellow_limit_low)
        Me.gcYellow_limit.Location = New System.Drawing.Point(3, 90)
        Me.gcYellow_limit.Name = "gcYellow_limit"
        Me.gcYellow_limit.Size = New System.Drawing.Size(555, 81)
        Me.gcYellow_limit.TabIndex = 8
        Me.gcYellow_limit.Text = "Yellow limits"
        '
        'seYellow_high
        '
        Me.seYellow_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seYellow_high.Location = New System.Drawing.Point(169, 49)
        Me.seYellow_high.Name = "seYellow_high"
        Me.seYellow_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seYellow_high.Size = New System.Drawing.Size(100, 20)
        Me.seYellow_high.TabIndex = 4
        '
        'seYellow_low
        '
        Me.seYellow_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seYellow_low.Location = New System.Drawing.Point(169, 23)
        Me.seYellow_low.Name = "seYellow_low"
        Me.seYellow_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seYellow_low.Size = New System.Drawing.Size(100, 20)
        Me.seYellow_low.TabIndex = 3
        '
        'lblYellow_limit_high
        '
        Me.lblYellow_limit_high.AutoSize = True
        Me.lblYellow_limit_high.Location = New System.Drawing.Point(5, 52)
        Me.lblYellow_limit_high.Name = "lblYellow_limit_high"
        Me.lblYellow_limit_high.Size = New System.Drawing.Size(28, 13)
        Me.lblYellow_limit_high.TabIndex = 1
        Me.lblYellow_limit_high.Text = "High"
        '
        'lblYellow_limit_low
        '
        Me.lblYellow_limit_low.AutoSize = True
        Me.lblYellow_limit_low.Location = New System.Drawing.Point(5, 26)
        Me.lblYellow_limit_low.Name = "lblYellow_limit_low"
        Me.lblYellow_limit_low.Size = New System.Drawing.Size(26, 13)
        Me.lblYellow_limit_low.TabIndex = 0
        Me.lblYellow_limit_low.Text = "Low"
        '
        'gcGreen_limit
        '
        Me.gcGreen_limit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcGreen_limit.Controls.Add(Me.seGreen_high)
        Me.gcGreen_limit.Controls.Add(Me.seGreen_low)
        Me.gcGreen_limit.Controls.Add(Me.lblGreen_limit_high)
        Me.gcGreen_limit.Controls.Add(Me.lblGreen_limit_low)
        Me.gcGreen_limit.Location = New System.Drawing.Point(3, 177)
        Me.gcGreen_limit.Name = "gcGreen_limit"
        Me.gcGreen_limit.Size = New System.Drawing.Size(555, 86)
        Me.gcGreen_limit.TabIndex = 9
        Me.gcGreen_limit.Text = "Green limit"
        '
        'seGreen_high
        '
        Me.seGreen_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seGreen_high.Location = New System.Drawing.Point(169, 49)
        Me.seGreen_high.Name = "seGreen_high"
        Me.seGreen_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seGreen_high.Size = New System.Drawing.Size(100, 20)
        Me.seGreen_high.TabIndex = 4
        '
        'seGreen_low
        '
        Me.seGreen_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seGreen_low.Location = New System.Drawing.Point(169, 23)
        Me.seGreen_low.Name = "seGreen_low"
        Me.seGreen_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seGreen_low.Size = New System.Drawing.Size(100, 20)
        Me.seGreen_low.TabIndex = 3
        '
        'lblGreen_limit_high
        '
        Me.lblGreen_limit_high.AutoSize = True
        Me.lblGreen_limit_high.Location = New System.Drawing.Point(5, 52)
        Me.lblGreen_limit_high.Name = "lblGreen_limit_high"
        Me.lblGreen_limit_high.Size = New System.Drawing.Size(28, 13)
        Me.lblGreen_limit_high.TabIndex = 1
        Me.lblGreen_limit_high.Text = "High"
        '
        'lblGreen_limit_low
        '
        Me.lblGreen_limit_low.AutoSize = True
        Me.lblGreen_limit_low.Location = New System.Drawing.Point(5, 26)
        Me.lblGreen_limit_low.Name = "lblGreen_limit_low"
        Me.lblGreen_limit_low.Size = New System.Drawing.Size(26, 13)
        Me.lblGreen_limit_low.TabIndex = 0
        Me.lblGreen_limit_low.Text = "Low"
        '
        'gcRed_limits
        '
        Me.gcRed_limits.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.gcRed_limits.Controls.Add(Me.seRed_high)
        Me.gcRed_limits.Controls.Add(Me.seRed_low)
        Me.gcRed_limits.Controls.Add(Me.lblRed_limit_high)
        Me.gcRed_limits.Controls.Add(Me.lblRed_limit_low)
        Me.gcRed_limits.Location = New System.Drawing.Point(3, 3)
        Me.gcRed_limits.Name = "gcRed_limits"
        Me.gcRed_limits.Size = New System.Drawing.Size(555, 81)
        Me.gcRed_limits.TabIndex = 7
        Me.gcRed_limits.Text = "Red limits"
        '
        'seRed_high
        '
        Me.seRed_high.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seRed_high.Location = New System.Drawing.Point(169, 49)
        Me.seRed_high.Name = "seRed_high"
        Me.seRed_high.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seRed_high.Size = New System.Drawing.Size(100, 20)
        Me.seRed_high.TabIndex = 4
        '
        'seRed_low
        '
        Me.seRed_low.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seRed_low.Location = New System.Drawing.Point(169, 23)
        Me.seRed_low.Name = "seRed_low"
        Me.seRed_low.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seRed_low.Size = New System.Drawing.Size(100, 20)
        Me.seRed_low.TabIndex = 3
        '
        'lblRed_limit_high
        '
        Me.lblRed_limit_high.AutoSize = True
        Me.lblRed_limit_high.Location = New System.Drawing.Point(5, 52)
        Me.lblRed_limit_high.Name = "lblRed_limit_high"
        Me.lblRed_limit_high.Size = New System.Drawing.Size(28, 13)
        Me.lblRed_limit_high.TabIndex = 1
        Me.lblRed_limit_high.Text = "High"
        '
        'lblRed_limit_low
        '
        Me.lblRed_limit_low.AutoSize = True
        Me.lblRed_limit_low.Location = New System.Drawing.Point(5, 26)
        Me.lblRed_limit_low.Name = "lblRed_limit_low"
        Me.lblRed_limit_low.Size = New System.Drawing.Size(26, 13)
        Me.lblRed_limit_low.TabIndex = 0
        Me.lblRed_limit_low.Text = "Low"
        '
        'tabpOther
        '
        Me.tabpOther.Controls.Add(Me.gcExcel)
        Me.tabpOther.Controls.Add(Me.gcOwn_value)
        Me.tabpOther.Name = "tabpOther"
        Me.tabpOther.Size = New System.Drawing.Size(565, 273)
        Me.tabpOther.Text = "Other"
        '
        'gcExcel
        '
        Me.gcExcel.Controls.Add(Me.lblExcel_message)
        Me.gcExcel.Controls.Add(Me.txtExcel_from)
        Me.gcExcel.Controls.Add(Me.txtExcel_to)
        Me.gcExcel.Controls.Add(Me.seExcel_to)
        Me.gcExcel.Controls.Add(Me.seExcel_from)
        Me.gcExcel.Controls.Add(Me.lblExcel_to)
        Me.gcExcel.Controls.Add(Me.lblExcel_from)
        Me.gcExcel.Location = New System.Drawing.Point(3, 170)
        Me.gcExcel.Name = "gcExcel"
        Me.gcExcel.Size = New System.Drawing.Size(274, 93)
        Me.gcExcel.TabIndex = 9
        Me.gcExcel.Text = "excel"
        Me.gcExcel.Visible = False
        '
        'lblExcel_message
        '
        Me.lblExcel_message.Location = New System.Drawing.Point(8, 75)
        Me.lblExcel_message.Name = "lblExcel_message"
        Me.lblExcel_message.Size = New System.Drawing.Size(63, 13)
        Me.lblExcel_message.TabIndex = 9
        Me.lblExcel_message.Text = "Message box"
        '
        'txtExcel_from
        '
        Me.txtExcel_from.Location = New System.Drawing.Point(139, 23)
        Me.txtExcel_from.Name = "txtExcel_from"
        Me.txtExcel_from.Size = New System.Drawing.Size(56, 20)
        Me.txtExcel_from.TabIndex = 8
        '
        'txtExcel_to
        '
        Me.txtExcel_to.Location = New System.Drawing.Point(139, 48)
        Me.txtExcel_to.Name = "txtExcel_to"
        Me.txtExcel_to.Size = New System.Drawing.Size(56, 20)
        Me.txtExcel_to.TabIndex = 7
        '
        'seExcel_to
        '
        Me.seExcel_to.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seExcel_to.Location = New System.Drawing.Point(201, 48)
        Me.seExcel_to.Name = "seExcel_to"
        Me.seExcel_to.Properties.Appearance.Options.UseTextOptions = True
        Me.seExcel_to.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seExcel_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seExcel_to.Properties.IsFloatValue = False
        Me.seExcel_to.Properties.Mask.EditMask = "N00"
        Me.seExcel_to.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.seExcel_to.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seExcel_to.Size = New System.Drawing.Size(56, 20)
        Me.seExcel_to.TabIndex = 6
        '
        'seExcel_from
        '
        Me.seExcel_from.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seExcel_from.Location = New System.Drawing.Point(201, 23)
        Me.seExcel_from.Name = "seExcel_from"
        Me.seExcel_from.Properties.Appearance.Options.UseTextOptions = True
        Me.seExcel_from.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seExcel_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seExcel_from.Properties.IsFloatValue = False
        Me.seExcel_from.Properties.Mask.EditMask = "N00"
        Me.seExcel_from.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.seExcel_from.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seExcel_from.Size = New System.Drawing.Size(56, 20)
        Me.seExcel_from.TabIndex = 5
        '
        'lblExcel_to
        '
        Me.lblExcel_to.Location = New System.Drawing.Point(8, 51)
        Me.lblExcel_to.Name = "lblExcel_to"
        Me.lblExcel_to.Size = New System.Drawing.Size(10, 13)
        Me.lblExcel_to.TabIndex = 2
        Me.lblExcel_to.Text = "to"
        '
        'lblExcel_from
        '
        Me.lblExcel_from.Location = New System.Drawing.Point(8, 26)
        Me.lblExcel_from.Name = "lblExcel_from"
        Me.lblExcel_from.Size = New System.Drawing.Size(24, 13)
        Me.lblExcel_from.TabIndex = 0
        Me.lblExcel_from.Text = "From"
        '
        'gcOwn_value
        '
        Me.gcOwn_value.Controls.Add(Me.lblOV_tone_direction)
        Me.gcOwn_value.Controls.Add(Me.cbeOV_tone_direction)
        Me.gcOwn_value.Controls.Add(Me.ceOV_tone_dark)
        Me.gcOwn_value.Controls.Add(Me.lblOV_tone_dark)
        Me.gcOwn_value.Controls.Add(Me.ceOV_Tone_light)
        Me.gcOwn_value.Controls.Add(Me.lblOV_tone_light)
        Me.gcOwn_value.Controls.Add(Me.ceOV_tone)
        Me.gcOwn_value.Controls.Add(Me.lblOV_tone)
        Me.gcOwn_value.Controls.Add(Me.ceHide_text)
        Me.gcOwn_value.Controls.Add(Me.lblHide_text)
        Me.gcOwn_value.Controls.Add(Me.ceBottom_right)
        Me.gcOwn_value.Controls.Add(Me.ceMid_right)
        Me.gcOwn_value.Controls.Add(Me.ceTop_right)
        Me.gcOwn_value.Controls.Add(Me.ceBottom_mid)
        Me.gcOwn_value.Controls.Add(Me.ceMid_mid)
        Me.gcOwn_value.Controls.Add(Me.ceTop_mid)
        Me.gcOwn_value.Controls.Add(Me.ceBottom_left)
        Me.gcOwn_value.Controls.Add(Me.ceMid_left)
        Me.gcOwn_value.Controls.Add(Me.ceTop_left)
        Me.gcOwn_value.Controls.Add(Me.lblText_alignment)
        Me.gcOwn_value.Controls.Add(Me.seOwn_value_number_of_decimals)
        Me.gcOwn_value.Controls.Add(Me.lblOwn_value_number_of_decimals)
        Me.gcOwn_value.Controls.Add(Me.ceShow_border)
        Me.gcOwn_value.Controls.Add(Me.lblShow_border)
        Me.gcOwn_value.Location = New System.Drawing.Point(3, 3)
        Me.gcOwn_value.Name = "gcOwn_value"
        Me.gcOwn_value.Size = New System.Drawing.Size(556, 161)
        Me.gcOwn_value.TabIndex = 0
        Me.gcOwn_value.Text = "Own value"
        Me.gcOwn_value.Visible = False
        '
        'lblOV_tone_direction
        '
        Me.lblOV_tone_direction.Location = New System.Drawing.Point(299, 90)
        Me.lblOV_tone_direction.Name = "lblOV_tone_direction"
        Me.lblOV_tone_direction.Size = New System.Drawing.Size(85, 13)
        Me.lblOV_tone_direction.TabIndex = 291
        Me.lblOV_tone_direction.Text = "Gradient direction"
        '
        'cbeOV_tone_direction
        '
        Me.cbeOV_tone_direction.Location = New System.Drawing.Point(411, 87)
        Me.cbeOV_tone_direction.Name = "cbeOV_tone_direction"
        Me.cbeOV_tone_direction.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeOV_tone_direction.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeOV_tone_direction.Size = New System.Drawing.Size(136, 20)
        Me.cbeOV_tone_direction.TabIndex = 290
        '
        'ceOV_tone_dark
        '
        Me.ceOV_tone_dark.Location = New System.Drawing.Point(411, 65)
        Me.ceOV_tone_dark.Name = "ceOV_tone_dark"
        Me.ceOV_tone_dark.Properties.Caption = ""
        Me.ceOV_tone_dark.Size = New System.Drawing.Size(75, 20)
        Me.ceOV_tone_dark.TabIndex = 289
        '
        'lblOV_tone_dark
        '
        Me.lblOV_tone_dark.Location = New System.Drawing.Point(299, 68)
        Me.lblOV_tone_dark.Name = "lblOV_tone_dark"
        Me.lblOV_tone_dark.Size = New System.Drawing.Size(61, 13)
        Me.lblOV_tone_dark.TabIndex = 288
        Me.lblOV_tone_dark.Text = "Tone to dark"
        '
        'ceOV_Tone_light
        '
        Me.ceOV_Tone_light.Location = New System.Drawing.Point(411, 42)
        Me.ceOV_Tone_light.Name = "ceOV_Tone_light"
        Me.ceOV_Tone_light.Properties.Caption = ""
        Me.ceOV_Tone_light.Size = New System.Drawing.Size(75, 20)
        Me.ceOV_Tone_light.TabIndex = 287
        '
        'lblOV_tone_light
        '
        Me.lblOV_tone_light.Location = New System.Drawing.Point(299, 45)
        Me.lblOV_tone_light.Name = "lblOV_tone_light"
        Me.lblOV_tone_light.Size = New System.Drawing.Size(53, 13)
        Me.lblOV_tone_light.TabIndex = 286
        Me.lblOV_tone_light.Text = "Tone Ligjht"
        '
        'ceOV_tone
        '
        Me.ceOV_tone.Location = New System.Drawing.Point(411, 20)
        Me.ceOV_tone.Name = "ceOV_tone"
        Me.ceOV_tone.Properties.Caption = ""
        Me.ceOV_tone.Size = New System.Drawing.Size(75, 20)
        Me.ceOV_tone.TabIndex = 285
        '
        'lblOV_tone
        '
        Me.lblOV_tone.Location = New System.Drawing.Point(299, 23)
        Me.lblOV_tone.Name = "lblOV_tone"
        Me.lblOV_tone.Size = New System.Drawing.Size(24, 13)
        Me.lblOV_tone.TabIndex = 284
        Me.lblOV_tone.Text = "Tone"
        '
        'ceHide_text
        '
        Me.ceHide_text.Location = New System.Drawing.Point(179, 74)
        Me.ceHide_text.Name = "ceHide_text"
        Me.ceHide_text.Properties.Caption = ""
        Me.ceHide_text.Size = New System.Drawing.Size(75, 20)
        Me.ceHide_text.TabIndex = 283
        '
        'lblHide_text
        '
        Me.lblHide_text.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHide_text.Location = New System.Drawing.Point(8, 74)
        Me.lblHide_text.Name = "lblHide_text"
        Me.lblHide_text.Size = New System.Drawing.Size(110, 13)
        Me.lblHide_text.TabIndex = 282
        Me.lblHide_text.Text = "hide text"
        '
        'ceBottom_right
        '
        Me.ceBottom_right.EditValue = True
        Me.ceBottom_right.Location = New System.Drawing.Point(227, 137)
        Me.ceBottom_right.Name = "ceBottom_right"
        Me.ceBottom_right.Properties.Caption = ""
        Me.ceBottom_right.Size = New System.Drawing.Size(22, 20)
        Me.ceBottom_right.TabIndex = 281
        '
        'ceMid_right
        '
        Me.ceMid_right.Location = New System.Drawing.Point(227, 118)
        Me.ceMid_right.Name = "ceMid_right"
        Me.ceMid_right.Properties.Caption = ""
        Me.ceMid_right.Size = New System.Drawing.Size(18, 20)
        Me.ceMid_right.TabIndex = 280
        '
        'ceTop_right
        '
        Me.ceTop_right.Location = New System.Drawing.Point(227, 99)
        Me.ceTop_right.Name = "ceTop_right"
        Me.ceTop_right.Properties.Caption = ""
        Me.ceTop_right.Size = New System.Drawing.Size(18, 20)
        Me.ceTop_right.TabIndex = 279
        '
        'ceBottom_mid
        '
        Me.ceBottom_mid.Location = New System.Drawing.Point(203, 137)
        Me.ceBottom_mid.Name = "ceBottom_mid"
        Me.ceBottom_mid.Properties.Caption = ""
        Me.ceBottom_mid.Size = New System.Drawing.Size(22, 20)
        Me.ceBottom_mid.TabIndex = 278
        '
        'ceMid_mid
        '
        Me.ceMid_mid.Location = New System.Drawing.Point(203, 118)
        Me.ceMid_mid.Name = "ceMid_mid"
        Me.ceMid_mid.Properties.Caption = ""
        Me.ceMid_mid.Size = New System.Drawing.Size(18, 20)
        Me.ceMid_mid.TabIndex = 277
        '
        'ceTop_mid
        '
        Me.ceTop_mid.Location = New System.Drawing.Point(203, 99)
        Me.ceTop_mid.Name = "ceTop_mid"
        Me.ceTop_mid.Properties.Caption = ""
        Me.ceTop_mid.Size = New System.Drawing.Size(18, 20)
        Me.ceTop_mid.TabIndex = 276
        '
        'ceBottom_left
        '
        Me.ceBottom_left.Location = New System.Drawing.Point(179, 137)
        Me.ceBottom_left.Name = "ceBottom_left"
        Me.ceBottom_left.Properties.Caption = ""
        Me.ceBottom_left.Size = New System.Drawing.Size(22, 20)
        Me.ceBottom_left.TabIndex = 275
        '
        'ceMid_left
        '
        Me.ceMid_left.Location = New System.Drawing.Point(179, 118)
        Me.ceMid_left.Name = "ceMid_left"
        Me.ceMid_left.Properties.Caption = ""
        Me.ceMid_left.Size = New System.Drawing.Size(18, 20)
        Me.ceMid_left.TabIndex = 274
        '
        'ceTop_left
        '
        Me.ceTop_left.Location = New System.Drawing.Point(179, 99)
        Me.ceTop_left.Name = "ceTop_left"
        Me.ceTop_left.Properties.Caption = ""
        Me.ceTop_left.Size = New System.Drawing.Size(18, 20)
        Me.ceTop_left.TabIndex = 273
        '
        'lblText_alignment
        '
        Me.lblText_alignment.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblText_alignment.Location = New System.Drawing.Point(8, 121)
        Me.lblText_alignment.Name = "lblText_alignment"
        Me.lblText_alignment.Size = New System.Drawing.Size(110, 13)
        Me.lblText_alignment.TabIndex = 272
        Me.lblText_alignment.Text = "¨text alignment"
        '
        'seOwn_value_number_of_decimals
        '
        Me.seOwn_value_number_of_decimals.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seOwn_value_number_of_decimals.Location = New System.Drawing.Point(179, 48)
        Me.seOwn_value_number_of_decimals.Name = "seOwn_value_number_of_decimals"
        Me.seOwn_value_number_of_decimals.Properties.Appearance.Options.UseTextOptions = True
        Me.seOwn_value_number_of_decimals.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seOwn_value_number_of_decimals.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seOwn_value_number_of_decimals.Properties.IsFloatValue = False
        Me.seOwn_value_number_of_decimals.Properties.Mask.EditMask = "N00"
        Me.seOwn_value_number_of_decimals.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.seOwn_value_number_of_decimals.Size = New System.Drawing.Size(90, 20)
        Me.seOwn_value_number_of_decimals.TabIndex = 271
        '
        'lblOwn_value_number_of_decimals
        '
        Me.lblOwn_value_number_of_decimals.Location = New System.Drawing.Point(5, 51)
        Me.lblOwn_value_number_of_decimals.Name = "lblOwn_value_number_of_decimals"
        Me.lblOwn_value_number_of_decimals.Size = New System.Drawing.Size(148, 20)
        Me.lblOwn_value_number_of_decimals.TabIndex = 270
        Me.lblOwn_value_number_of_decimals.Text = "Number of decimals shown"
        '
        'ceShow_border
        '
        Me.ceShow_border.Location = New System.Drawing.Point(179, 23)
        Me.ceShow_border.Name = "ceShow_border"
        Me.ceShow_border.Properties.Caption = ""
        Me.ceShow_border.Size = New System.Drawing.Size(75, 20)
        Me.ceShow_border.TabIndex = 1
        '
        'lblShow_border
        '
        Me.lblShow_border.Location = New System.Drawing.Point(8, 26)
        Me.lblShow_border.Name = "lblShow_border"
        Me.lblShow_border.Size = New System.Drawing.Size(61, 13)
        Me.lblShow_border.TabIndex = 0
        Me.lblShow_border.Text = "Show border"
        '
        'tabpSpltText
        '
        Me.tabpSpltText.Controls.Add(Me.gcSplit_text)
        Me.tabpSpltText.Name = "tabpSpltText"
        Me.tabpSpltText.Size = New System.Drawing.Size(565, 273)
        Me.tabpSpltText.Text = "Split text"
        '
        'gcSplit_text
        '
        Me.gcSplit_text.Controls.Add(Me.LabelControl2)
        Me.gcSplit_text.Controls.Add(Me.ceMachinePriorityRightBox)
        Me.gcSplit_text.Controls.Add(Me.ceMachinePriorityLeftBox)
        Me.gcSplit_text.Controls.Add(Me.lblMachinePriorityLeftRight)
        Me.gcSplit_text.Controls.Add(Me.lblMachinePriorityHeight)
        Me.gcSplit_text.Controls.Add(Me.seShowMachinePriorityHeight)
        Me.gcSplit_text.Controls.Add(Me.lblMachinePriorityWidth)
        Me.gcSplit_text.Controls.Add(Me.seShowMachinePriorityWidth)
        Me.gcSplit_text.Controls.Add(Me.lblShowMachinePriorityLocation)
        Me.gcSplit_text.Controls.Add(Me.cmbShowMachinePriorityLocation)
        Me.gcSplit_text.Controls.Add(Me.ceShowMachinePriority)
        Me.gcSplit_text.Controls.Add(Me.lblShowMachinePriority)
        Me.gcSplit_text.Controls.Add(Me.lblWarnAfterXSeconds)
        Me.gcSplit_text.Controls.Add(Me.seWarnIfNoStopReason)
        Me.gcSplit_text.Controls.Add(Me.ceWarnIfNoStopReason)
        Me.gcSplit_text.Controls.Add(Me.lblWarnIfNoStopReason)
        Me.gcSplit_text.Controls.Add(Me.cmbWarnIfNoStopReason)
        Me.gcSplit_text.Controls.Add(Me.lblWarningColor)
        Me.gcSplit_text.Controls.Add(Me.lblST_orientation)
        Me.gcSplit_text.Controls.Add(Me.cmbST_orientation)
        Me.gcSplit_text.Controls.Add(Me.ceStop_group)
        Me.gcSplit_text.Controls.Add(Me.lblStop_group)
        Me.gcSplit_text.Controls.Add(Me.ceMachine_description)
        Me.gcSplit_text.Controls.Add(Me.lblMachine_description)
        Me.gcSplit_text.Controls.Add(Me.ceMachine_and_stop_color)
        Me.gcSplit_text.Controls.Add(Me.lblMachine_and_stop_color)
        Me.gcSplit_text.Controls.Add(Me.lblGradient_direction)
        Me.gcSplit_text.Controls.Add(Me.cmbGradient_direction)
        Me.gcSplit_text.Controls.Add(Me.ceGradient_to_dark)
        Me.gcSplit_text.Controls.Add(Me.lblGradient_to_dark)
        Me.gcSplit_text.Controls.Add(Me.ceGradient_to_light)
        Me.gcSplit_text.Controls.Add(Me.lblGradient_to_light)
        Me.gcSplit_text.Controls.Add(Me.ceGradient)
        Me.gcSplit_text.Controls.Add(Me.lblGradient)
        Me.gcSplit_text.Location = New System.Drawing.Point(3, 3)
        Me.gcSplit_text.Name = "gcSplit_text"
        Me.gcSplit_text.Size = New System.Drawing.Size(551, 254)
        Me.gcSplit_text.TabIndex = 8
        Me.gcSplit_text.Text = "Split_text"
        Me.gcSplit_text.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(423, 142)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl2.TabIndex = 340
        Me.LabelControl2.Text = "|"
        '
        'ceMachinePriorityRightBox
        '
        Me.ceMachinePriorityRightBox.Location = New System.Drawing.Point(433, 139)
        Me.ceMachinePriorityRightBox.Name = "ceMachinePriorityRightBox"
        Me.ceMachinePriorityRightBox.Properties.Caption = ""
        Me.ceMachinePriorityRightBox.Size = New System.Drawing.Size(22, 20)
        Me.ceMachinePriorityRightBox.TabIndex = 339
        '
        'ceMachinePriorityLeftBox
        '
        Me.ceMachinePriorityLeftBox.EditValue = True
        Me.ceMachinePriorityLeftBox.Location = New System.Drawing.Point(403, 139)
        Me.ceMachinePriorityLeftBox.Name = "ceMachinePriorityLeftBox"
        Me.ceMachinePriorityLeftBox.Properties.Caption = ""
        Me.ceMachinePriorityLeftBox.Size = New System.Drawing.Size(18, 20)
        Me.ceMachinePriorityLeftBox.TabIndex = 338
        '
        'lblMachinePriorityLeftRight
        '
        Me.lblMachinePriorityLeftRight.Location = New System.Drawing.Point(286, 142)
        Me.lblMachinePriorityLeftRight.Name = "lblMachinePriorityLeftRight"
        Me.lblMachinePriorityLeftRight.Size = New System.Drawing.Size(121, 13)
        Me.lblMachinePriorityLeftRight.TabIndex = 337
        Me.lblMachinePriorityLeftRight.Text = "machine priority left/right"
        '
        'lblMachinePriorityHeight
        '
        Me.lblMachinePriorityHeight.Location = New System.Drawing.Point(287, 220)
        Me.lblMachinePriorityHeight.Name = "lblMachinePriorityHeight"
        Me.lblMachinePriorityHeight.Size = New System.Drawing.Size(109, 13)
        Me.lblMachinePriorityHeight.TabIndex = 336
        Me.lblMachinePriorityHeight.Text = "Machine priority height"
        '
        'seShowMachinePriorityHeight
        '
        Me.seShowMachinePriorityHeight.EditValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.seShowMachinePriorityHeight.Location = New System.Drawing.Point(403, 217)
        Me.seShowMachinePriorityHeight.Name = "seShowMachinePriorityHeight"
        Me.seShowMachinePriorityHeight.Properties.Appearance.Options.UseTextOptions = True
        Me.seShowMachinePriorityHeight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seShowMachinePriorityHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seShowMachinePriorityHeight.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.seShowMachinePriorityHeight.Size = New System.Drawing.Size(136, 20)
        Me.seShowMachinePriorityHeight.TabIndex = 335
        '
        'lblMachinePriorityWidth
        '
        Me.lblMachinePriorityWidth.Location = New System.Drawing.Point(287, 194)
        Me.lblMachinePriorityWidth.Name = "lblMachinePriorityWidth"
        Me.lblMachinePriorityWidth.Size = New System.Drawing.Size(105, 13)
        Me.lblMachinePriorityWidth.TabIndex = 334
        Me.lblMachinePriorityWidth.Text = "Machine Priority width"
        '
        'seShowMachinePriorityWidth
        '
        Me.seShowMachinePriorityWidth.EditValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.seShowMachinePriorityWidth.Location = New System.Drawing.Point(403, 191)
        Me.seShowMachinePriorityWidth.Name = "seShowMachinePriorityWidth"
        Me.seShowMachinePriorityWidth.Properties.Appearance.Options.UseTextOptions = True
        Me.seShowMachinePriorityWidth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seShowMachinePriorityWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seShowMachinePriorityWidth.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.seShowMachinePriorityWidth.Size = New System.Drawing.Size(136, 20)
        Me.seShowMachinePriorityWidth.TabIndex = 333
        '
        'lblShowMachinePriorityLocation
        '
        Me.lblShowMachinePriorityLocation.Location = New System.Drawing.Point(286, 168)
        Me.lblShowMachinePriorityLocation.Name = "lblShowMachinePriorityLocation"
        Me.lblShowMachinePriorityLocation.Size = New System.Drawing.Size(116, 13)
        Me.lblShowMachinePriorityLocation.TabIndex = 332
        Me.lblShowMachinePriorityLocation.Text = "machine priority location"
        '
        'cmbShowMachinePriorityLocation
        '
        Me.cmbShowMachinePriorityLocation.Location = New System.Drawing.Point(403, 165)
        Me.cmbShowMachinePriorityLocation.Name = "cmbShowMachinePriorityLocation"
        Me.cmbShowMachinePriorityLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbShowMachinePriorityLocation.Size = New System.Drawing.Size(136, 20)
        Me.cmbShowMachinePriorityLocation.TabIndex = 331
        '
        'ceShowMachinePriority
        '
        Me.ceShowMachinePriority.Location = New System.Drawing.Point(403, 116)
        Me.ceShowMachinePriority.Name = "ceShowMachinePriority"
        Me.ceShowMachinePriority.Properties.Caption = ""
        Me.ceShowMachinePriority.Size = New System.Drawing.Size(75, 20)
        Me.ceShowMachinePriority.TabIndex = 330
        '
        'lblShowMachinePriority
        '
        Me.lblShowMachinePriority.Location = New System.Drawing.Point(286, 119)
        Me.lblShowMachinePriority.Name = "lblShowMachinePriority"
        Me.lblShowMachinePriority.Size = New System.Drawing.Size(104, 13)
        Me.lblShowMachinePriority.TabIndex = 329
        Me.lblShowMachinePriority.Text = "show machine priority"
        '
        'lblWarnAfterXSeconds
        '
        Me.lblWarnAfterXSeconds.Location = New System.Drawing.Point(9, 145)
        Me.lblWarnAfterXSeconds.Name = "lblWarnAfterXSeconds"
        Me.lblWarnAfterXSeconds.Size = New System.Drawing.Size(104, 13)
        Me.lblWarnAfterXSeconds.TabIndex = 328
        Me.lblWarnAfterXSeconds.Text = "Warn after x seconds"
        '
        'seWarnIfNoStopReason
        '
        Me.seWarnIfNoStopReason.EditValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.seWarnIfNoStopReason.Location = New System.Drawing.Point(120, 142)
        Me.seWarnIfNoStopReason.Name = "seWarnIfNoStopReason"
        Me.seWarnIfNoStopReason.Properties.Appearance.Options.UseTextOptions = True
        Me.seWarnIfNoStopReason.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seWarnIfNoStopReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seWarnIfNoStopReason.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.seWarnIfNoStopReason.Size = New System.Drawing.Size(136, 20)
        Me.seWarnIfNoStopReason.TabIndex = 327
        '
        'ceWarnIfNoStopReason
        '
        Me.ceWarnIfNoStopReason.Location = New System.Drawing.Point(123, 116)
        Me.ceWarnIfNoStopReason.Name = "ceWarnIfNoStopReason"
        Me.ceWarnIfNoStopReason.Properties.Caption = ""
        Me.ceWarnIfNoStopReason.Size = New System.Drawing.Size(75, 20)
        Me.ceWarnIfNoStopReason.TabIndex = 19
        '
        'lblWarnIfNoStopReason
        '
        Me.lblWarnIfNoStopReason.Location = New System.Drawing.Point(10, 119)
        Me.lblWarnIfNoStopReason.Name = "lblWarnIfNoStopReason"
        Me.lblWarnIfNoStopReason.Size = New System.Drawing.Size(110, 13)
        Me.lblWarnIfNoStopReason.TabIndex = 18
        Me.lblWarnIfNoStopReason.Text = "Warn if no stop reason"
        '
        'cmbWarnIfNoStopReason
        '
        Me.cmbWarnIfNoStopReason.Location = New System.Drawing.Point(120, 169)
        Me.cmbWarnIfNoStopReason.Name = "cmbWarnIfNoStopReason"
        Me.cmbWarnIfNoStopReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbWarnIfNoStopReason.Size = New System.Drawing.Size(136, 20)
        Me.cmbWarnIfNoStopReason.TabIndex = 17
        '
        'lblWarningColor
        '
        Me.lblWarningColor.AutoSize = True
        Me.lblWarningColor.Location = New System.Drawing.Point(8, 172)
        Me.lblWarningColor.Name = "lblWarningColor"
        Me.lblWarningColor.Size = New System.Drawing.Size(75, 13)
        Me.lblWarningColor.TabIndex = 16
        Me.lblWarningColor.Text = "Warning Color"
        '
        'lblST_orientation
        '
        Me.lblST_orientation.Location = New System.Drawing.Point(286, 93)
        Me.lblST_orientation.Name = "lblST_orientation"
        Me.lblST_orientation.Size = New System.Drawing.Size(54, 13)
        Me.lblST_orientation.TabIndex = 15
        Me.lblST_orientation.Text = "Orientering"
        '
        'cmbST_orientation
        '
        Me.cmbST_orientation.Location = New System.Drawing.Point(403, 90)
        Me.cmbST_orientation.Name = "cmbST_orientation"
        Me.cmbST_orientation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbST_orientation.Size = New System.Drawing.Size(136, 20)
        Me.cmbST_orientation.TabIndex = 14
        '
        'ceStop_group
        '
        Me.ceStop_group.Location = New System.Drawing.Point(403, 68)
        Me.ceStop_group.Name = "ceStop_group"
        Me.ceStop_group.Properties.Caption = ""
        Me.ceStop_group.Size = New System.Drawing.Size(75, 20)
        Me.ceStop_group.TabIndex = 13
        '
        'lblStop_group
        '
        Me.lblStop_group.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblStop_group.Location = New System.Drawing.Point(286, 71)
        Me.lblStop_group.Name = "lblStop_group"
        Me.lblStop_group.Size = New System.Drawing.Size(110, 13)
        Me.lblStop_group.TabIndex = 12
        Me.lblStop_group.Text = "Stop group"
        '
        'ceMachine_description
        '
        Me.ceMachine_description.Location = New System.Drawing.Point(403, 45)
        Me.ceMachine_description.Name = "ceMachine_description"
        Me.ceMachine_description.Properties.Caption = ""
        Me.ceMachine_description.Size = New System.Drawing.Size(75, 20)
        Me.ceMachine_description.TabIndex = 11
        '
        'lblMachine_description
        '
        Me.lblMachine_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_description.Location = New System.Drawing.Point(286, 48)
        Me.lblMachine_description.Name = "lblMachine_description"
        Me.lblMachine_description.Size = New System.Drawing.Size(110, 13)
        Me.lblMachine_description.TabIndex = 10
        Me.lblMachine_description.Text = "Machine description"
        '
        'ceMachine_and_stop_color
        '
        Me.ceMachine_and_stop_color.Location = New System.Drawing.Point(403, 23)
        Me.ceMachine_and_stop_color.Name = "ceMachine_and_stop_color"
        Me.ceMachine_and_stop_color.Properties.Caption = ""
        Me.ceMachine_and_stop_color.Size = New System.Drawing.Size(75, 20)
        Me.ceMachine_and_stop_color.TabIndex = 9
        '
        'lblMachine_and_stop_color
        '
        Me.lblMachine_and_stop_color.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_and_stop_color.Location = New System.Drawing.Point(286, 26)
        Me.lblMachine_and_stop_color.Name = "lblMachine_and_stop_color"
        Me.lblMachine_and_stop_color.Size = New System.Drawing.Size(110, 13)
        Me.lblMachine_and_stop_color.TabIndex = 8
        Me.lblMachine_and_stop_color.Text = "Machine and stop color"
        '
        'lblGradient_direction
        '
        Me.lblGradient_direction.Location = New System.Drawing.Point(8, 93)
        Me.lblGradient_direction.Name = "lblGradient_direction"
        Me.lblGradient_direction.Size = New System.Drawing.Size(85, 13)
        Me.lblGradient_direction.TabIndex = 7
        Me.lblGradient_direction.Text = "Gradient direction"
        '
        'cmbGradient_direction
        '
        Me.cmbGradient_direction.Location = New System.Drawing.Point(120, 90)
        Me.cmbGradient_direction.Name = "cmbGradient_direction"
        Me.cmbGradient_direction.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGradient_direction.Size = New System.Drawing.Size(136, 20)
        Me.cmbGradient_direction.TabIndex = 6
        '
        'ceGradient_to_dark
        '
        Me.ceGradient_to_dark.Location = New System.Drawing.Point(120, 68)
        Me.ceGradient_to_dark.Name = "ceGradient_to_dark"
        Me.ceGradient_to_dark.Properties.Caption = ""
        Me.ceGradient_to_dark.Size = New System.Drawing.Size(75, 20)
        Me.ceGradient_to_dark.TabIndex = 5
        '
        'lblGradient_to_dark
        '
        Me.lblGradient_to_dark.Location = New System.Drawing.Point(8, 71)
        Me.lblGradient_to_dark.Name = "lblGradient_to_dark"
        Me.lblGradient_to_dark.Size = New System.Drawing.Size(61, 13)
        Me.lblGradient_to_dark.TabIndex = 4
        Me.lblGradient_to_dark.Text = "Tone to dark"
        '
        'ceGradient_to_light
        '
        Me.ceGradient_to_light.Location = New System.Drawing.Point(120, 45)
        Me.ceGradient_to_light.Name = "ceGradient_to_light"
        Me.ceGradient_to_light.Properties.Caption = ""
        Me.ceGradient_to_light.Size = New System.Drawing.Size(75, 20)
        Me.ceGradient_to_light.TabIndex = 3
        '
        'lblGradient_to_light
        '
        Me.lblGradient_to_light.Location = New System.Drawing.Point(8, 48)
        Me.lblGradient_to_light.Name = "lblGradient_to_light"
        Me.lblGradient_to_light.Size = New System.Drawing.Size(53, 13)
        Me.lblGradient_to_light.TabIndex = 2
        Me.lblGradient_to_light.Text = "Tone Ligjht"
        '
        'ceGradient
        '
        Me.ceGradient.Location = New System.Drawing.Point(120, 23)
        Me.ceGradient.Name = "ceGradient"
        Me.ceGradient.Properties.Caption = ""
        Me.ceGradient.Size = New System.Drawing.Size(75, 20)
        Me.ceGradient.TabIndex = 1
        '
        'lblGradient
        '
        Me.lblGradient.Location = New System.Drawing.Point(8, 26)
        Me.lblGradient.Name = "lblGradient"
        Me.lblGradient.Size = New System.Drawing.Size(24, 13)
        Me.lblGradient.TabIndex = 0
        Me.lblGradient.Text = "Tone"
        '
        'tabpImage_from_sql
        '
        Me.tabpImage_from_sql.Controls.Add(Me.gcImage_from_sql)
        Me.tabpImage_from_sql.Name = "tabpImage_from_sql"
        Me.tabpImage_from_sql.Size = New System.Drawing.Size(565, 273)
        Me.tabpImage_from_sql.Text = "sql_image"
        '
        'gcImage_from_sql
        '
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql5)
        Me.gcImage_from_sql.Controls.Add(Me.txtImage_from_sql5)
        Me.gcImage_from_sql.Controls.Add(Me.cmbImage_from_sql5)
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql4)
        Me.gcImage_from_sql.Controls.Add(Me.txtImage_from_sql4)
        Me.gcImage_from_sql.Controls.Add(Me.cmbImage_from_sql4)
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql3)
        Me.gcImage_from_sql.Controls.Add(Me.txtImage_from_sql3)
        Me.gcImage_from_sql.Controls.Add(Me.cmbImage_from_sql3)
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql2)
        Me.gcImage_from_sql.Controls.Add(Me.txtImage_from_sql2)
        Me.gcImage_from_sql.Controls.Add(Me.cmbImage_from_sql2)
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql_image)
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql_value)
        Me.gcImage_from_sql.Controls.Add(Me.lblImage_from_sql1)
        Me.gcImage_from_sql.Controls.Add(Me.txtImage_from_sql1)
        Me.gcImage_from_sql.Controls.Add(Me.cmbImage_from_sql1)
        Me.gcImage_from_sql.Location = New System.Drawing.Point(3, 3)
        Me.gcImage_from_sql.Name = "gcImage_from_sql"
        Me.gcImage_from_sql.Size = New System.Drawing.Size(555, 184)
        Me.gcImage_from_sql.TabIndex = 10
        Me.gcImage_from_sql.Text = "bild från sql"
        Me.gcImage_from_sql.Visible = False
        '
        'lblImage_from_sql5
        '
        Me.lblImage_from_sql5.Location = New System.Drawing.Point(8, 157)
        Me.lblImage_from_sql5.Name = "lblImage_from_sql5"
        Me.lblImage_from_sql5.Size = New System.Drawing.Size(25, 13)
        Me.lblImage_from_sql5.TabIndex = 16
        Me.lblImage_from_sql5.Text = "Bild 5"
        '
        'txtImage_from_sql5
        '
        Me.txtImage_from_sql5.Location = New System.Drawing.Point(48, 154)
        Me.txtImage_from_sql5.Name = "txtImage_from_sql5"
        Me.txtImage_from_sql5.Size = New System.Drawing.Size(260, 20)
        Me.txtImage_from_sql5.TabIndex = 9
        '
        'cmbImage_from_sql5
        '
        Me.cmbImage_from_sql5.Location = New System.Drawing.Point(314, 154)
        Me.cmbImage_from_sql5.Name = "cmbImage_from_sql5"
        Me.cmbImage_from_sql5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbImage_from_sql5.Size = New System.Drawing.Size(236, 20)
        Me.cmbImage_from_sql5.TabIndex = 10
        '
        'lblImage_from_sql4
        '
        Me.lblImage_from_sql4.Location = New System.Drawing.Point(8, 131)
        Me.lblImage_from_sql4.Name = "lblImage_from_sql4"
        Me.lblImage_from_sql4.Size = New System.Drawing.Size(25, 13)
        Me.lblImage_from_sql4.TabIndex = 13
        Me.lblImage_from_sql4.Text = "Bild 4"
        '
        'txtImage_from_sql4
        '
        Me.txtImage_from_sql4.Location = New System.Drawing.Point(48, 128)
        Me.txtImage_from_sql4.Name = "txtImage_from_sql4"
        Me.txtImage_from_sql4.Size = New System.Drawing.Size(260, 20)
        Me.txtImage_from_sql4.TabIndex = 7
        '
        'cmbImage_from_sql4
        '
        Me.cmbImage_from_sql4.Location = New System.Drawing.Point(314, 128)
        Me.cmbImage_from_sql4.Name = "cmbImage_from_sql4"
        Me.cmbImage_from_sql4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbImage_from_sql4.Size = New System.Drawing.Size(236, 20)
        Me.cmbImage_from_sql4.TabIndex = 8
        '
        'lblImage_from_sql3
        '
        Me.lblImage_from_sql3.Location = New System.Drawing.Point(8, 105)
        Me.lblImage_from_sql3.Name = "lblImage_from_sql3"
        Me.lblImage_from_sql3.Size = New System.Drawing.Size(25, 13)
        Me.lblImage_from_sql3.TabIndex = 10
        Me.lblImage_from_sql3.Text = "Bild 3"
        '
        'txtImage_from_sql3
        '
        Me.txtImage_from_sql3.Location = New System.Drawing.Point(48, 102)
        Me.txtImage_from_sql3.Name = "txtImage_from_sql3"
        Me.txtImage_from_sql3.Size = New System.Drawing.Size(260, 20)
        Me.txtImage_from_sql3.TabIndex = 5
        '
        'cmbImage_from_sql3
        '
        Me.cmbImage_from_sql3.Location = New System.Drawing.Point(314, 102)
        Me.cmbImage_from_sql3.Name = "cmbImage_from_sql3"
        Me.cmbImage_from_sql3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbImage_from_sql3.Size = New System.Drawing.Size(236, 20)
        Me.cmbImage_from_sql3.TabIndex = 6
        '
        'lblImage_from_sql2
        '
        Me.lblImage_from_sql2.Location = New System.Drawing.Point(8, 79)
        Me.lblImage_from_sql2.Name = "lblImage_from_sql2"
        Me.lblImage_from_sql2.Size = New System.Drawing.Size(25, 13)
        Me.lblImage_from_sql2.TabIndex = 7
        Me.lblImage_from_sql2.Text = "Bild 2"
        '
        'txtImage_from_sql2
        '
        Me.txtImage_from_sql2.Location = New System.Drawing.Point(48, 76)
        Me.txtImage_from_sql2.Name = "txtImage_from_sql2"
        Me.txtImage_from_sql2.Size = New System.Drawing.Size(260, 20)
        Me.txtImage_from_sql2.TabIndex = 3
        '
        'cmbImage_from_sql2
        '
        Me.cmbImage_from_sql2.Location = New System.Drawing.Point(314, 76)
        Me.cmbImage_from_sql2.Name = "cmbImage_from_sql2"
        Me.cmbImage_from_sql2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbImage_from_sql2.Size = New System.Drawing.Size(236, 20)
        Me.cmbImage_from_sql2.TabIndex = 4
        '
        'lblImage_from_sql_image
        '
        Me.lblImage_from_sql_image.Location = New System.Drawing.Point(314, 31)
        Me.lblImage_from_sql_image.Name = "lblImage_from_sql_image"
        Me.lblImage_from_sql_image.Size = New System.Drawing.Size(28, 13)
        Me.lblImage_from_sql_image.TabIndex = 4
        Me.lblImage_from_sql_image.Text = "image"
        '
        'lblImage_from_sql_value
        '
        Me.lblImage_from_sql_value.Location = New System.Drawing.Point(48, 31)
        Me.lblImage_from_sql_value.Name = "lblImage_from_sql_value"
        Me.lblImage_from_sql_value.Size = New System.Drawing.Size(26, 13)
        Me.lblImage_from_sql_value.TabIndex = 3
        Me.lblImage_from_sql_value.Text = "value"
        '
        'lblImage_from_sql1
        '
        Me.lblImage_from_sql1.Location = New System.Drawing.Point(8, 53)
        Me.lblImage_from_sql1.Name = "lblImage_from_sql1"
        Me.lblImage_from_sql1.Size = New System.Drawing.Size(25, 13)
        Me.lblImage_from_sql1.TabIndex = 2
        Me.lblImage_from_sql1.Text = "Bild 1"
        '
        'txtImage_from_sql1
        '
        Me.txtImage_from_sql1.Location = New System.Drawing.Point(48, 50)
        Me.txtImage_from_sql1.Name = "txtImage_from_sql1"
        Me.txtImage_from_sql1.Size = New System.Drawing.Size(260, 20)
        Me.txtImage_from_sql1.TabIndex = 1
        '
        'cmbImage_from_sql1
        '
        Me.cmbImage_from_sql1.Location = New System.Drawing.Point(314, 50)
        Me.cmbImage_from_sql1.Name = "cmbImage_from_sql1"
        Me.cmbImage_from_sql1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbImage_from_sql1.Size = New System.Drawing.Size(236, 20)
        Me.cmbImage_from_sql1.TabIndex = 2
        '
        'tabpOther3
        '
        Me.tabpOther3.Controls.Add(Me.gcOther3_grid)
        Me.tabpOther3.Controls.Add(Me.gcMachine_status_image)
        Me.tabpOther3.Controls.Add(Me.gcMoving_text)
        Me.tabpOther3.Controls.Add(Me.gcGraph)
        Me.tabpOther3.Name = "tabpOther3"
        Me.tabpOther3.Size = New System.Drawing.Size(565, 273)
        Me.tabpOther3.Text = "other3"
        '
        'gcOther3_grid
        '
        Me.gcOther3_grid.Controls.Add(Me.ceGridShowColumnHeader)
        Me.gcOther3_grid.Controls.Add(Me.lblGridShowColumnHeaders)
        Me.gcOther3_grid.Location = New System.Drawing.Point(283, 84)
        Me.gcOther3_grid.Name = "gcOther3_grid"
        Me.gcOther3_grid.Size = New System.Drawing.Size(274, 54)
        Me.gcOther3_grid.TabIndex = 10
        Me.gcOther3_grid.Text = "Grid"
        Me.gcOther3_grid.Visible = False
        '
        'ceGridShowColumnHeader
        '
        Me.ceGridShowColumnHeader.Location = New System.Drawing.Point(120, 27)
        Me.ceGridShowColumnHeader.Name = "ceGridShowColumnHeader"
        Me.ceGridShowColumnHeader.Properties.Caption = ""
        Me.ceGridShowColumnHeader.Size = New System.Drawing.Size(75, 20)
        Me.ceGridShowColumnHeader.TabIndex = 13
        '
        'lblGridShowColumnHeaders
        '
        Me.lblGridShowColumnHeaders.Location = New System.Drawing.Point(8, 30)
        Me.lblGridShowColumnHeaders.Name = "lblGridShowColumnHeaders"
        Me.lblGridShowColumnHeaders.Size = New System.Drawing.Size(79, 13)
        Me.lblGridShowColumnHeaders.TabIndex = 12
        Me.lblGridShowColumnHeaders.Text = "Visa kolumnhuvd"
        '
        'gcMachine_status_image
        '
        Me.gcMachine_status_image.Controls.Add(Me.ceRun_image2)
        Me.gcMachine_status_image.Controls.Add(Me.ceRun_image1)
        Me.gcMachine_status_image.Controls.Add(Me.lblRun_image1)
        Me.gcMachine_status_image.Controls.Add(Me.lblRun_image2)
        Me.gcMachine_status_image.Controls.Add(Me.ceHide_if_no_image)
        Me.gcMachine_status_image.Controls.Add(Me.lblHide_if_no_image)
        Me.gcMachine_status_image.Controls.Add(Me.ceShow_run_image)
        Me.gcMachine_status_image.Controls.Add(Me.lblShow_run_image)
        Me.gcMachine_status_image.Controls.Add(Me.ceStop_image2)
        Me.gcMachine_status_image.Controls.Add(Me.lblStop_image2)
        Me.gcMachine_status_image.Controls.Add(Me.ceStop_image1)
        Me.gcMachine_status_image.Controls.Add(Me.lblStop_image1)
        Me.gcMachine_status_image.Location = New System.Drawing.Point(3, 144)
        Me.gcMachine_status_image.Name = "gcMachine_status_image"
        Me.gcMachine_status_image.Size = New System.Drawing.Size(554, 126)
        Me.gcMachine_status_image.TabIndex = 9
        Me.gcMachine_status_image.Text = "maskinstatus, bild"
        Me.gcMachine_status_image.Visible = False
        '
        'ceRun_image2
        '
        Me.ceRun_image2.Location = New System.Drawing.Point(120, 102)
        Me.ceRun_image2.Name = "ceRun_image2"
        Me.ceRun_image2.Properties.Caption = ""
        Me.ceRun_image2.Size = New System.Drawing.Size(75, 20)
        Me.ceRun_image2.TabIndex = 17
        '
        'ceRun_image1
        '
        Me.ceRun_image1.Location = New System.Drawing.Point(120, 75)
        Me.ceRun_image1.Name = "ceRun_image1"
        Me.ceRun_image1.Properties.Caption = ""
        Me.ceRun_image1.Size = New System.Drawing.Size(75, 20)
        Me.ceRun_image1.TabIndex = 16
        '
        'lblRun_image1
        '
        Me.lblRun_image1.Location = New System.Drawing.Point(8, 78)
        Me.lblRun_image1.Name = "lblRun_image1"
        Me.lblRun_image1.Size = New System.Drawing.Size(41, 13)
        Me.lblRun_image1.TabIndex = 15
        Me.lblRun_image1.Text = "Körbild 1"
        '
        'lblRun_image2
        '
        Me.lblRun_image2.Location = New System.Drawing.Point(8, 105)
        Me.lblRun_image2.Name = "lblRun_image2"
        Me.lblRun_image2.Size = New System.Drawing.Size(41, 13)
        Me.lblRun_image2.TabIndex = 14
        Me.lblRun_image2.Text = "Körbild 2"
        '
        'ceHide_if_no_image
        '
        Me.ceHide_if_no_image.Location = New System.Drawing.Point(398, 48)
        Me.ceHide_if_no_image.Name = "ceHide_if_no_image"
        Me.ceHide_if_no_image.Properties.Caption = ""
        Me.ceHide_if_no_image.Size = New System.Drawing.Size(75, 20)
        Me.ceHide_if_no_image.TabIndex = 13
        '
        'lblHide_if_no_image
        '
        Me.lblHide_if_no_image.Location = New System.Drawing.Point(286, 51)
        Me.lblHide_if_no_image.Name = "lblHide_if_no_image"
        Me.lblHide_if_no_image.Size = New System.Drawing.Size(89, 13)
        Me.lblHide_if_no_image.TabIndex = 12
        Me.lblHide_if_no_image.Text = "dölj om bild saknas"
        '
        'ceShow_run_image
        '
        Me.ceShow_run_image.Location = New System.Drawing.Point(398, 23)
        Me.ceShow_run_image.Name = "ceShow_run_image"
        Me.ceShow_run_image.Properties.Caption = ""
        Me.ceShow_run_image.Size = New System.Drawing.Size(75, 20)
        Me.ceShow_run_image.TabIndex = 11
        '
        'lblShow_run_image
        '
        Me.lblShow_run_image.Location = New System.Drawing.Point(286, 26)
        Me.lblShow_run_image.Name = "lblShow_run_image"
        Me.lblShow_run_image.Size = New System.Drawing.Size(53, 13)
        Me.lblShow_run_image.TabIndex = 10
        Me.lblShow_run_image.Text = "Visa körbild"
        '
        'ceStop_image2
        '
        Me.ceStop_image2.Location = New System.Drawing.Point(120, 48)
        Me.ceStop_image2.Name = "ceStop_image2"
        Me.ceStop_image2.Properties.Caption = ""
        Me.ceStop_image2.Size = New System.Drawing.Size(75, 20)
        Me.ceStop_image2.TabIndex = 9
        '
        'lblStop_image2
        '
        Me.lblStop_image2.Location = New System.Drawing.Point(8, 51)
        Me.lblStop_image2.Name = "lblStop_image2"
        Me.lblStop_image2.Size = New System.Drawing.Size(53, 13)
        Me.lblStop_image2.TabIndex = 8
        Me.lblStop_image2.Text = "Stoppbild 2"
        '
        'ceStop_image1
        '
        Me.ceStop_image1.EditValue = True
        Me.ceStop_image1.Location = New System.Drawing.Point(120, 23)
        Me.ceStop_image1.Name = "ceStop_image1"
        Me.ceStop_image1.Properties.Caption = ""
        Me.ceStop_image1.Size = New System.Drawing.Size(75, 20)
        Me.ceStop_image1.TabIndex = 7
        '
        'lblStop_image1
        '
        Me.lblStop_image1.Location = New System.Drawing.Point(8, 26)
        Me.lblStop_image1.Name = "lblStop_image1"
        Me.lblStop_image1.Size = New System.Drawing.Size(53, 13)
        Me.lblStop_image1.TabIndex = 6
        Me.lblStop_image1.Text = "Stoppbild 1"
        '
        'gcMoving_text
        '
        Me.gcMoving_text.Controls.Add(Me.cmbMoving_text_color)
        Me.gcMoving_text.Controls.Add(Me.lblText_color)
        Me.gcMoving_text.Controls.Add(Me.lblChars_to_show)
        Me.gcMoving_text.Controls.Add(Me.seChars_to_show)
        Me.gcMoving_text.Location = New System.Drawing.Point(283, 3)
        Me.gcMoving_text.Name = "gcMoving_text"
        Me.gcMoving_text.Size = New System.Drawing.Size(274, 75)
        Me.gcMoving_text.TabIndex = 8
        Me.gcMoving_text.Text = "Moving_text"
        Me.gcMoving_text.Visible = False
        '
        'cmbMoving_text_color
        '
        Me.cmbMoving_text_color.Location = New System.Drawing.Point(156, 51)
        Me.cmbMoving_text_color.Name = "cmbMoving_text_color"
        Me.cmbMoving_text_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMoving_text_color.Size = New System.Drawing.Size(100, 20)
        Me.cmbMoving_text_color.TabIndex = 11
        '
        'lblText_color
        '
        Me.lblText_color.AutoSize = True
        Me.lblText_color.Location = New System.Drawing.Point(5, 54)
        Me.lblText_color.Name = "lblText_color"
        Me.lblText_color.Size = New System.Drawing.Size(32, 13)
        Me.lblText_color.TabIndex = 10
        Me.lblText_color.Text = "Color"
        '
        'lblChars_to_show
        '
        Me.lblChars_to_show.Location = New System.Drawing.Point(7, 28)
        Me.lblChars_to_show.Name = "lblChars_to_show"
        Me.lblChars_to_show.Size = New System.Drawing.Size(69, 13)
        Me.lblChars_to_show.TabIndex = 9
        Me.lblChars_to_show.Text = "Chars to show"
        '
        'seChars_to_show
        '
        Me.seChars_to_show.EditValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.seChars_to_show.Location = New System.Drawing.Point(156, 25)
        Me.seChars_to_show.Name = "seChars_to_show"
        Me.seChars_to_show.Properties.Appearance.Options.UseTextOptions = True
        Me.seChars_to_show.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seChars_to_show.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seChars_to_show.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.seChars_to_show.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seChars_to_show.Size = New System.Drawing.Size(100, 20)
        Me.seChars_to_show.TabIndex = 8
        '
        'gcGraph
        '
        Me.gcGraph.Controls.Add(Me.btnDown)
        Me.gcGraph.Controls.Add(Me.btnUp)
        Me.gcGraph.Location = New System.Drawing.Point(3, 84)
        Me.gcGraph.Name = "gcGraph"
        Me.gcGraph.Size = New System.Drawing.Size(274, 54)
        Me.gcGraph.TabIndex = 7
        Me.gcGraph.Text = "Graph"
        Me.gcGraph.Visible = False
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(39, 25)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(24, 23)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "↓"
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(9, 25)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(24, 23)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "↑"
        '
        'tabpOther4
        '
        Me.tabpOther4.Controls.Add(Me.gcMultiple_objects)
        Me.tabpOther4.Name = "tabpOther4"
        Me.tabpOther4.Size = New System.Drawing.Size(565, 273)
        Me.tabpOther4.Text = "Other 4"
        '
        'gcMultiple_objects
        '
        Me.gcMultiple_objects.Controls.Add(Me.ceUse_circle_color)
        Me.gcMultiple_objects.Controls.Add(Me.lblUse_circle_color)
        Me.gcMultiple_objects.Controls.Add(Me.seNr_in_height)
        Me.gcMultiple_objects.Controls.Add(Me.seNr_in_width)
        Me.gcMultiple_objects.Controls.Add(Me.lblNr_in_height)
        Me.gcMultiple_objects.Controls.Add(Me.lblNr_in_width)
        Me.gcMultiple_objects.Location = New System.Drawing.Point(3, 3)
        Me.gcMultiple_objects.Name = "gcMultiple_objects"
        Me.gcMultiple_objects.Size = New System.Drawing.Size(274, 102)
        Me.gcMultiple_objects.TabIndex = 6
        Me.gcMultiple_objects.Text = "Multiple objects"
        Me.gcMultiple_objects.Visible = False
        '
        'ceUse_circle_color
        '
        Me.ceUse_circle_color.Location = New System.Drawing.Point(158, 78)
        Me.ceUse_circle_color.Name = "ceUse_circle_color"
        Me.ceUse_circle_color.Properties.Caption = ""
        Me.ceUse_circle_color.Size = New System.Drawing.Size(75, 20)
        Me.ceUse_circle_color.TabIndex = 14
        '
        'lblUse_circle_color
        '
        Me.lblUse_circle_color.Location = New System.Drawing.Point(9, 81)
        Me.lblUse_circle_color.Name = "lblUse_circle_color"
        Me.lblUse_circle_color.Size = New System.Drawing.Size(70, 13)
        Me.lblUse_circle_color.TabIndex = 7
        Me.lblUse_circle_color.Text = "use circle color"
        '
        'seNr_in_height
        '
        Me.seNr_in_height.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seNr_in_height.Location = New System.Drawing.Point(158, 52)
        Me.seNr_in_height.Name = "seNr_in_height"
        Me.seNr_in_height.Properties.Appearance.Options.UseTextOptions = True
        Me.seNr_in_height.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seNr_in_height.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seNr_in_height.Properties.IsFloatValue = False
        Me.seNr_in_height.Properties.Mask.EditMask = "N00"
        Me.seNr_in_height.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.seNr_in_height.Size = New System.Drawing.Size(100, 20)
        Me.seNr_in_height.TabIndex = 6
        '
        'seNr_in_width
        '
        Me.seNr_in_width.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seNr_in_width.Location = New System.Drawing.Point(158, 26)
        Me.seNr_in_width.Name = "seNr_in_width"
        Me.seNr_in_width.Properties.Appearance.Options.UseTextOptions = True
        Me.seNr_in_width.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seNr_in_width.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seNr_in_width.Properties.IsFloatValue = False
        Me.seNr_in_width.Properties.Mask.EditMask = "N00"
        Me.seNr_in_width.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.seNr_in_width.Size = New System.Drawing.Size(100, 20)
        Me.seNr_in_width.TabIndex = 5
        '
        'lblNr_in_height
        '
        Me.lblNr_in_height.Location = New System.Drawing.Point(9, 54)
        Me.lblNr_in_height.Name = "lblNr_in_height"
        Me.lblNr_in_height.Size = New System.Drawing.Size(86, 13)
        Me.lblNr_in_height.TabIndex = 2
        Me.lblNr_in_height.Text = "Numbers in height"
        '
        'lblNr_in_width
        '
        Me.lblNr_in_width.Location = New System.Drawing.Point(9, 29)
        Me.lblNr_in_width.Name = "lblNr_in_width"
        Me.lblNr_in_width.Size = New System.Drawing.Size(82, 13)
        Me.lblNr_in_width.TabIndex = 0
        Me.lblNr_in_width.Text = "Numbers in width"
        '
        'btnChart_wizard
        '
        Me.btnChart_wizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChart_wizard.Location = New System.Drawing.Point(303, 304)
        Me.btnChart_wizard.Name = "btnChart_wizard"
        Me.btnChart_wizard.Size = New System.Drawing.Size(75, 23)
        Me.btnChart_wizard.TabIndex = 7
        Me.btnChart_wizard.Text = "Chart wizard"
        '
        'btnSave_layout
        '
        Me.btnSave_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_layout.Location = New System.Drawing.Point(384, 304)
        Me.btnSave_layout.Name = "btnSave_layout"
        Me.btnSave_layout.Size = New System.Drawing.Size(102, 23)
        Me.btnSave_layout.TabIndex = 6
        Me.btnSave_layout.Text = "save layot"
        '
        'btnRemove_object
        '
        Me.btnRemove_object.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove_object.Location = New System.Drawing.Point(492, 304)
        Me.btnRemove_object.Name = "btnRemove_object"
        Me.btnRemove_object.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove_object.TabIndex = 294
        Me.btnRemove_object.Text = "Remove_object"
        '
        'lblDont_save
        '
        Me.lblDont_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDont_save.Location = New System.Drawing.Point(4, 309)
        Me.lblDont_save.Name = "lblDont_save"
        Me.lblDont_save.Size = New System.Drawing.Size(180, 13)
        Me.lblDont_save.TabIndex = 295
        Me.lblDont_save.Text = "this data is saved with the dashboard"
        Me.lblDont_save.Visible = False
        '
        'btnCopy_and_paste
        '
        Me.btnCopy_and_paste.Location = New System.Drawing.Point(208, 304)
        Me.btnCopy_and_paste.Name = "btnCopy_and_paste"
        Me.btnCopy_and_paste.Size = New System.Drawing.Size(89, 23)
        Me.btnCopy_and_paste.TabIndex = 296
        Me.btnCopy_and_paste.Text = "Copy and paste"
        Me.btnCopy_and_paste.Visible = False
        '
        'frmDashboard_object_settings2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 334)
        Me.Controls.Add(Me.btnCopy_and_paste)
        Me.Controls.Add(Me.lblDont_save)
        Me.Controls.Add(Me.btnChart_wizard)
        Me.Controls.Add(Me.btnRemove_object)
        Me.Controls.Add(Me.tabSettings)
        Me.Controls.Add(Me.btnSave_layout)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDashboard_object_settings2.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDashboard_object_settings2"
        Me.Text = "frmDashboard_object_settings2"
        CType(Me.tabSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSettings.ResumeLayout(False)
        Me.tabpLimits.ResumeLayout(False)
        CType(Me.gcDefault_color, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDefault_color.ResumeLayout(False)
        Me.gcDefault_color.PerformLayout()
        CType(Me.cmbDefault_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLimits4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcLimits4.ResumeLayout(False)
        Me.gcLimits4.PerformLayout()
        CType(Me.cmbLimits4_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits4_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits4_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLimits3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcLimits3.ResumeLayout(False)
        Me.gcLimits3.PerformLayout()
        CType(Me.cmbLimits3_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits3_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits3_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLimits2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcLimits2.ResumeLayout(False)
        Me.gcLimits2.PerformLayout()
        CType(Me.cmbLimits2_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits2_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits2_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLimit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcLimit1.ResumeLayout(False)
        Me.gcLimit1.PerformLayout()
        CType(Me.cmbLimits1_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits1_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLimits1_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpLocation_and_size.ResumeLayout(False)
        CType(Me.gcSplitter_position, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSplitter_position.ResumeLayout(False)
        CType(Me.seSplitter_position.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSize.ResumeLayout(False)
        Me.gcSize.PerformLayout()
        CType(Me.seWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPosition.ResumeLayout(False)
        Me.gcPosition.PerformLayout()
        CType(Me.sePosx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePosy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachine_and_sql.ResumeLayout(False)
        CType(Me.gcMachine_and_sql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMachine_and_sql.ResumeLayout(False)
        Me.gcMachine_and_sql.PerformLayout()
        CType(Me.cmbColor_when_no_production.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSQL_query.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpHeader.ResumeLayout(False)
        CType(Me.gcBackground_color, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBackground_color.ResumeLayout(False)
        Me.gcBackground_color.PerformLayout()
        CType(Me.cmbBackground_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcHeader_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcHeader_text.ResumeLayout(False)
        Me.gcHeader_text.PerformLayout()
        CType(Me.txtHeader_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcHeader_text_color, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcHeader_text_color.ResumeLayout(False)
        Me.gcHeader_text_color.PerformLayout()
        CType(Me.cmbHeader_text_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcBorderless, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBorderless.ResumeLayout(False)
        Me.gcBorderless.PerformLayout()
        CType(Me.ceBorderless.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcHeader_text_font, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcHeader_text_font.ResumeLayout(False)
        Me.gcHeader_text_font.PerformLayout()
        CType(Me.feHeader_text_font.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seHeader_text_size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcShow_header, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcShow_header.ResumeLayout(False)
        Me.gcShow_header.PerformLayout()
        CType(Me.ceShow_header.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpText.ResumeLayout(False)
        CType(Me.gcShow_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcShow_text.ResumeLayout(False)
        Me.gcShow_text.PerformLayout()
        CType(Me.ceShow_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcText_font, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcText_font.ResumeLayout(False)
        Me.gcText_font.PerformLayout()
        CType(Me.feFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcText_posiotion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcText_posiotion.ResumeLayout(False)
        Me.gcText_posiotion.PerformLayout()
        CType(Me.seLabel_pos_y.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLabel_pos_x.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMin_max.ResumeLayout(False)
        CType(Me.gcNumber_of_decimals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcNumber_of_decimals.ResumeLayout(False)
        CType(Me.seNumber_of_decimals.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMin_max_value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMin_max_value.ResumeLayout(False)
        CType(Me.seMax_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMin_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTick_count, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTick_count.ResumeLayout(False)
        CType(Me.seMinor_tickcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMajor_tickcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpColored_limits.ResumeLayout(False)
        CType(Me.gcYellow_limit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcYellow_limit.ResumeLayout(False)
        Me.gcYellow_limit.PerformLayout()
        CType(Me.seYellow_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seYellow_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGreen_limit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcGreen_limit.ResumeLayout(False)
        Me.gcGreen_limit.PerformLayout()
        CType(Me.seGreen_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGreen_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRed_limits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRed_limits.ResumeLayout(False)
        Me.gcRed_limits.PerformLayout()
        CType(Me.seRed_high.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seRed_low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpOther.ResumeLayout(False)
        CType(Me.gcExcel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcExcel.ResumeLayout(False)
        Me.gcExcel.PerformLayout()
        CType(Me.txtExcel_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExcel_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seExcel_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seExcel_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOwn_value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcOwn_value.ResumeLayout(False)
        Me.gcOwn_value.PerformLayout()
        CType(Me.cbeOV_tone_direction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOV_tone_dark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOV_Tone_light.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOV_tone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceHide_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBottom_right.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMid_right.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTop_right.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBottom_mid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMid_mid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTop_mid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBottom_left.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMid_left.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTop_left.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seOwn_value_number_of_decimals.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceShow_border.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpSpltText.ResumeLayout(False)
        CType(Me.gcSplit_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSplit_text.ResumeLayout(False)
        Me.gcSplit_text.PerformLayout()
        CType(Me.ceMachinePriorityRightBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMachinePriorityLeftBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seShowMachinePriorityHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seShowMachinePriorityWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbShowMachinePriorityLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceShowMachinePriority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seWarnIfNoStopReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceWarnIfNoStopReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbWarnIfNoStopReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbST_orientation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStop_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMachine_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMachine_and_stop_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGradient_direction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGradient_to_dark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGradient_to_light.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGradient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpImage_from_sql.ResumeLayout(False)
        CType(Me.gcImage_from_sql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcImage_from_sql.ResumeLayout(False)
        Me.gcImage_from_sql.PerformLayout()
        CType(Me.txtImage_from_sql5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbImage_from_sql5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImage_from_sql4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbImage_from_sql4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImage_from_sql3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbImage_from_sql3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImage_from_sql2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbImage_from_sql2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImage_from_sql1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbImage_from_sql1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpOther3.ResumeLayout(False)
        CType(Me.gcOther3_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcOther3_grid.ResumeLayout(False)
        Me.gcOther3_grid.PerformLayout()
        CType(Me.ceGridShowColumnHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMachine_status_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMachine_status_image.ResumeLayout(False)
        Me.gcMachine_status_image.PerformLayout()
        CType(Me.ceRun_image2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceRun_image1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceHide_if_no_image.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceShow_run_image.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStop_image2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStop_image1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMoving_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMoving_text.ResumeLayout(False)
        Me.gcMoving_text.PerformLayout()
        CType(Me.cmbMoving_text_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seChars_to_show.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcGraph.ResumeLayout(False)
        Me.tabpOther4.ResumeLayout(False)
        CType(Me.gcMultiple_objects, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMultiple_objects.ResumeLayout(False)
        Me.gcMultiple_objects.PerformLayout()
        CType(Me.ceUse_circle_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seNr_in_height.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seNr_in_width.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
