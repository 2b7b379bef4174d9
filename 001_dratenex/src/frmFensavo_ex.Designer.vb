Partial Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFensavo_ex))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.tabFensavo_ex = New System.Windows.Forms.TabControl()
        Me.tabpSettings = New System.Windows.Forms.TabPage()
        Me.gpbSettings_functions = New System.Windows.Forms.GroupBox()
        Me.btnSettings_functions = New System.Windows.Forms.Button()
        Me.gpbSettings_startfile = New System.Windows.Forms.GroupBox()
        Me.btnSettings_delete_start_ini = New System.Windows.Forms.Button()
        Me.gpbSettings_login = New System.Windows.Forms.GroupBox()
        Me.btnSettings_login = New System.Windows.Forms.Button()
        Me.gpbSettings_head = New System.Windows.Forms.GroupBox()
        Me.picSettings = New System.Windows.Forms.PictureBox()
        Me.lblSettings_head = New System.Windows.Forms.Label()
        Me.gpbSettings_download = New System.Windows.Forms.GroupBox()
        Me.btnSettings_download_new_version = New System.Windows.Forms.Button()
        Me.tabpLogin = New System.Windows.Forms.TabPage()
        Me.gpbProxy_settings = New System.Windows.Forms.GroupBox()
        Me.cbxProxy_settings_expect100continue = New System.Windows.Forms.CheckBox()
        Me.lblProxy_settings_expect100continue = New System.Windows.Forms.Label()
        Me.btnProxy_settings_save = New System.Windows.Forms.Button()
        Me.cbxProxy_settings_on_off = New System.Windows.Forms.CheckBox()
        Me.lblProxy_settings_on_off = New System.Windows.Forms.Label()
        Me.txtProxy_settings_port = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_port = New System.Windows.Forms.Label()
        Me.txtProxy_settings_domain = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_domain = New System.Windows.Forms.Label()
        Me.txtProxy_settings_IP_address = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_IP_address = New System.Windows.Forms.Label()
        Me.txtProxy_settings_password = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_password = New System.Windows.Forms.Label()
        Me.txtProxy_settings_user = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_user = New System.Windows.Forms.Label()
        Me.gpbLogin = New System.Windows.Forms.GroupBox()
        Me.btnLogin_ok = New System.Windows.Forms.Button()
        Me.txtLogin_password = New System.Windows.Forms.TextBox()
        Me.txtLogin_username = New System.Windows.Forms.TextBox()
        Me.lblLogin_password = New System.Windows.Forms.Label()
        Me.lblLogin_username = New System.Windows.Forms.Label()
        Me.gpbLogin_head = New System.Windows.Forms.GroupBox()
        Me.picLogin = New System.Windows.Forms.PictureBox()
        Me.lblLogin = New System.Windows.Forms.Label()
        Me.tabpFunctions_list = New System.Windows.Forms.TabPage()
        Me.gpbFunctions_list = New System.Windows.Forms.GroupBox()
        Me.btnFunction_list_save = New System.Windows.Forms.Button()
        Me.btnFunction_list_cancel = New System.Windows.Forms.Button()
        Me.btnFunction_list_down = New System.Windows.Forms.Button()
        Me.btnFunction_list_up = New System.Windows.Forms.Button()
        Me.lblFunctions_list_choose = New System.Windows.Forms.Label()
        Me.lstFunction_list = New System.Windows.Forms.ListBox()
        Me.gpbFunctions_list_head = New System.Windows.Forms.GroupBox()
        Me.picFunctions_list = New System.Windows.Forms.PictureBox()
        Me.lblFunctions_list_head = New System.Windows.Forms.Label()
        Me.tabpRegister_palette = New System.Windows.Forms.TabPage()
        Me.lvDemand = New System.Windows.Forms.ListView()
        Me.btnRegister_palette_RunConvIn = New System.Windows.Forms.Button()
        Me.btnRegister_palette_StepConvIn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRegister_palette_show = New System.Windows.Forms.Button()
        Me.btnRegister_palette_register = New System.Windows.Forms.Button()
        Me.gpbRegister_palette_status = New System.Windows.Forms.GroupBox()
        Me.lblRegister_palette_status = New System.Windows.Forms.Label()
        Me.gpbRegister_palette_chosen_palettes = New System.Windows.Forms.GroupBox()
        Me.lblRegister_palette_ID = New System.Windows.Forms.Label()
        Me.lblRegister_palette_type = New System.Windows.Forms.Label()
        Me.lblRegister_palette_ID_label = New System.Windows.Forms.Label()
        Me.lblRegister_palette_type_label = New System.Windows.Forms.Label()
        Me.btnRegister_palette_choose = New System.Windows.Forms.Button()
        Me.gpbRegister_palette_choose = New System.Windows.Forms.GroupBox()
        Me.btnRegister_palette_down = New System.Windows.Forms.Button()
        Me.btnRegister_palette_up = New System.Windows.Forms.Button()
        Me.lstRegister_palette = New System.Windows.Forms.ListBox()
        Me.gpbRegister_palette_head = New System.Windows.Forms.GroupBox()
        Me.picRegister_palette = New System.Windows.Forms.PictureBox()
        Me.lblRegister_palette_head = New System.Windows.Forms.Label()
        Me.tabpEject_palette = New System.Windows.Forms.TabPage()
        Me.btnMarkPaletteAsOut = New System.Windows.Forms.Button()
        Me.btnRunConveyorOut = New System.Windows.Forms.Button()
        Me.btnStepConvOut = New System.Windows.Forms.Button()
        Me.btnEject_palette_history = New System.Windows.Forms.Button()
        Me.btnEject_palette_print = New System.Windows.Forms.Button()
        Me.gpbEject_palette_message = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_message = New System.Windows.Forms.Label()
        Me.gpbEject_palette = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_latest_reading = New System.Windows.Forms.Label()
        Me.lblEject_palette_id = New System.Windows.Forms.Label()
        Me.gpbEject_palette_to_no = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_to_no = New System.Windows.Forms.Label()
        Me.gpbEject_palette_operation = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_operation = New System.Windows.Forms.Label()
        Me.gpbEject_palette_to_resource = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_to_resource = New System.Windows.Forms.Label()
        Me.gpbEject_palette_from_machine = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_from_machine = New System.Windows.Forms.Label()
        Me.gpbEject_palette_melt_batch = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_melt_batch = New System.Windows.Forms.Label()
        Me.gpbEject_palette_number = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_number = New System.Windows.Forms.Label()
        Me.gpbEject_palette_part = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_part = New System.Windows.Forms.Label()
        Me.gpbEject_palette_type = New System.Windows.Forms.GroupBox()
        Me.lblEject_palette_type = New System.Windows.Forms.Label()
        Me.gpbEject_palette_head = New System.Windows.Forms.GroupBox()
        Me.picEject_palette = New System.Windows.Forms.PictureBox()
        Me.lblEject_palette_head = New System.Windows.Forms.Label()
        Me.tabpPalette_history = New System.Windows.Forms.TabPage()
        Me.btnPalette_history_cancel = New System.Windows.Forms.Button()
        Me.gpbPalette_history = New System.Windows.Forms.GroupBox()
        Me.btnPalette_history_scroll_down = New System.Windows.Forms.Button()
        Me.btnPalette_history_scroll_up = New System.Windows.Forms.Button()
        Me.dgvPalette_history = New System.Windows.Forms.DataGridView()
        Me.gpbPalette_history_head = New System.Windows.Forms.GroupBox()
        Me.picPalette_history = New System.Windows.Forms.PictureBox()
        Me.lblPalette_history_head = New System.Windows.Forms.Label()
        Me.tabpInput_kuts_list = New System.Windows.Forms.TabPage()
        Me.gpbInput_kuts_list = New System.Windows.Forms.GroupBox()
        Me.btnInput_kuts_list_scroll_down = New System.Windows.Forms.Button()
        Me.btnInput_kuts_list_scroll_up = New System.Windows.Forms.Button()
        Me.btnInput_kuts_list_start = New System.Windows.Forms.Button()
        Me.dgvInput_kuts_list = New System.Windows.Forms.DataGridView()
        Me.gpbInput_kuts_list_head = New System.Windows.Forms.GroupBox()
        Me.picInput_kuts_list = New System.Windows.Forms.PictureBox()
        Me.lblInput_kuts_list_head = New System.Windows.Forms.Label()
        Me.tabpInput_kuts_new_material_all = New System.Windows.Forms.TabPage()
        Me.gpbInput_kuts_new_material_all = New System.Windows.Forms.GroupBox()
        Me.gpbInput_kuts_new_material_all_scanned_text = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_all_scanned_text = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_all_scanned_text = New System.Windows.Forms.PictureBox()
        Me.btnInput_kuts_new_material_all_cancel = New System.Windows.Forms.Button()
        Me.btnInput_kuts_new_material_all_start = New System.Windows.Forms.Button()
        Me.gpbInput_kuts_new_material_all_qty = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_all_qty = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_all_qty = New System.Windows.Forms.PictureBox()
        Me.gpbInput_kuts_new_material_all_prod_batch = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_all_prod_batch = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_all_prod_batch = New System.Windows.Forms.PictureBox()
        Me.gpbInput_kuts_new_material_all_m_need = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_all_m_need = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_all_melt_batch = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_all_melt_batch = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_all_melt_batch = New System.Windows.Forms.PictureBox()
        Me.gpbInput_kuts_new_material_all_material = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_all_material = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_all_t_order = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_all_t_order = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_all_date = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_all_date = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_all_order = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_all_order = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_all_head = New System.Windows.Forms.GroupBox()
        Me.picInput_kuts_new_all_batch = New System.Windows.Forms.PictureBox()
        Me.lblInput_kuts_new_material_all_head = New System.Windows.Forms.Label()
        Me.tabpInput_kuts_new_material_melt_batch = New System.Windows.Forms.TabPage()
        Me.gpbInput_kuts_new_material_melt_batch = New System.Windows.Forms.GroupBox()
        Me.gpbInput_kuts_new_material_all_ScannedText = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_all_ScannedText = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblInput_kuts_new_material_melt_batch_prod_batch = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_melt_batch_prod_batch = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_melt_batch_prod_batch = New System.Windows.Forms.PictureBox()
        Me.btnInput_kuts_new_material_melt_batch_cancel = New System.Windows.Forms.Button()
        Me.btnInput_kuts_new_material_melt_batch_start = New System.Windows.Forms.Button()
        Me.gpbInput_kuts_new_material_melt_batch_m_need = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_melt_batch_m_need = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_melt_batch_melt_batch = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_melt_batch_melt_batch = New System.Windows.Forms.PictureBox()
        Me.gpbInput_kuts_new_material_melt_batch_material = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_melt_batch_material = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_melt_batch_t_order = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_melt_batch_t_order = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_melt_batch_date = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_melt_batch_date = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_melt_batch_order = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_melt_batch_order = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_melt_batch_head = New System.Windows.Forms.GroupBox()
        Me.picInput_kuts_new_material_melt_batch = New System.Windows.Forms.PictureBox()
        Me.lblInput_kuts_new_material_melt_batch_head = New System.Windows.Forms.Label()
        Me.tabpInput_kuts_new_material_prod_batch = New System.Windows.Forms.TabPage()
        Me.gpbInput_kuts_new_material_prod_batch = New System.Windows.Forms.GroupBox()
        Me.btnInput_kuts_new_material_prod_batch_cancel = New System.Windows.Forms.Button()
        Me.btnInput_kuts_new_material_prod_batch_start = New System.Windows.Forms.Button()
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch = New System.Windows.Forms.GroupBox()
        Me.txtInput_kuts_new_material_prod_batch_prod_batch = New System.Windows.Forms.TextBox()
        Me.picInput_kuts_new_material_prod_batch_prod_batch = New System.Windows.Forms.PictureBox()
        Me.gpbInput_kuts_new_material_prod_batch_m_need = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_prod_batch_m_need = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_prod_batch_material = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_prod_batch_material = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_prod_batch_t_order = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_prod_batch_t_order = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_prod_batch_date = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_prod_batch_date = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_prod_batch_order = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_new_material_prod_batch_order = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_new_material_prod_batch_head = New System.Windows.Forms.GroupBox()
        Me.picInput_kuts_new_material_prod_batch = New System.Windows.Forms.PictureBox()
        Me.lblInput_kuts_new_material_prod_batch_head = New System.Windows.Forms.Label()
        Me.tabpInput_kuts_ongoing = New System.Windows.Forms.TabPage()
        Me.gpbInput_kuts_ongoing = New System.Windows.Forms.GroupBox()
        Me.btnInput_kuts_ongoing_new_prod_batch = New System.Windows.Forms.Button()
        Me.btnInput_kuts_ongoing_new_melt_batch = New System.Windows.Forms.Button()
        Me.gpbInput_kuts_ongoing_prod_batch = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_ongoing_prod_batch = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_ongoing_melt_batch = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_ongoing_melt_batch = New System.Windows.Forms.Label()
        Me.btnInput_kuts_ongoing_new_order_material = New System.Windows.Forms.Button()
        Me.gpbInput_kuts_ongoing_batch_qty = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_ongoing_batch_qty = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_ongoing_material = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_ongoing_material = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_ongoing_palett = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_ongoing_palett = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_ongoing_pl_qty = New System.Windows.Forms.GroupBox()
        Me.lblInput_kuts_ongoing_pl_qty = New System.Windows.Forms.Label()
        Me.gpbInput_kuts_ongoing_head = New System.Windows.Forms.GroupBox()
        Me.picInput_kuts_ongoing = New System.Windows.Forms.PictureBox()
        Me.lblInput_kuts_ongoing_head = New System.Windows.Forms.Label()
        Me.tabShowWarnings = New System.Windows.Forms.TabPage()
        Me.dgvWarnings = New System.Windows.Forms.DataGridView()
        Me.LoggedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoggedObject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoggedText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsWarning = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsError = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.tmrEmpty_palette = New System.Windows.Forms.Timer(Me.components)
        Me.bgwFensavo_ex = New System.ComponentModel.BackgroundWorker()
        Me.tmrFensavo_ex = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdateWarnings = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDemand = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFensavo_ex.SuspendLayout()
        Me.tabpSettings.SuspendLayout()
        Me.gpbSettings_functions.SuspendLayout()
        Me.gpbSettings_startfile.SuspendLayout()
        Me.gpbSettings_login.SuspendLayout()
        Me.gpbSettings_head.SuspendLayout()
        CType(Me.picSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSettings_download.SuspendLayout()
        Me.tabpLogin.SuspendLayout()
        Me.gpbProxy_settings.SuspendLayout()
        Me.gpbLogin.SuspendLayout()
        Me.gpbLogin_head.SuspendLayout()
        CType(Me.picLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpFunctions_list.SuspendLayout()
        Me.gpbFunctions_list.SuspendLayout()
        Me.gpbFunctions_list_head.SuspendLayout()
        CType(Me.picFunctions_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpRegister_palette.SuspendLayout()
        Me.gpbRegister_palette_status.SuspendLayout()
        Me.gpbRegister_palette_chosen_palettes.SuspendLayout()
        Me.gpbRegister_palette_choose.SuspendLayout()
        Me.gpbRegister_palette_head.SuspendLayout()
        CType(Me.picRegister_palette, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpEject_palette.SuspendLayout()
        Me.gpbEject_palette_message.SuspendLayout()
        Me.gpbEject_palette.SuspendLayout()
        Me.gpbEject_palette_to_no.SuspendLayout()
        Me.gpbEject_palette_operation.SuspendLayout()
        Me.gpbEject_palette_to_resource.SuspendLayout()
        Me.gpbEject_palette_from_machine.SuspendLayout()
        Me.gpbEject_palette_melt_batch.SuspendLayout()
        Me.gpbEject_palette_number.SuspendLayout()
        Me.gpbEject_palette_part.SuspendLayout()
        Me.gpbEject_palette_type.SuspendLayout()
        Me.gpbEject_palette_head.SuspendLayout()
        CType(Me.picEject_palette, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpPalette_history.SuspendLayout()
        Me.gpbPalette_history.SuspendLayout()
        CType(Me.dgvPalette_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPalette_history_head.SuspendLayout()
        CType(Me.picPalette_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpInput_kuts_list.SuspendLayout()
        Me.gpbInput_kuts_list.SuspendLayout()
        CType(Me.dgvInput_kuts_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_list_head.SuspendLayout()
        CType(Me.picInput_kuts_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpInput_kuts_new_material_all.SuspendLayout()
        Me.gpbInput_kuts_new_material_all.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_scanned_text.SuspendLayout()
        CType(Me.picInput_kuts_new_material_all_scanned_text, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_all_qty.SuspendLayout()
        CType(Me.picInput_kuts_new_material_all_qty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_all_prod_batch.SuspendLayout()
        CType(Me.picInput_kuts_new_material_all_prod_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_all_m_need.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_melt_batch.SuspendLayout()
        CType(Me.picInput_kuts_new_material_all_melt_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_all_material.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_t_order.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_date.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_order.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_head.SuspendLayout()
        CType(Me.picInput_kuts_new_all_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpInput_kuts_new_material_melt_batch.SuspendLayout()
        Me.gpbInput_kuts_new_material_melt_batch.SuspendLayout()
        Me.gpbInput_kuts_new_material_all_ScannedText.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.SuspendLayout()
        CType(Me.picInput_kuts_new_material_melt_batch_prod_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_melt_batch_m_need.SuspendLayout()
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.SuspendLayout()
        CType(Me.picInput_kuts_new_material_melt_batch_melt_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_melt_batch_material.SuspendLayout()
        Me.gpbInput_kuts_new_material_melt_batch_t_order.SuspendLayout()
        Me.gpbInput_kuts_new_material_melt_batch_date.SuspendLayout()
        Me.gpbInput_kuts_new_material_melt_batch_order.SuspendLayout()
        Me.gpbInput_kuts_new_material_melt_batch_head.SuspendLayout()
        CType(Me.picInput_kuts_new_material_melt_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpInput_kuts_new_material_prod_batch.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.SuspendLayout()
        CType(Me.picInput_kuts_new_material_prod_batch_prod_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInput_kuts_new_material_prod_batch_m_need.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch_material.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch_t_order.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch_date.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch_order.SuspendLayout()
        Me.gpbInput_kuts_new_material_prod_batch_head.SuspendLayout()
        CType(Me.picInput_kuts_new_material_prod_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpInput_kuts_ongoing.SuspendLayout()
        Me.gpbInput_kuts_ongoing.SuspendLayout()
        Me.gpbInput_kuts_ongoing_prod_batch.SuspendLayout()
        Me.gpbInput_kuts_ongoing_melt_batch.SuspendLayout()
        Me.gpbInput_kuts_ongoing_batch_qty.SuspendLayout()
        Me.gpbInput_kuts_ongoing_material.SuspendLayout()
        Me.gpbInput_kuts_ongoing_palett.SuspendLayout()
        Me.gpbInput_kuts_ongoing_pl_qty.SuspendLayout()
        Me.gpbInput_kuts_ongoing_head.SuspendLayout()
        CType(Me.picInput_kuts_ongoing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabShowWarnings.SuspendLayout()
        CType(Me.dgvWarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(-3, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1265, 35)
        Me.picTop.TabIndex = 74
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(1111, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 75
        Me.picLogga.TabStop = False
        '
        'tabFensavo_ex
        '
        Me.tabFensavo_ex.Controls.Add(Me.tabpSettings)
        Me.tabFensavo_ex.Controls.Add(Me.tabpLogin)
        Me.tabFensavo_ex.Controls.Add(Me.tabpFunctions_list)
        Me.tabFensavo_ex.Controls.Add(Me.tabpRegister_palette)
        Me.tabFensavo_ex.Controls.Add(Me.tabpEject_palette)
        Me.tabFensavo_ex.Controls.Add(Me.tabpPalette_history)
        Me.tabFensavo_ex.Controls.Add(Me.tabpInput_kuts_list)
        Me.tabFensavo_ex.Controls.Add(Me.tabpInput_kuts_new_material_all)
        Me.tabFensavo_ex.Controls.Add(Me.tabpInput_kuts_new_material_melt_batch)
        Me.tabFensavo_ex.Controls.Add(Me.tabpInput_kuts_new_material_prod_batch)
        Me.tabFensavo_ex.Controls.Add(Me.tabpInput_kuts_ongoing)
        Me.tabFensavo_ex.Controls.Add(Me.tabShowWarnings)
        Me.tabFensavo_ex.Location = New System.Drawing.Point(-2, 14)
        Me.tabFensavo_ex.Name = "tabFensavo_ex"
        Me.tabFensavo_ex.SelectedIndex = 0
        Me.tabFensavo_ex.Size = New System.Drawing.Size(1265, 913)
        Me.tabFensavo_ex.TabIndex = 76
        Me.tabFensavo_ex.TabStop = False
        '
        'tabpSettings
        '
        Me.tabpSettings.Controls.Add(Me.gpbSettings_functions)
        Me.tabpSettings.Controls.Add(Me.gpbSettings_startfile)
        Me.tabpSettings.Controls.Add(Me.gpbSettings_login)
        Me.tabpSettings.Controls.Add(Me.gpbSettings_head)
        Me.tabpSettings.Controls.Add(Me.gpbSettings_download)
        Me.tabpSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabpSettings.Name = "tabpSettings"
        Me.tabpSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSettings.Size = New System.Drawing.Size(1257, 887)
        Me.tabpSettings.TabIndex = 15
        Me.tabpSettings.Text = "Settings"
        Me.tabpSettings.UseVisualStyleBackColor = True
        '
        'gpbSettings_functions
        '
        Me.gpbSettings_functions.Controls.Add(Me.btnSettings_functions)
        Me.gpbSettings_functions.Location = New System.Drawing.Point(578, 47)
        Me.gpbSettings_functions.Name = "gpbSettings_functions"
        Me.gpbSettings_functions.Size = New System.Drawing.Size(168, 98)
        Me.gpbSettings_functions.TabIndex = 80
        Me.gpbSettings_functions.TabStop = False
        Me.gpbSettings_functions.Text = "Funktioner"
        '
        'btnSettings_functions
        '
        Me.btnSettings_functions.Location = New System.Drawing.Point(15, 28)
        Me.btnSettings_functions.Name = "btnSettings_functions"
        Me.btnSettings_functions.Size = New System.Drawing.Size(136, 48)
        Me.btnSettings_functions.TabIndex = 71
        Me.btnSettings_functions.Text = "Byt funktion"
        '
        'gpbSettings_startfile
        '
        Me.gpbSettings_startfile.Controls.Add(Me.btnSettings_delete_start_ini)
        Me.gpbSettings_startfile.Location = New System.Drawing.Point(387, 47)
        Me.gpbSettings_startfile.Name = "gpbSettings_startfile"
        Me.gpbSettings_startfile.Size = New System.Drawing.Size(168, 98)
        Me.gpbSettings_startfile.TabIndex = 79
        Me.gpbSettings_startfile.TabStop = False
        Me.gpbSettings_startfile.Text = "Startfil"
        '
        'btnSettings_delete_start_ini
        '
        Me.btnSettings_delete_start_ini.Location = New System.Drawing.Point(15, 28)
        Me.btnSettings_delete_start_ini.Name = "btnSettings_delete_start_ini"
        Me.btnSettings_delete_start_ini.Size = New System.Drawing.Size(136, 48)
        Me.btnSettings_delete_start_ini.TabIndex = 72
        Me.btnSettings_delete_start_ini.Text = "Rensa startfil"
        '
        'gpbSettings_login
        '
        Me.gpbSettings_login.Controls.Add(Me.btnSettings_login)
        Me.gpbSettings_login.Location = New System.Drawing.Point(197, 47)
        Me.gpbSettings_login.Name = "gpbSettings_login"
        Me.gpbSettings_login.Size = New System.Drawing.Size(168, 98)
        Me.gpbSettings_login.TabIndex = 78
        Me.gpbSettings_login.TabStop = False
        Me.gpbSettings_login.Text = "Inloggning"
        '
        'btnSettings_login
        '
        Me.btnSettings_login.Location = New System.Drawing.Point(15, 28)
        Me.btnSettings_login.Name = "btnSettings_login"
        Me.btnSettings_login.Size = New System.Drawing.Size(136, 48)
        Me.btnSettings_login.TabIndex = 5
        Me.btnSettings_login.Text = "Inloggning"
        '
        'gpbSettings_head
        '
        Me.gpbSettings_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSettings_head.Controls.Add(Me.picSettings)
        Me.gpbSettings_head.Controls.Add(Me.lblSettings_head)
        Me.gpbSettings_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbSettings_head.Name = "gpbSettings_head"
        Me.gpbSettings_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbSettings_head.TabIndex = 77
        Me.gpbSettings_head.TabStop = False
        '
        'picSettings
        '
        Me.picSettings.Image = CType(resources.GetObject("picSettings.Image"), System.Drawing.Image)
        Me.picSettings.Location = New System.Drawing.Point(5, 10)
        Me.picSettings.Name = "picSettings"
        Me.picSettings.Size = New System.Drawing.Size(30, 25)
        Me.picSettings.TabIndex = 74
        Me.picSettings.TabStop = False
        '
        'lblSettings_head
        '
        Me.lblSettings_head.AutoSize = True
        Me.lblSettings_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSettings_head.Location = New System.Drawing.Point(34, 12)
        Me.lblSettings_head.Name = "lblSettings_head"
        Me.lblSettings_head.Size = New System.Drawing.Size(129, 25)
        Me.lblSettings_head.TabIndex = 0
        Me.lblSettings_head.Text = "Inställningar"
        '
        'gpbSettings_download
        '
        Me.gpbSettings_download.Controls.Add(Me.btnSettings_download_new_version)
        Me.gpbSettings_download.Location = New System.Drawing.Point(10, 47)
        Me.gpbSettings_download.Name = "gpbSettings_download"
        Me.gpbSettings_download.Size = New System.Drawing.Size(168, 98)
        Me.gpbSettings_download.TabIndex = 76
        Me.gpbSettings_download.TabStop = False
        Me.gpbSettings_download.Text = "Nerladdning"
        '
        'btnSettings_download_new_version
        '
        Me.btnSettings_download_new_version.Location = New System.Drawing.Point(15, 28)
        Me.btnSettings_download_new_version.Name = "btnSettings_download_new_version"
        Me.btnSettings_download_new_version.Size = New System.Drawing.Size(136, 48)
        Me.btnSettings_download_new_version.TabIndex = 71
        Me.btnSettings_download_new_version.Text = "Ladda ner senaste version"
        '
        'tabpLogin
        '
        Me.tabpLogin.Controls.Add(Me.gpbProxy_settings)
        Me.tabpLogin.Controls.Add(Me.gpbLogin)
        Me.tabpLogin.Controls.Add(Me.gpbLogin_head)
        Me.tabpLogin.Location = New System.Drawing.Point(4, 22)
        Me.tabpLogin.Name = "tabpLogin"
        Me.tabpLogin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLogin.Size = New System.Drawing.Size(1257, 887)
        Me.tabpLogin.TabIndex = 27
        Me.tabpLogin.Text = "Login"
        Me.tabpLogin.UseVisualStyleBackColor = True
        '
        'gpbProxy_settings
        '
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.btnProxy_settings_save)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_user)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_user)
        Me.gpbProxy_settings.Location = New System.Drawing.Point(302, 47)
        Me.gpbProxy_settings.Name = "gpbProxy_settings"
        Me.gpbProxy_settings.Size = New System.Drawing.Size(553, 366)
        Me.gpbProxy_settings.TabIndex = 86
        Me.gpbProxy_settings.TabStop = False
        Me.gpbProxy_settings.Text = "Proxy"
        '
        'cbxProxy_settings_expect100continue
        '
        Me.cbxProxy_settings_expect100continue.AutoSize = True
        Me.cbxProxy_settings_expect100continue.Location = New System.Drawing.Point(170, 145)
        Me.cbxProxy_settings_expect100continue.Name = "cbxProxy_settings_expect100continue"
        Me.cbxProxy_settings_expect100continue.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_expect100continue.TabIndex = 125
        Me.cbxProxy_settings_expect100continue.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_expect100continue
        '
        Me.lblProxy_settings_expect100continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_expect100continue.Location = New System.Drawing.Point(6, 143)
        Me.lblProxy_settings_expect100continue.Name = "lblProxy_settings_expect100continue"
        Me.lblProxy_settings_expect100continue.Size = New System.Drawing.Size(148, 19)
        Me.lblProxy_settings_expect100continue.TabIndex = 124
        Me.lblProxy_settings_expect100continue.Text = "Expect100Continue"
        '
        'btnProxy_settings_save
        '
        Me.btnProxy_settings_save.Location = New System.Drawing.Point(241, 237)
        Me.btnProxy_settings_save.Name = "btnProxy_settings_save"
        Me.btnProxy_settings_save.Size = New System.Drawing.Size(108, 25)
        Me.btnProxy_settings_save.TabIndex = 121
        Me.btnProxy_settings_save.Text = "Spara"
        Me.btnProxy_settings_save.UseVisualStyleBackColor = True
        '
        'cbxProxy_settings_on_off
        '
        Me.cbxProxy_settings_on_off.AutoSize = True
        Me.cbxProxy_settings_on_off.Location = New System.Drawing.Point(170, 197)
        Me.cbxProxy_settings_on_off.Name = "cbxProxy_settings_on_off"
        Me.cbxProxy_settings_on_off.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_on_off.TabIndex = 120
        Me.cbxProxy_settings_on_off.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_on_off
        '
        Me.lblProxy_settings_on_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_on_off.Location = New System.Drawing.Point(6, 195)
        Me.lblProxy_settings_on_off.Name = "lblProxy_settings_on_off"
        Me.lblProxy_settings_on_off.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_on_off.TabIndex = 119
        Me.lblProxy_settings_on_off.Text = "Av/På"
        '
        'txtProxy_settings_port
        '
        Me.txtProxy_settings_port.Location = New System.Drawing.Point(170, 119)
        Me.txtProxy_settings_port.Name = "txtProxy_settings_port"
        Me.txtProxy_settings_port.Size = New System.Drawing.Size(230, 20)
        Me.txtProxy_settings_port.TabIndex = 5
        '
        'lblProxy_settings_port
        '
        Me.lblProxy_settings_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_port.Location = New System.Drawing.Point(6, 120)
        Me.lblProxy_settings_port.Name = "lblProxy_settings_port"
        Me.lblProxy_settings_port.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_port.TabIndex = 118
        Me.lblProxy_settings_port.Text = "Port nummer"
        '
        'txtProxy_settings_domain
        '
        Me.txtProxy_settings_domain.Location = New System.Drawing.Point(170, 67)
        Me.txtProxy_settings_domain.Name = "txtProxy_settings_domain"
        Me.txtProxy_settings_domain.Size = New System.Drawing.Size(230, 20)
        Me.txtProxy_settings_domain.TabIndex = 3
        '
        'lblProxy_settings_domain
        '
        Me.lblProxy_settings_domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_domain.Location = New System.Drawing.Point(6, 68)
        Me.lblProxy_settings_domain.Name = "lblProxy_settings_domain"
        Me.lblProxy_settings_domain.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_domain.TabIndex = 116
        Me.lblProxy_settings_domain.Text = "Domain"
        '
        'txtProxy_settings_IP_address
        '
        Me.txtProxy_settings_IP_address.Location = New System.Drawing.Point(170, 93)
        Me.txtProxy_settings_IP_address.Name = "txtProxy_settings_IP_address"
        Me.txtProxy_settings_IP_address.Size = New System.Drawing.Size(230, 20)
        Me.txtProxy_settings_IP_address.TabIndex = 4
        '
        'lblProxy_settings_IP_address
        '
        Me.lblProxy_settings_IP_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_IP_address.Location = New System.Drawing.Point(6, 94)
        Me.lblProxy_settings_IP_address.Name = "lblProxy_settings_IP_address"
        Me.lblProxy_settings_IP_address.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_IP_address.TabIndex = 114
        Me.lblProxy_settings_IP_address.Text = "IP address"
        '
        'txtProxy_settings_password
        '
        Me.txtProxy_settings_password.Location = New System.Drawing.Point(170, 41)
        Me.txtProxy_settings_password.Name = "txtProxy_settings_password"
        Me.txtProxy_settings_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtProxy_settings_password.Size = New System.Drawing.Size(230, 20)
        Me.txtProxy_settings_password.TabIndex = 2
        '
        'lblProxy_settings_password
        '
        Me.lblProxy_settings_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_password.Location = New System.Drawing.Point(6, 42)
        Me.lblProxy_settings_password.Name = "lblProxy_settings_password"
        Me.lblProxy_settings_password.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_password.TabIndex = 112
        Me.lblProxy_settings_password.Text = "Lösenord"
        '
        'txtProxy_settings_user
        '
        Me.txtProxy_settings_user.Location = New System.Drawing.Point(170, 15)
        Me.txtProxy_settings_user.Name = "txtProxy_settings_user"
        Me.txtProxy_settings_user.Size = New System.Drawing.Size(230, 20)
        Me.txtProxy_settings_user.TabIndex = 1
        '
        'lblProxy_settings_user
        '
        Me.lblProxy_settings_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_user.Location = New System.Drawing.Point(6, 16)
        Me.lblProxy_settings_user.Name = "lblProxy_settings_user"
        Me.lblProxy_settings_user.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_user.TabIndex = 86
        Me.lblProxy_settings_user.Text = "Användarnamn"
        '
        'gpbLogin
        '
        Me.gpbLogin.Controls.Add(Me.btnLogin_ok)
        Me.gpbLogin.Controls.Add(Me.txtLogin_password)
        Me.gpbLogin.Controls.Add(Me.txtLogin_username)
        Me.gpbLogin.Controls.Add(Me.lblLogin_password)
        Me.gpbLogin.Controls.Add(Me.lblLogin_username)
        Me.gpbLogin.Location = New System.Drawing.Point(6, 42)
        Me.gpbLogin.Name = "gpbLogin"
        Me.gpbLogin.Size = New System.Drawing.Size(274, 371)
        Me.gpbLogin.TabIndex = 75
        Me.gpbLogin.TabStop = False
        '
        'btnLogin_ok
        '
        Me.btnLogin_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnLogin_ok.Location = New System.Drawing.Point(76, 242)
        Me.btnLogin_ok.Name = "btnLogin_ok"
        Me.btnLogin_ok.Size = New System.Drawing.Size(94, 23)
        Me.btnLogin_ok.TabIndex = 10
        Me.btnLogin_ok.Text = "&OK"
        '
        'txtLogin_password
        '
        Me.txtLogin_password.Location = New System.Drawing.Point(23, 111)
        Me.txtLogin_password.Name = "txtLogin_password"
        Me.txtLogin_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLogin_password.Size = New System.Drawing.Size(220, 20)
        Me.txtLogin_password.TabIndex = 9
        '
        'txtLogin_username
        '
        Me.txtLogin_username.Location = New System.Drawing.Point(23, 54)
        Me.txtLogin_username.Name = "txtLogin_username"
        Me.txtLogin_username.Size = New System.Drawing.Size(220, 20)
        Me.txtLogin_username.TabIndex = 0
        '
        'lblLogin_password
        '
        Me.lblLogin_password.Location = New System.Drawing.Point(21, 91)
        Me.lblLogin_password.Name = "lblLogin_password"
        Me.lblLogin_password.Size = New System.Drawing.Size(220, 23)
        Me.lblLogin_password.TabIndex = 8
        Me.lblLogin_password.Text = "Lösenord"
        Me.lblLogin_password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLogin_username
        '
        Me.lblLogin_username.Location = New System.Drawing.Point(21, 34)
        Me.lblLogin_username.Name = "lblLogin_username"
        Me.lblLogin_username.Size = New System.Drawing.Size(220, 23)
        Me.lblLogin_username.TabIndex = 6
        Me.lblLogin_username.Text = "Användarnamn"
        Me.lblLogin_username.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbLogin_head
        '
        Me.gpbLogin_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbLogin_head.Controls.Add(Me.picLogin)
        Me.gpbLogin_head.Controls.Add(Me.lblLogin)
        Me.gpbLogin_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbLogin_head.Name = "gpbLogin_head"
        Me.gpbLogin_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbLogin_head.TabIndex = 74
        Me.gpbLogin_head.TabStop = False
        '
        'picLogin
        '
        Me.picLogin.Image = CType(resources.GetObject("picLogin.Image"), System.Drawing.Image)
        Me.picLogin.Location = New System.Drawing.Point(5, 10)
        Me.picLogin.Name = "picLogin"
        Me.picLogin.Size = New System.Drawing.Size(30, 28)
        Me.picLogin.TabIndex = 1
        Me.picLogin.TabStop = False
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogin.Location = New System.Drawing.Point(34, 12)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(95, 25)
        Me.lblLogin.TabIndex = 0
        Me.lblLogin.Text = "Logga in"
        '
        'tabpFunctions_list
        '
        Me.tabpFunctions_list.Controls.Add(Me.gpbFunctions_list)
        Me.tabpFunctions_list.Controls.Add(Me.gpbFunctions_list_head)
        Me.tabpFunctions_list.Location = New System.Drawing.Point(4, 22)
        Me.tabpFunctions_list.Name = "tabpFunctions_list"
        Me.tabpFunctions_list.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpFunctions_list.Size = New System.Drawing.Size(1257, 887)
        Me.tabpFunctions_list.TabIndex = 28
        Me.tabpFunctions_list.Text = "Functions list"
        Me.tabpFunctions_list.UseVisualStyleBackColor = True
        '
        'gpbFunctions_list
        '
        Me.gpbFunctions_list.BackColor = System.Drawing.Color.Transparent
        Me.gpbFunctions_list.Controls.Add(Me.btnFunction_list_save)
        Me.gpbFunctions_list.Controls.Add(Me.btnFunction_list_cancel)
        Me.gpbFunctions_list.Controls.Add(Me.btnFunction_list_down)
        Me.gpbFunctions_list.Controls.Add(Me.btnFunction_list_up)
        Me.gpbFunctions_list.Controls.Add(Me.lblFunctions_list_choose)
        Me.gpbFunctions_list.Controls.Add(Me.lstFunction_list)
        Me.gpbFunctions_list.Location = New System.Drawing.Point(3, 42)
        Me.gpbFunctions_list.Name = "gpbFunctions_list"
        Me.gpbFunctions_list.Size = New System.Drawing.Size(1247, 839)
        Me.gpbFunctions_list.TabIndex = 76
        Me.gpbFunctions_list.TabStop = False
        '
        'btnFunction_list_save
        '
        Me.btnFunction_list_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFunction_list_save.Location = New System.Drawing.Point(1051, 361)
        Me.btnFunction_list_save.Name = "btnFunction_list_save"
        Me.btnFunction_list_save.Size = New System.Drawing.Size(190, 80)
        Me.btnFunction_list_save.TabIndex = 71
        Me.btnFunction_list_save.Text = "Välj"
        '
        'btnFunction_list_cancel
        '
        Me.btnFunction_list_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFunction_list_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFunction_list_cancel.Location = New System.Drawing.Point(1051, 753)
        Me.btnFunction_list_cancel.Name = "btnFunction_list_cancel"
        Me.btnFunction_list_cancel.Size = New System.Drawing.Size(189, 80)
        Me.btnFunction_list_cancel.TabIndex = 70
        Me.btnFunction_list_cancel.Text = "Avbryt"
        '
        'btnFunction_list_down
        '
        Me.btnFunction_list_down.Enabled = False
        Me.btnFunction_list_down.Image = CType(resources.GetObject("btnFunction_list_down.Image"), System.Drawing.Image)
        Me.btnFunction_list_down.Location = New System.Drawing.Point(928, 770)
        Me.btnFunction_list_down.Name = "btnFunction_list_down"
        Me.btnFunction_list_down.Size = New System.Drawing.Size(96, 48)
        Me.btnFunction_list_down.TabIndex = 69
        '
        'btnFunction_list_up
        '
        Me.btnFunction_list_up.Image = CType(resources.GetObject("btnFunction_list_up.Image"), System.Drawing.Image)
        Me.btnFunction_list_up.Location = New System.Drawing.Point(928, 58)
        Me.btnFunction_list_up.Name = "btnFunction_list_up"
        Me.btnFunction_list_up.Size = New System.Drawing.Size(96, 48)
        Me.btnFunction_list_up.TabIndex = 68
        '
        'lblFunctions_list_choose
        '
        Me.lblFunctions_list_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFunctions_list_choose.Location = New System.Drawing.Point(7, 16)
        Me.lblFunctions_list_choose.Name = "lblFunctions_list_choose"
        Me.lblFunctions_list_choose.Size = New System.Drawing.Size(416, 28)
        Me.lblFunctions_list_choose.TabIndex = 16
        Me.lblFunctions_list_choose.Text = "Välj funktion"
        '
        'lstFunction_list
        '
        Me.lstFunction_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFunction_list.ItemHeight = 42
        Me.lstFunction_list.Items.AddRange(New Object() {"Registrera paletter", "Utmatning paletter", "Inmatning kuts - nytt material", "Visa varningar [Robotcell/Cover]"})
        Me.lstFunction_list.Location = New System.Drawing.Point(12, 58)
        Me.lstFunction_list.Name = "lstFunction_list"
        Me.lstFunction_list.Size = New System.Drawing.Size(1012, 760)
        Me.lstFunction_list.TabIndex = 15
        '
        'gpbFunctions_list_head
        '
        Me.gpbFunctions_list_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbFunctions_list_head.Controls.Add(Me.picFunctions_list)
        Me.gpbFunctions_list_head.Controls.Add(Me.lblFunctions_list_head)
        Me.gpbFunctions_list_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbFunctions_list_head.Name = "gpbFunctions_list_head"
        Me.gpbFunctions_list_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbFunctions_list_head.TabIndex = 75
        Me.gpbFunctions_list_head.TabStop = False
        '
        'picFunctions_list
        '
        Me.picFunctions_list.Image = CType(resources.GetObject("picFunctions_list.Image"), System.Drawing.Image)
        Me.picFunctions_list.Location = New System.Drawing.Point(5, 10)
        Me.picFunctions_list.Name = "picFunctions_list"
        Me.picFunctions_list.Size = New System.Drawing.Size(30, 28)
        Me.picFunctions_list.TabIndex = 1
        Me.picFunctions_list.TabStop = False
        '
        'lblFunctions_list_head
        '
        Me.lblFunctions_list_head.AutoSize = True
        Me.lblFunctions_list_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFunctions_list_head.Location = New System.Drawing.Point(34, 12)
        Me.lblFunctions_list_head.Name = "lblFunctions_list_head"
        Me.lblFunctions_list_head.Size = New System.Drawing.Size(114, 25)
        Me.lblFunctions_list_head.TabIndex = 0
        Me.lblFunctions_list_head.Text = "Funktioner"
        '
        'tabpRegister_palette
        '
        Me.tabpRegister_palette.Controls.Add(Me.lvDemand)
        Me.tabpRegister_palette.Controls.Add(Me.btnRegister_palette_RunConvIn)
        Me.tabpRegister_palette.Controls.Add(Me.btnRegister_palette_StepConvIn)
        Me.tabpRegister_palette.Controls.Add(Me.Label1)
        Me.tabpRegister_palette.Controls.Add(Me.btnRegister_palette_show)
        Me.tabpRegister_palette.Controls.Add(Me.btnRegister_palette_register)
        Me.tabpRegister_palette.Controls.Add(Me.gpbRegister_palette_status)
        Me.tabpRegister_palette.Controls.Add(Me.gpbRegister_palette_chosen_palettes)
        Me.tabpRegister_palette.Controls.Add(Me.btnRegister_palette_choose)
        Me.tabpRegister_palette.Controls.Add(Me.gpbRegister_palette_choose)
        Me.tabpRegister_palette.Controls.Add(Me.gpbRegister_palette_head)
        Me.tabpRegister_palette.Location = New System.Drawing.Point(4, 22)
        Me.tabpRegister_palette.Name = "tabpRegister_palette"
        Me.tabpRegister_palette.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpRegister_palette.Size = New System.Drawing.Size(1257, 887)
        Me.tabpRegister_palette.TabIndex = 14
        Me.tabpRegister_palette.Text = "Register palette"
        Me.tabpRegister_palette.UseVisualStyleBackColor = True
        '
        'lvDemand
        '
        Me.lvDemand.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvDemand.Location = New System.Drawing.Point(1047, 57)
        Me.lvDemand.MultiSelect = False
        Me.lvDemand.Name = "lvDemand"
        Me.lvDemand.Size = New System.Drawing.Size(203, 199)
        Me.lvDemand.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.lvDemand.TabIndex = 88
        Me.lvDemand.UseCompatibleStateImageBehavior = False
        Me.lvDemand.View = System.Windows.Forms.View.Details
        '
        'btnRegister_palette_RunConvIn
        '
        Me.btnRegister_palette_RunConvIn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRegister_palette_RunConvIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister_palette_RunConvIn.Location = New System.Drawing.Point(1047, 557)
        Me.btnRegister_palette_RunConvIn.Name = "btnRegister_palette_RunConvIn"
        Me.btnRegister_palette_RunConvIn.Size = New System.Drawing.Size(203, 85)
        Me.btnRegister_palette_RunConvIn.TabIndex = 87
        Me.btnRegister_palette_RunConvIn.Text = "Kör inbana"
        '
        'btnRegister_palette_StepConvIn
        '
        Me.btnRegister_palette_StepConvIn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRegister_palette_StepConvIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister_palette_StepConvIn.Location = New System.Drawing.Point(1047, 445)
        Me.btnRegister_palette_StepConvIn.Name = "btnRegister_palette_StepConvIn"
        Me.btnRegister_palette_StepConvIn.Size = New System.Drawing.Size(203, 85)
        Me.btnRegister_palette_StepConvIn.TabIndex = 86
        Me.btnRegister_palette_StepConvIn.Text = "Stega inbana"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1087, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Label1"
        Me.Label1.UseMnemonic = False
        '
        'btnRegister_palette_show
        '
        Me.btnRegister_palette_show.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRegister_palette_show.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister_palette_show.Location = New System.Drawing.Point(1047, 807)
        Me.btnRegister_palette_show.Name = "btnRegister_palette_show"
        Me.btnRegister_palette_show.Size = New System.Drawing.Size(203, 64)
        Me.btnRegister_palette_show.TabIndex = 84
        Me.btnRegister_palette_show.Text = "Visa"
        '
        'btnRegister_palette_register
        '
        Me.btnRegister_palette_register.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRegister_palette_register.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister_palette_register.Location = New System.Drawing.Point(1047, 700)
        Me.btnRegister_palette_register.Name = "btnRegister_palette_register"
        Me.btnRegister_palette_register.Size = New System.Drawing.Size(203, 75)
        Me.btnRegister_palette_register.TabIndex = 83
        Me.btnRegister_palette_register.Text = "Registrera"
        '
        'gpbRegister_palette_status
        '
        Me.gpbRegister_palette_status.BackColor = System.Drawing.Color.Transparent
        Me.gpbRegister_palette_status.Controls.Add(Me.lblRegister_palette_status)
        Me.gpbRegister_palette_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbRegister_palette_status.Location = New System.Drawing.Point(3, 794)
        Me.gpbRegister_palette_status.Name = "gpbRegister_palette_status"
        Me.gpbRegister_palette_status.Size = New System.Drawing.Size(1026, 87)
        Me.gpbRegister_palette_status.TabIndex = 82
        Me.gpbRegister_palette_status.TabStop = False
        Me.gpbRegister_palette_status.Text = "Status"
        '
        'lblRegister_palette_status
        '
        Me.lblRegister_palette_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister_palette_status.Location = New System.Drawing.Point(6, 19)
        Me.lblRegister_palette_status.Name = "lblRegister_palette_status"
        Me.lblRegister_palette_status.Size = New System.Drawing.Size(750, 58)
        Me.lblRegister_palette_status.TabIndex = 17
        Me.lblRegister_palette_status.Text = "Status"
        '
        'gpbRegister_palette_chosen_palettes
        '
        Me.gpbRegister_palette_chosen_palettes.BackColor = System.Drawing.Color.Transparent
        Me.gpbRegister_palette_chosen_palettes.Controls.Add(Me.lblRegister_palette_ID)
        Me.gpbRegister_palette_chosen_palettes.Controls.Add(Me.lblRegister_palette_type)
        Me.gpbRegister_palette_chosen_palettes.Controls.Add(Me.lblRegister_palette_ID_label)
        Me.gpbRegister_palette_chosen_palettes.Controls.Add(Me.lblRegister_palette_type_label)
        Me.gpbRegister_palette_chosen_palettes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbRegister_palette_chosen_palettes.Location = New System.Drawing.Point(3, 686)
        Me.gpbRegister_palette_chosen_palettes.Name = "gpbRegister_palette_chosen_palettes"
        Me.gpbRegister_palette_chosen_palettes.Size = New System.Drawing.Size(1026, 101)
        Me.gpbRegister_palette_chosen_palettes.TabIndex = 81
        Me.gpbRegister_palette_chosen_palettes.TabStop = False
        Me.gpbRegister_palette_chosen_palettes.Text = "Aktuell typ/palett"
        '
        'lblRegister_palette_ID
        '
        Me.lblRegister_palette_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister_palette_ID.Location = New System.Drawing.Point(107, 61)
        Me.lblRegister_palette_ID.Name = "lblRegister_palette_ID"
        Me.lblRegister_palette_ID.Size = New System.Drawing.Size(606, 28)
        Me.lblRegister_palette_ID.TabIndex = 20
        Me.lblRegister_palette_ID.Text = "-"
        '
        'lblRegister_palette_type
        '
        Me.lblRegister_palette_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister_palette_type.Location = New System.Drawing.Point(107, 23)
        Me.lblRegister_palette_type.Name = "lblRegister_palette_type"
        Me.lblRegister_palette_type.Size = New System.Drawing.Size(606, 28)
        Me.lblRegister_palette_type.TabIndex = 19
        Me.lblRegister_palette_type.Text = "-"
        '
        'lblRegister_palette_ID_label
        '
        Me.lblRegister_palette_ID_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister_palette_ID_label.Location = New System.Drawing.Point(7, 61)
        Me.lblRegister_palette_ID_label.Name = "lblRegister_palette_ID_label"
        Me.lblRegister_palette_ID_label.Size = New System.Drawing.Size(71, 28)
        Me.lblRegister_palette_ID_label.TabIndex = 18
        Me.lblRegister_palette_ID_label.Text = "ID"
        '
        'lblRegister_palette_type_label
        '
        Me.lblRegister_palette_type_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister_palette_type_label.Location = New System.Drawing.Point(7, 23)
        Me.lblRegister_palette_type_label.Name = "lblRegister_palette_type_label"
        Me.lblRegister_palette_type_label.Size = New System.Drawing.Size(71, 28)
        Me.lblRegister_palette_type_label.TabIndex = 17
        Me.lblRegister_palette_type_label.Text = "Typ"
        '
        'btnRegister_palette_choose
        '
        Me.btnRegister_palette_choose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRegister_palette_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister_palette_choose.Location = New System.Drawing.Point(1047, 289)
        Me.btnRegister_palette_choose.Name = "btnRegister_palette_choose"
        Me.btnRegister_palette_choose.Size = New System.Drawing.Size(203, 85)
        Me.btnRegister_palette_choose.TabIndex = 80
        Me.btnRegister_palette_choose.Text = "Välj typ"
        '
        'gpbRegister_palette_choose
        '
        Me.gpbRegister_palette_choose.BackColor = System.Drawing.Color.Transparent
        Me.gpbRegister_palette_choose.Controls.Add(Me.btnRegister_palette_down)
        Me.gpbRegister_palette_choose.Controls.Add(Me.btnRegister_palette_up)
        Me.gpbRegister_palette_choose.Controls.Add(Me.lstRegister_palette)
        Me.gpbRegister_palette_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbRegister_palette_choose.Location = New System.Drawing.Point(4, 47)
        Me.gpbRegister_palette_choose.Name = "gpbRegister_palette_choose"
        Me.gpbRegister_palette_choose.Size = New System.Drawing.Size(1025, 633)
        Me.gpbRegister_palette_choose.TabIndex = 79
        Me.gpbRegister_palette_choose.TabStop = False
        Me.gpbRegister_palette_choose.Text = "Välj typ av palett"
        '
        'btnRegister_palette_down
        '
        Me.btnRegister_palette_down.Enabled = False
        Me.btnRegister_palette_down.Image = CType(resources.GetObject("btnRegister_palette_down.Image"), System.Drawing.Image)
        Me.btnRegister_palette_down.Location = New System.Drawing.Point(902, 578)
        Me.btnRegister_palette_down.Name = "btnRegister_palette_down"
        Me.btnRegister_palette_down.Size = New System.Drawing.Size(96, 48)
        Me.btnRegister_palette_down.TabIndex = 69
        '
        'btnRegister_palette_up
        '
        Me.btnRegister_palette_up.Image = CType(resources.GetObject("btnRegister_palette_up.Image"), System.Drawing.Image)
        Me.btnRegister_palette_up.Location = New System.Drawing.Point(902, 28)
        Me.btnRegister_palette_up.Name = "btnRegister_palette_up"
        Me.btnRegister_palette_up.Size = New System.Drawing.Size(96, 48)
        Me.btnRegister_palette_up.TabIndex = 68
        '
        'lstRegister_palette
        '
        Me.lstRegister_palette.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRegister_palette.ItemHeight = 33
        Me.lstRegister_palette.Location = New System.Drawing.Point(6, 28)
        Me.lstRegister_palette.Name = "lstRegister_palette"
        Me.lstRegister_palette.Size = New System.Drawing.Size(992, 598)
        Me.lstRegister_palette.TabIndex = 15
        '
        'gpbRegister_palette_head
        '
        Me.gpbRegister_palette_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbRegister_palette_head.Controls.Add(Me.picRegister_palette)
        Me.gpbRegister_palette_head.Controls.Add(Me.lblRegister_palette_head)
        Me.gpbRegister_palette_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbRegister_palette_head.Name = "gpbRegister_palette_head"
        Me.gpbRegister_palette_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbRegister_palette_head.TabIndex = 78
        Me.gpbRegister_palette_head.TabStop = False
        '
        'picRegister_palette
        '
        Me.picRegister_palette.Image = CType(resources.GetObject("picRegister_palette.Image"), System.Drawing.Image)
        Me.picRegister_palette.Location = New System.Drawing.Point(5, 10)
        Me.picRegister_palette.Name = "picRegister_palette"
        Me.picRegister_palette.Size = New System.Drawing.Size(30, 25)
        Me.picRegister_palette.TabIndex = 74
        Me.picRegister_palette.TabStop = False
        '
        'lblRegister_palette_head
        '
        Me.lblRegister_palette_head.AutoSize = True
        Me.lblRegister_palette_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister_palette_head.Location = New System.Drawing.Point(34, 12)
        Me.lblRegister_palette_head.Name = "lblRegister_palette_head"
        Me.lblRegister_palette_head.Size = New System.Drawing.Size(169, 25)
        Me.lblRegister_palette_head.TabIndex = 0
        Me.lblRegister_palette_head.Text = "Registrera palett"
        '
        'tabpEject_palette
        '
        Me.tabpEject_palette.Controls.Add(Me.btnMarkPaletteAsOut)
        Me.tabpEject_palette.Controls.Add(Me.btnRunConveyorOut)
        Me.tabpEject_palette.Controls.Add(Me.btnStepConvOut)
        Me.tabpEject_palette.Controls.Add(Me.btnEject_palette_history)
        Me.tabpEject_palette.Controls.Add(Me.btnEject_palette_print)
        Me.tabpEject_palette.Controls.Add(Me.gpbEject_palette_message)
        Me.tabpEject_palette.Controls.Add(Me.gpbEject_palette)
        Me.tabpEject_palette.Controls.Add(Me.gpbEject_palette_head)
        Me.tabpEject_palette.Location = New System.Drawing.Point(4, 22)
        Me.tabpEject_palette.Name = "tabpEject_palette"
        Me.tabpEject_palette.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpEject_palette.Size = New System.Drawing.Size(1257, 887)
        Me.tabpEject_palette.TabIndex = 29
        Me.tabpEject_palette.Text = "Eject palette"
        Me.tabpEject_palette.UseVisualStyleBackColor = True
        '
        'btnMarkPaletteAsOut
        '
        Me.btnMarkPaletteAsOut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMarkPaletteAsOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarkPaletteAsOut.Location = New System.Drawing.Point(1041, 797)
        Me.btnMarkPaletteAsOut.Name = "btnMarkPaletteAsOut"
        Me.btnMarkPaletteAsOut.Size = New System.Drawing.Size(203, 75)
        Me.btnMarkPaletteAsOut.TabIndex = 88
        Me.btnMarkPaletteAsOut.Text = "Markera palett UT"
        '
        'btnRunConveyorOut
        '
        Me.btnRunConveyorOut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRunConveyorOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRunConveyorOut.Location = New System.Drawing.Point(739, 797)
        Me.btnRunConveyorOut.Name = "btnRunConveyorOut"
        Me.btnRunConveyorOut.Size = New System.Drawing.Size(203, 75)
        Me.btnRunConveyorOut.TabIndex = 87
        Me.btnRunConveyorOut.Text = "Kör utbana"
        '
        'btnStepConvOut
        '
        Me.btnStepConvOut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStepConvOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStepConvOut.Location = New System.Drawing.Point(530, 797)
        Me.btnStepConvOut.Name = "btnStepConvOut"
        Me.btnStepConvOut.Size = New System.Drawing.Size(203, 75)
        Me.btnStepConvOut.TabIndex = 86
        Me.btnStepConvOut.Text = "Stega utbana"
        '
        'btnEject_palette_history
        '
        Me.btnEject_palette_history.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnEject_palette_history.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEject_palette_history.Location = New System.Drawing.Point(235, 797)
        Me.btnEject_palette_history.Name = "btnEject_palette_history"
        Me.btnEject_palette_history.Size = New System.Drawing.Size(203, 75)
        Me.btnEject_palette_history.TabIndex = 85
        Me.btnEject_palette_history.Text = "Historik"
        '
        'btnEject_palette_print
        '
        Me.btnEject_palette_print.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnEject_palette_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEject_palette_print.Location = New System.Drawing.Point(15, 797)
        Me.btnEject_palette_print.Name = "btnEject_palette_print"
        Me.btnEject_palette_print.Size = New System.Drawing.Size(203, 75)
        Me.btnEject_palette_print.TabIndex = 84
        Me.btnEject_palette_print.Text = "Skriv följekort"
        '
        'gpbEject_palette_message
        '
        Me.gpbEject_palette_message.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_message.Controls.Add(Me.lblEject_palette_message)
        Me.gpbEject_palette_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_message.Location = New System.Drawing.Point(3, 644)
        Me.gpbEject_palette_message.Name = "gpbEject_palette_message"
        Me.gpbEject_palette_message.Size = New System.Drawing.Size(1247, 129)
        Me.gpbEject_palette_message.TabIndex = 83
        Me.gpbEject_palette_message.TabStop = False
        Me.gpbEject_palette_message.Text = "Status"
        '
        'lblEject_palette_message
        '
        Me.lblEject_palette_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_message.Location = New System.Drawing.Point(6, 25)
        Me.lblEject_palette_message.Name = "lblEject_palette_message"
        Me.lblEject_palette_message.Size = New System.Drawing.Size(1235, 94)
        Me.lblEject_palette_message.TabIndex = 17
        Me.lblEject_palette_message.Text = "Message"
        '
        'gpbEject_palette
        '
        Me.gpbEject_palette.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette.Controls.Add(Me.lblEject_palette_latest_reading)
        Me.gpbEject_palette.Controls.Add(Me.lblEject_palette_id)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_to_no)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_operation)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_to_resource)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_from_machine)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_melt_batch)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_number)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_part)
        Me.gpbEject_palette.Controls.Add(Me.gpbEject_palette_type)
        Me.gpbEject_palette.Location = New System.Drawing.Point(3, 44)
        Me.gpbEject_palette.Name = "gpbEject_palette"
        Me.gpbEject_palette.Size = New System.Drawing.Size(1247, 594)
        Me.gpbEject_palette.TabIndex = 80
        Me.gpbEject_palette.TabStop = False
        '
        'lblEject_palette_latest_reading
        '
        Me.lblEject_palette_latest_reading.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_latest_reading.Location = New System.Drawing.Point(6, 515)
        Me.lblEject_palette_latest_reading.Name = "lblEject_palette_latest_reading"
        Me.lblEject_palette_latest_reading.Size = New System.Drawing.Size(606, 28)
        Me.lblEject_palette_latest_reading.TabIndex = 93
        Me.lblEject_palette_latest_reading.Text = "-"
        '
        'lblEject_palette_id
        '
        Me.lblEject_palette_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_id.Location = New System.Drawing.Point(6, 553)
        Me.lblEject_palette_id.Name = "lblEject_palette_id"
        Me.lblEject_palette_id.Size = New System.Drawing.Size(606, 28)
        Me.lblEject_palette_id.TabIndex = 92
        Me.lblEject_palette_id.Text = "-"
        '
        'gpbEject_palette_to_no
        '
        Me.gpbEject_palette_to_no.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_to_no.Controls.Add(Me.lblEject_palette_to_no)
        Me.gpbEject_palette_to_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_to_no.Location = New System.Drawing.Point(828, 185)
        Me.gpbEject_palette_to_no.Name = "gpbEject_palette_to_no"
        Me.gpbEject_palette_to_no.Size = New System.Drawing.Size(144, 65)
        Me.gpbEject_palette_to_no.TabIndex = 91
        Me.gpbEject_palette_to_no.TabStop = False
        Me.gpbEject_palette_to_no.Text = "TO-nr"
        '
        'lblEject_palette_to_no
        '
        Me.lblEject_palette_to_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_to_no.Location = New System.Drawing.Point(6, 25)
        Me.lblEject_palette_to_no.Name = "lblEject_palette_to_no"
        Me.lblEject_palette_to_no.Size = New System.Drawing.Size(124, 26)
        Me.lblEject_palette_to_no.TabIndex = 17
        Me.lblEject_palette_to_no.Text = "TO-nr"
        '
        'gpbEject_palette_operation
        '
        Me.gpbEject_palette_operation.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_operation.Controls.Add(Me.lblEject_palette_operation)
        Me.gpbEject_palette_operation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_operation.Location = New System.Drawing.Point(194, 185)
        Me.gpbEject_palette_operation.Name = "gpbEject_palette_operation"
        Me.gpbEject_palette_operation.Size = New System.Drawing.Size(611, 65)
        Me.gpbEject_palette_operation.TabIndex = 90
        Me.gpbEject_palette_operation.TabStop = False
        Me.gpbEject_palette_operation.Text = "Operation"
        '
        'lblEject_palette_operation
        '
        Me.lblEject_palette_operation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_operation.Location = New System.Drawing.Point(6, 25)
        Me.lblEject_palette_operation.Name = "lblEject_palette_operation"
        Me.lblEject_palette_operation.Size = New System.Drawing.Size(599, 26)
        Me.lblEject_palette_operation.TabIndex = 17
        Me.lblEject_palette_operation.Text = "Operation"
        '
        'gpbEject_palette_to_resource
        '
        Me.gpbEject_palette_to_resource.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_to_resource.Controls.Add(Me.lblEject_palette_to_resource)
        Me.gpbEject_palette_to_resource.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_to_resource.Location = New System.Drawing.Point(12, 185)
        Me.gpbEject_palette_to_resource.Name = "gpbEject_palette_to_resource"
        Me.gpbEject_palette_to_resource.Size = New System.Drawing.Size(166, 65)
        Me.gpbEject_palette_to_resource.TabIndex = 89
        Me.gpbEject_palette_to_resource.TabStop = False
        Me.gpbEject_palette_to_resource.Text = "Till resurs"
        '
        'lblEject_palette_to_resource
        '
        Me.lblEject_palette_to_resource.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_to_resource.Location = New System.Drawing.Point(6, 25)
        Me.lblEject_palette_to_resource.Name = "lblEject_palette_to_resource"
        Me.lblEject_palette_to_resource.Size = New System.Drawing.Size(124, 26)
        Me.lblEject_palette_to_resource.TabIndex = 17
        Me.lblEject_palette_to_resource.Text = "Till resurs"
        '
        'gpbEject_palette_from_machine
        '
        Me.gpbEject_palette_from_machine.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_from_machine.Controls.Add(Me.lblEject_palette_from_machine)
        Me.gpbEject_palette_from_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_from_machine.Location = New System.Drawing.Point(828, 102)
        Me.gpbEject_palette_from_machine.Name = "gpbEject_palette_from_machine"
        Me.gpbEject_palette_from_machine.Size = New System.Drawing.Size(144, 65)
        Me.gpbEject_palette_from_machine.TabIndex = 88
        Me.gpbEject_palette_from_machine.TabStop = False
        Me.gpbEject_palette_from_machine.Text = "Från maskin"
        '
        'lblEject_palette_from_machine
        '
        Me.lblEject_palette_from_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_from_machine.Location = New System.Drawing.Point(6, 25)
        Me.lblEject_palette_from_machine.Name = "lblEject_palette_from_machine"
        Me.lblEject_palette_from_machine.Size = New System.Drawing.Size(124, 26)
        Me.lblEject_palette_from_machine.TabIndex = 17
        Me.lblEject_palette_from_machine.Text = "Från maskin"
        '
        'gpbEject_palette_melt_batch
        '
        Me.gpbEject_palette_melt_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_melt_batch.Controls.Add(Me.lblEject_palette_melt_batch)
        Me.gpbEject_palette_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_melt_batch.Location = New System.Drawing.Point(12, 102)
        Me.gpbEject_palette_melt_batch.Name = "gpbEject_palette_melt_batch"
        Me.gpbEject_palette_melt_batch.Size = New System.Drawing.Size(793, 65)
        Me.gpbEject_palette_melt_batch.TabIndex = 87
        Me.gpbEject_palette_melt_batch.TabStop = False
        Me.gpbEject_palette_melt_batch.Text = "Smältbatch"
        '
        'lblEject_palette_melt_batch
        '
        Me.lblEject_palette_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_melt_batch.Location = New System.Drawing.Point(6, 25)
        Me.lblEject_palette_melt_batch.Name = "lblEject_palette_melt_batch"
        Me.lblEject_palette_melt_batch.Size = New System.Drawing.Size(753, 26)
        Me.lblEject_palette_melt_batch.TabIndex = 17
        Me.lblEject_palette_melt_batch.Text = "Smältbatch"
        '
        'gpbEject_palette_number
        '
        Me.gpbEject_palette_number.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_number.Controls.Add(Me.lblEject_palette_number)
        Me.gpbEject_palette_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_number.Location = New System.Drawing.Point(828, 15)
        Me.gpbEject_palette_number.Name = "gpbEject_palette_number"
        Me.gpbEject_palette_number.Size = New System.Drawing.Size(150, 65)
        Me.gpbEject_palette_number.TabIndex = 86
        Me.gpbEject_palette_number.TabStop = False
        Me.gpbEject_palette_number.Text = "Antal"
        '
        'lblEject_palette_number
        '
        Me.lblEject_palette_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_number.Location = New System.Drawing.Point(8, 26)
        Me.lblEject_palette_number.Name = "lblEject_palette_number"
        Me.lblEject_palette_number.Size = New System.Drawing.Size(124, 26)
        Me.lblEject_palette_number.TabIndex = 17
        Me.lblEject_palette_number.Text = "Antal"
        '
        'gpbEject_palette_part
        '
        Me.gpbEject_palette_part.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_part.Controls.Add(Me.lblEject_palette_part)
        Me.gpbEject_palette_part.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_part.Location = New System.Drawing.Point(194, 15)
        Me.gpbEject_palette_part.Name = "gpbEject_palette_part"
        Me.gpbEject_palette_part.Size = New System.Drawing.Size(611, 65)
        Me.gpbEject_palette_part.TabIndex = 85
        Me.gpbEject_palette_part.TabStop = False
        Me.gpbEject_palette_part.Text = "Artikel"
        '
        'lblEject_palette_part
        '
        Me.lblEject_palette_part.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_part.Location = New System.Drawing.Point(6, 26)
        Me.lblEject_palette_part.Name = "lblEject_palette_part"
        Me.lblEject_palette_part.Size = New System.Drawing.Size(597, 26)
        Me.lblEject_palette_part.TabIndex = 17
        Me.lblEject_palette_part.Text = "Artikel"
        '
        'gpbEject_palette_type
        '
        Me.gpbEject_palette_type.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_type.Controls.Add(Me.lblEject_palette_type)
        Me.gpbEject_palette_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbEject_palette_type.Location = New System.Drawing.Point(10, 15)
        Me.gpbEject_palette_type.Name = "gpbEject_palette_type"
        Me.gpbEject_palette_type.Size = New System.Drawing.Size(168, 65)
        Me.gpbEject_palette_type.TabIndex = 84
        Me.gpbEject_palette_type.TabStop = False
        Me.gpbEject_palette_type.Text = "Typ"
        '
        'lblEject_palette_type
        '
        Me.lblEject_palette_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_type.Location = New System.Drawing.Point(8, 26)
        Me.lblEject_palette_type.Name = "lblEject_palette_type"
        Me.lblEject_palette_type.Size = New System.Drawing.Size(150, 26)
        Me.lblEject_palette_type.TabIndex = 17
        Me.lblEject_palette_type.Text = "Typ"
        '
        'gpbEject_palette_head
        '
        Me.gpbEject_palette_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbEject_palette_head.Controls.Add(Me.picEject_palette)
        Me.gpbEject_palette_head.Controls.Add(Me.lblEject_palette_head)
        Me.gpbEject_palette_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbEject_palette_head.Name = "gpbEject_palette_head"
        Me.gpbEject_palette_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbEject_palette_head.TabIndex = 79
        Me.gpbEject_palette_head.TabStop = False
        '
        'picEject_palette
        '
        Me.picEject_palette.Image = CType(resources.GetObject("picEject_palette.Image"), System.Drawing.Image)
        Me.picEject_palette.Location = New System.Drawing.Point(5, 10)
        Me.picEject_palette.Name = "picEject_palette"
        Me.picEject_palette.Size = New System.Drawing.Size(30, 25)
        Me.picEject_palette.TabIndex = 74
        Me.picEject_palette.TabStop = False
        '
        'lblEject_palette_head
        '
        Me.lblEject_palette_head.AutoSize = True
        Me.lblEject_palette_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEject_palette_head.Location = New System.Drawing.Point(34, 12)
        Me.lblEject_palette_head.Name = "lblEject_palette_head"
        Me.lblEject_palette_head.Size = New System.Drawing.Size(168, 25)
        Me.lblEject_palette_head.TabIndex = 0
        Me.lblEject_palette_head.Text = "Utmatning palett"
        '
        'tabpPalette_history
        '
        Me.tabpPalette_history.Controls.Add(Me.btnPalette_history_cancel)
        Me.tabpPalette_history.Controls.Add(Me.gpbPalette_history)
        Me.tabpPalette_history.Controls.Add(Me.gpbPalette_history_head)
        Me.tabpPalette_history.Location = New System.Drawing.Point(4, 22)
        Me.tabpPalette_history.Name = "tabpPalette_history"
        Me.tabpPalette_history.Size = New System.Drawing.Size(1257, 887)
        Me.tabpPalette_history.TabIndex = 30
        Me.tabpPalette_history.Text = "Palette history"
        Me.tabpPalette_history.UseVisualStyleBackColor = True
        '
        'btnPalette_history_cancel
        '
        Me.btnPalette_history_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPalette_history_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPalette_history_cancel.Location = New System.Drawing.Point(1108, 836)
        Me.btnPalette_history_cancel.Name = "btnPalette_history_cancel"
        Me.btnPalette_history_cancel.Size = New System.Drawing.Size(142, 48)
        Me.btnPalette_history_cancel.TabIndex = 82
        Me.btnPalette_history_cancel.Text = "Avbryt"
        '
        'gpbPalette_history
        '
        Me.gpbPalette_history.BackColor = System.Drawing.Color.Transparent
        Me.gpbPalette_history.Controls.Add(Me.btnPalette_history_scroll_down)
        Me.gpbPalette_history.Controls.Add(Me.btnPalette_history_scroll_up)
        Me.gpbPalette_history.Controls.Add(Me.dgvPalette_history)
        Me.gpbPalette_history.Location = New System.Drawing.Point(4, 44)
        Me.gpbPalette_history.Name = "gpbPalette_history"
        Me.gpbPalette_history.Size = New System.Drawing.Size(1098, 838)
        Me.gpbPalette_history.TabIndex = 81
        Me.gpbPalette_history.TabStop = False
        '
        'btnPalette_history_scroll_down
        '
        Me.btnPalette_history_scroll_down.Enabled = False
        Me.btnPalette_history_scroll_down.Image = CType(resources.GetObject("btnPalette_history_scroll_down.Image"), System.Drawing.Image)
        Me.btnPalette_history_scroll_down.Location = New System.Drawing.Point(996, 784)
        Me.btnPalette_history_scroll_down.Name = "btnPalette_history_scroll_down"
        Me.btnPalette_history_scroll_down.Size = New System.Drawing.Size(96, 48)
        Me.btnPalette_history_scroll_down.TabIndex = 175
        '
        'btnPalette_history_scroll_up
        '
        Me.btnPalette_history_scroll_up.Image = CType(resources.GetObject("btnPalette_history_scroll_up.Image"), System.Drawing.Image)
        Me.btnPalette_history_scroll_up.Location = New System.Drawing.Point(996, 15)
        Me.btnPalette_history_scroll_up.Name = "btnPalette_history_scroll_up"
        Me.btnPalette_history_scroll_up.Size = New System.Drawing.Size(96, 48)
        Me.btnPalette_history_scroll_up.TabIndex = 174
        '
        'dgvPalette_history
        '
        Me.dgvPalette_history.AllowUserToAddRows = False
        Me.dgvPalette_history.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPalette_history.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPalette_history.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_history.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPalette_history.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPalette_history.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvPalette_history.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPalette_history.Location = New System.Drawing.Point(6, 15)
        Me.dgvPalette_history.MultiSelect = False
        Me.dgvPalette_history.Name = "dgvPalette_history"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_history.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvPalette_history.RowHeadersVisible = False
        Me.dgvPalette_history.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPalette_history.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPalette_history.Size = New System.Drawing.Size(1086, 817)
        Me.dgvPalette_history.TabIndex = 173
        Me.dgvPalette_history.TabStop = False
        '
        'gpbPalette_history_head
        '
        Me.gpbPalette_history_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPalette_history_head.Controls.Add(Me.picPalette_history)
        Me.gpbPalette_history_head.Controls.Add(Me.lblPalette_history_head)
        Me.gpbPalette_history_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbPalette_history_head.Name = "gpbPalette_history_head"
        Me.gpbPalette_history_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbPalette_history_head.TabIndex = 80
        Me.gpbPalette_history_head.TabStop = False
        '
        'picPalette_history
        '
        Me.picPalette_history.Image = CType(resources.GetObject("picPalette_history.Image"), System.Drawing.Image)
        Me.picPalette_history.Location = New System.Drawing.Point(5, 10)
        Me.picPalette_history.Name = "picPalette_history"
        Me.picPalette_history.Size = New System.Drawing.Size(30, 25)
        Me.picPalette_history.TabIndex = 74
        Me.picPalette_history.TabStop = False
        '
        'lblPalette_history_head
        '
        Me.lblPalette_history_head.AutoSize = True
        Me.lblPalette_history_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_history_head.Location = New System.Drawing.Point(34, 12)
        Me.lblPalette_history_head.Name = "lblPalette_history_head"
        Me.lblPalette_history_head.Size = New System.Drawing.Size(143, 25)
        Me.lblPalette_history_head.TabIndex = 0
        Me.lblPalette_history_head.Text = "Historik palett"
        '
        'tabpInput_kuts_list
        '
        Me.tabpInput_kuts_list.Controls.Add(Me.gpbInput_kuts_list)
        Me.tabpInput_kuts_list.Controls.Add(Me.gpbInput_kuts_list_head)
        Me.tabpInput_kuts_list.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_kuts_list.Name = "tabpInput_kuts_list"
        Me.tabpInput_kuts_list.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInput_kuts_list.Size = New System.Drawing.Size(1257, 887)
        Me.tabpInput_kuts_list.TabIndex = 31
        Me.tabpInput_kuts_list.Text = "Input kuts list"
        Me.tabpInput_kuts_list.UseVisualStyleBackColor = True
        '
        'gpbInput_kuts_list
        '
        Me.gpbInput_kuts_list.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_list.Controls.Add(Me.btnInput_kuts_list_scroll_down)
        Me.gpbInput_kuts_list.Controls.Add(Me.btnInput_kuts_list_scroll_up)
        Me.gpbInput_kuts_list.Controls.Add(Me.btnInput_kuts_list_start)
        Me.gpbInput_kuts_list.Controls.Add(Me.dgvInput_kuts_list)
        Me.gpbInput_kuts_list.Location = New System.Drawing.Point(3, 44)
        Me.gpbInput_kuts_list.Name = "gpbInput_kuts_list"
        Me.gpbInput_kuts_list.Size = New System.Drawing.Size(1247, 837)
        Me.gpbInput_kuts_list.TabIndex = 82
        Me.gpbInput_kuts_list.TabStop = False
        '
        'btnInput_kuts_list_scroll_down
        '
        Me.btnInput_kuts_list_scroll_down.Enabled = False
        Me.btnInput_kuts_list_scroll_down.Image = CType(resources.GetObject("btnInput_kuts_list_scroll_down.Image"), System.Drawing.Image)
        Me.btnInput_kuts_list_scroll_down.Location = New System.Drawing.Point(996, 783)
        Me.btnInput_kuts_list_scroll_down.Name = "btnInput_kuts_list_scroll_down"
        Me.btnInput_kuts_list_scroll_down.Size = New System.Drawing.Size(96, 48)
        Me.btnInput_kuts_list_scroll_down.TabIndex = 178
        '
        'btnInput_kuts_list_scroll_up
        '
        Me.btnInput_kuts_list_scroll_up.Image = CType(resources.GetObject("btnInput_kuts_list_scroll_up.Image"), System.Drawing.Image)
        Me.btnInput_kuts_list_scroll_up.Location = New System.Drawing.Point(996, 19)
        Me.btnInput_kuts_list_scroll_up.Name = "btnInput_kuts_list_scroll_up"
        Me.btnInput_kuts_list_scroll_up.Size = New System.Drawing.Size(96, 48)
        Me.btnInput_kuts_list_scroll_up.TabIndex = 177
        '
        'btnInput_kuts_list_start
        '
        Me.btnInput_kuts_list_start.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_list_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_list_start.Location = New System.Drawing.Point(1098, 345)
        Me.btnInput_kuts_list_start.Name = "btnInput_kuts_list_start"
        Me.btnInput_kuts_list_start.Size = New System.Drawing.Size(142, 48)
        Me.btnInput_kuts_list_start.TabIndex = 176
        Me.btnInput_kuts_list_start.Text = "Starta"
        '
        'dgvInput_kuts_list
        '
        Me.dgvInput_kuts_list.AllowUserToAddRows = False
        Me.dgvInput_kuts_list.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInput_kuts_list.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvInput_kuts_list.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInput_kuts_list.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvInput_kuts_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInput_kuts_list.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvInput_kuts_list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInput_kuts_list.Location = New System.Drawing.Point(6, 19)
        Me.dgvInput_kuts_list.MultiSelect = False
        Me.dgvInput_kuts_list.Name = "dgvInput_kuts_list"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInput_kuts_list.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvInput_kuts_list.RowHeadersVisible = False
        Me.dgvInput_kuts_list.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInput_kuts_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInput_kuts_list.Size = New System.Drawing.Size(1086, 812)
        Me.dgvInput_kuts_list.TabIndex = 174
        Me.dgvInput_kuts_list.TabStop = False
        '
        'gpbInput_kuts_list_head
        '
        Me.gpbInput_kuts_list_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_list_head.Controls.Add(Me.picInput_kuts_list)
        Me.gpbInput_kuts_list_head.Controls.Add(Me.lblInput_kuts_list_head)
        Me.gpbInput_kuts_list_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbInput_kuts_list_head.Name = "gpbInput_kuts_list_head"
        Me.gpbInput_kuts_list_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbInput_kuts_list_head.TabIndex = 81
        Me.gpbInput_kuts_list_head.TabStop = False
        '
        'picInput_kuts_list
        '
        Me.picInput_kuts_list.Image = CType(resources.GetObject("picInput_kuts_list.Image"), System.Drawing.Image)
        Me.picInput_kuts_list.Location = New System.Drawing.Point(5, 10)
        Me.picInput_kuts_list.Name = "picInput_kuts_list"
        Me.picInput_kuts_list.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_list.TabIndex = 74
        Me.picInput_kuts_list.TabStop = False
        '
        'lblInput_kuts_list_head
        '
        Me.lblInput_kuts_list_head.AutoSize = True
        Me.lblInput_kuts_list_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_list_head.Location = New System.Drawing.Point(34, 12)
        Me.lblInput_kuts_list_head.Name = "lblInput_kuts_list_head"
        Me.lblInput_kuts_list_head.Size = New System.Drawing.Size(289, 25)
        Me.lblInput_kuts_list_head.TabIndex = 0
        Me.lblInput_kuts_list_head.Text = "Inmatning kuts - nytt material"
        '
        'tabpInput_kuts_new_material_all
        '
        Me.tabpInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all)
        Me.tabpInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_head)
        Me.tabpInput_kuts_new_material_all.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_kuts_new_material_all.Name = "tabpInput_kuts_new_material_all"
        Me.tabpInput_kuts_new_material_all.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInput_kuts_new_material_all.Size = New System.Drawing.Size(1257, 887)
        Me.tabpInput_kuts_new_material_all.TabIndex = 32
        Me.tabpInput_kuts_new_material_all.Text = "Input kuts material all"
        Me.tabpInput_kuts_new_material_all.UseVisualStyleBackColor = True
        '
        'gpbInput_kuts_new_material_all
        '
        Me.gpbInput_kuts_new_material_all.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_scanned_text)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.btnInput_kuts_new_material_all_cancel)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.btnInput_kuts_new_material_all_start)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_qty)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_prod_batch)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_m_need)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_melt_batch)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_material)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_t_order)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_date)
        Me.gpbInput_kuts_new_material_all.Controls.Add(Me.gpbInput_kuts_new_material_all_order)
        Me.gpbInput_kuts_new_material_all.Location = New System.Drawing.Point(3, 44)
        Me.gpbInput_kuts_new_material_all.Name = "gpbInput_kuts_new_material_all"
        Me.gpbInput_kuts_new_material_all.Size = New System.Drawing.Size(1247, 837)
        Me.gpbInput_kuts_new_material_all.TabIndex = 83
        Me.gpbInput_kuts_new_material_all.TabStop = False
        '
        'gpbInput_kuts_new_material_all_scanned_text
        '
        Me.gpbInput_kuts_new_material_all_scanned_text.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_scanned_text.Controls.Add(Me.txtInput_kuts_new_material_all_scanned_text)
        Me.gpbInput_kuts_new_material_all_scanned_text.Controls.Add(Me.picInput_kuts_new_material_all_scanned_text)
        Me.gpbInput_kuts_new_material_all_scanned_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_scanned_text.Location = New System.Drawing.Point(627, 267)
        Me.gpbInput_kuts_new_material_all_scanned_text.Name = "gpbInput_kuts_new_material_all_scanned_text"
        Me.gpbInput_kuts_new_material_all_scanned_text.Size = New System.Drawing.Size(587, 65)
        Me.gpbInput_kuts_new_material_all_scanned_text.TabIndex = 179
        Me.gpbInput_kuts_new_material_all_scanned_text.TabStop = False
        Me.gpbInput_kuts_new_material_all_scanned_text.Text = "Scannad text"
        '
        'txtInput_kuts_new_material_all_scanned_text
        '
        Me.txtInput_kuts_new_material_all_scanned_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_all_scanned_text.Location = New System.Drawing.Point(54, 26)
        Me.txtInput_kuts_new_material_all_scanned_text.MaxLength = 50
        Me.txtInput_kuts_new_material_all_scanned_text.Name = "txtInput_kuts_new_material_all_scanned_text"
        Me.txtInput_kuts_new_material_all_scanned_text.Size = New System.Drawing.Size(516, 29)
        Me.txtInput_kuts_new_material_all_scanned_text.TabIndex = 1
        '
        'picInput_kuts_new_material_all_scanned_text
        '
        Me.picInput_kuts_new_material_all_scanned_text.Image = CType(resources.GetObject("picInput_kuts_new_material_all_scanned_text.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_all_scanned_text.Location = New System.Drawing.Point(6, 26)
        Me.picInput_kuts_new_material_all_scanned_text.Name = "picInput_kuts_new_material_all_scanned_text"
        Me.picInput_kuts_new_material_all_scanned_text.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_all_scanned_text.TabIndex = 75
        Me.picInput_kuts_new_material_all_scanned_text.TabStop = False
        '
        'btnInput_kuts_new_material_all_cancel
        '
        Me.btnInput_kuts_new_material_all_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_new_material_all_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_new_material_all_cancel.Location = New System.Drawing.Point(1099, 783)
        Me.btnInput_kuts_new_material_all_cancel.Name = "btnInput_kuts_new_material_all_cancel"
        Me.btnInput_kuts_new_material_all_cancel.Size = New System.Drawing.Size(142, 48)
        Me.btnInput_kuts_new_material_all_cancel.TabIndex = 5
        Me.btnInput_kuts_new_material_all_cancel.Text = "Avbryt"
        '
        'btnInput_kuts_new_material_all_start
        '
        Me.btnInput_kuts_new_material_all_start.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_new_material_all_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_new_material_all_start.Location = New System.Drawing.Point(828, 378)
        Me.btnInput_kuts_new_material_all_start.Name = "btnInput_kuts_new_material_all_start"
        Me.btnInput_kuts_new_material_all_start.Size = New System.Drawing.Size(203, 75)
        Me.btnInput_kuts_new_material_all_start.TabIndex = 4
        Me.btnInput_kuts_new_material_all_start.Text = "Starta"
        '
        'gpbInput_kuts_new_material_all_qty
        '
        Me.gpbInput_kuts_new_material_all_qty.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_qty.Controls.Add(Me.txtInput_kuts_new_material_all_qty)
        Me.gpbInput_kuts_new_material_all_qty.Controls.Add(Me.picInput_kuts_new_material_all_qty)
        Me.gpbInput_kuts_new_material_all_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_qty.Location = New System.Drawing.Point(10, 402)
        Me.gpbInput_kuts_new_material_all_qty.Name = "gpbInput_kuts_new_material_all_qty"
        Me.gpbInput_kuts_new_material_all_qty.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_new_material_all_qty.TabIndex = 92
        Me.gpbInput_kuts_new_material_all_qty.TabStop = False
        Me.gpbInput_kuts_new_material_all_qty.Text = "Antal"
        '
        'txtInput_kuts_new_material_all_qty
        '
        Me.txtInput_kuts_new_material_all_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_all_qty.Location = New System.Drawing.Point(54, 25)
        Me.txtInput_kuts_new_material_all_qty.MaxLength = 50
        Me.txtInput_kuts_new_material_all_qty.Name = "txtInput_kuts_new_material_all_qty"
        Me.txtInput_kuts_new_material_all_qty.Size = New System.Drawing.Size(548, 29)
        Me.txtInput_kuts_new_material_all_qty.TabIndex = 3
        '
        'picInput_kuts_new_material_all_qty
        '
        Me.picInput_kuts_new_material_all_qty.Image = CType(resources.GetObject("picInput_kuts_new_material_all_qty.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_all_qty.Location = New System.Drawing.Point(6, 26)
        Me.picInput_kuts_new_material_all_qty.Name = "picInput_kuts_new_material_all_qty"
        Me.picInput_kuts_new_material_all_qty.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_all_qty.TabIndex = 75
        Me.picInput_kuts_new_material_all_qty.TabStop = False
        '
        'gpbInput_kuts_new_material_all_prod_batch
        '
        Me.gpbInput_kuts_new_material_all_prod_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_prod_batch.Controls.Add(Me.txtInput_kuts_new_material_all_prod_batch)
        Me.gpbInput_kuts_new_material_all_prod_batch.Controls.Add(Me.picInput_kuts_new_material_all_prod_batch)
        Me.gpbInput_kuts_new_material_all_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_prod_batch.Location = New System.Drawing.Point(10, 329)
        Me.gpbInput_kuts_new_material_all_prod_batch.Name = "gpbInput_kuts_new_material_all_prod_batch"
        Me.gpbInput_kuts_new_material_all_prod_batch.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_new_material_all_prod_batch.TabIndex = 91
        Me.gpbInput_kuts_new_material_all_prod_batch.TabStop = False
        Me.gpbInput_kuts_new_material_all_prod_batch.Text = "Produktionsbatch"
        '
        'txtInput_kuts_new_material_all_prod_batch
        '
        Me.txtInput_kuts_new_material_all_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_all_prod_batch.Location = New System.Drawing.Point(54, 25)
        Me.txtInput_kuts_new_material_all_prod_batch.MaxLength = 50
        Me.txtInput_kuts_new_material_all_prod_batch.Name = "txtInput_kuts_new_material_all_prod_batch"
        Me.txtInput_kuts_new_material_all_prod_batch.Size = New System.Drawing.Size(548, 29)
        Me.txtInput_kuts_new_material_all_prod_batch.TabIndex = 2
        '
        'picInput_kuts_new_material_all_prod_batch
        '
        Me.picInput_kuts_new_material_all_prod_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_all_prod_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_all_prod_batch.Location = New System.Drawing.Point(6, 26)
        Me.picInput_kuts_new_material_all_prod_batch.Name = "picInput_kuts_new_material_all_prod_batch"
        Me.picInput_kuts_new_material_all_prod_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_all_prod_batch.TabIndex = 75
        Me.picInput_kuts_new_material_all_prod_batch.TabStop = False
        '
        'gpbInput_kuts_new_material_all_m_need
        '
        Me.gpbInput_kuts_new_material_all_m_need.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_m_need.Controls.Add(Me.lblInput_kuts_new_material_all_m_need)
        Me.gpbInput_kuts_new_material_all_m_need.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_m_need.Location = New System.Drawing.Point(523, 75)
        Me.gpbInput_kuts_new_material_all_m_need.Name = "gpbInput_kuts_new_material_all_m_need"
        Me.gpbInput_kuts_new_material_all_m_need.Size = New System.Drawing.Size(165, 65)
        Me.gpbInput_kuts_new_material_all_m_need.TabIndex = 91
        Me.gpbInput_kuts_new_material_all_m_need.TabStop = False
        Me.gpbInput_kuts_new_material_all_m_need.Text = "M - behov"
        '
        'lblInput_kuts_new_material_all_m_need
        '
        Me.lblInput_kuts_new_material_all_m_need.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_all_m_need.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_all_m_need.Name = "lblInput_kuts_new_material_all_m_need"
        Me.lblInput_kuts_new_material_all_m_need.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_new_material_all_m_need.TabIndex = 17
        Me.lblInput_kuts_new_material_all_m_need.Text = "4000 st"
        '
        'gpbInput_kuts_new_material_all_melt_batch
        '
        Me.gpbInput_kuts_new_material_all_melt_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_melt_batch.Controls.Add(Me.txtInput_kuts_new_material_all_melt_batch)
        Me.gpbInput_kuts_new_material_all_melt_batch.Controls.Add(Me.picInput_kuts_new_material_all_melt_batch)
        Me.gpbInput_kuts_new_material_all_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_melt_batch.Location = New System.Drawing.Point(10, 256)
        Me.gpbInput_kuts_new_material_all_melt_batch.Name = "gpbInput_kuts_new_material_all_melt_batch"
        Me.gpbInput_kuts_new_material_all_melt_batch.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_new_material_all_melt_batch.TabIndex = 90
        Me.gpbInput_kuts_new_material_all_melt_batch.TabStop = False
        Me.gpbInput_kuts_new_material_all_melt_batch.Text = "Smältbatch"
        '
        'txtInput_kuts_new_material_all_melt_batch
        '
        Me.txtInput_kuts_new_material_all_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_all_melt_batch.Location = New System.Drawing.Point(54, 25)
        Me.txtInput_kuts_new_material_all_melt_batch.MaxLength = 50
        Me.txtInput_kuts_new_material_all_melt_batch.Name = "txtInput_kuts_new_material_all_melt_batch"
        Me.txtInput_kuts_new_material_all_melt_batch.Size = New System.Drawing.Size(548, 29)
        Me.txtInput_kuts_new_material_all_melt_batch.TabIndex = 1
        '
        'picInput_kuts_new_material_all_melt_batch
        '
        Me.picInput_kuts_new_material_all_melt_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_all_melt_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_all_melt_batch.Location = New System.Drawing.Point(6, 26)
        Me.picInput_kuts_new_material_all_melt_batch.Name = "picInput_kuts_new_material_all_melt_batch"
        Me.picInput_kuts_new_material_all_melt_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_all_melt_batch.TabIndex = 75
        Me.picInput_kuts_new_material_all_melt_batch.TabStop = False
        '
        'gpbInput_kuts_new_material_all_material
        '
        Me.gpbInput_kuts_new_material_all_material.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_material.Controls.Add(Me.lblInput_kuts_new_material_all_material)
        Me.gpbInput_kuts_new_material_all_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_material.Location = New System.Drawing.Point(10, 148)
        Me.gpbInput_kuts_new_material_all_material.Name = "gpbInput_kuts_new_material_all_material"
        Me.gpbInput_kuts_new_material_all_material.Size = New System.Drawing.Size(828, 100)
        Me.gpbInput_kuts_new_material_all_material.TabIndex = 88
        Me.gpbInput_kuts_new_material_all_material.TabStop = False
        Me.gpbInput_kuts_new_material_all_material.Text = "Material"
        '
        'lblInput_kuts_new_material_all_material
        '
        Me.lblInput_kuts_new_material_all_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_all_material.Location = New System.Drawing.Point(8, 27)
        Me.lblInput_kuts_new_material_all_material.Name = "lblInput_kuts_new_material_all_material"
        Me.lblInput_kuts_new_material_all_material.Size = New System.Drawing.Size(802, 57)
        Me.lblInput_kuts_new_material_all_material.TabIndex = 17
        Me.lblInput_kuts_new_material_all_material.Text = "726234" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kuts 33 * 150 hst"
        '
        'gpbInput_kuts_new_material_all_t_order
        '
        Me.gpbInput_kuts_new_material_all_t_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_t_order.Controls.Add(Me.lblInput_kuts_new_material_all_t_order)
        Me.gpbInput_kuts_new_material_all_t_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_t_order.Location = New System.Drawing.Point(10, 75)
        Me.gpbInput_kuts_new_material_all_t_order.Name = "gpbInput_kuts_new_material_all_t_order"
        Me.gpbInput_kuts_new_material_all_t_order.Size = New System.Drawing.Size(213, 65)
        Me.gpbInput_kuts_new_material_all_t_order.TabIndex = 87
        Me.gpbInput_kuts_new_material_all_t_order.TabStop = False
        Me.gpbInput_kuts_new_material_all_t_order.Text = "Tillverkningsorder"
        '
        'lblInput_kuts_new_material_all_t_order
        '
        Me.lblInput_kuts_new_material_all_t_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_all_t_order.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_all_t_order.Name = "lblInput_kuts_new_material_all_t_order"
        Me.lblInput_kuts_new_material_all_t_order.Size = New System.Drawing.Size(192, 26)
        Me.lblInput_kuts_new_material_all_t_order.TabIndex = 17
        Me.lblInput_kuts_new_material_all_t_order.Text = "42316"
        '
        'gpbInput_kuts_new_material_all_date
        '
        Me.gpbInput_kuts_new_material_all_date.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_date.Controls.Add(Me.lblInput_kuts_new_material_all_date)
        Me.gpbInput_kuts_new_material_all_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_date.Location = New System.Drawing.Point(306, 75)
        Me.gpbInput_kuts_new_material_all_date.Name = "gpbInput_kuts_new_material_all_date"
        Me.gpbInput_kuts_new_material_all_date.Size = New System.Drawing.Size(144, 65)
        Me.gpbInput_kuts_new_material_all_date.TabIndex = 86
        Me.gpbInput_kuts_new_material_all_date.TabStop = False
        Me.gpbInput_kuts_new_material_all_date.Text = "Datum"
        '
        'lblInput_kuts_new_material_all_date
        '
        Me.lblInput_kuts_new_material_all_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_all_date.Location = New System.Drawing.Point(6, 28)
        Me.lblInput_kuts_new_material_all_date.Name = "lblInput_kuts_new_material_all_date"
        Me.lblInput_kuts_new_material_all_date.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_new_material_all_date.TabIndex = 17
        Me.lblInput_kuts_new_material_all_date.Text = "2010-05-01"
        '
        'gpbInput_kuts_new_material_all_order
        '
        Me.gpbInput_kuts_new_material_all_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_order.Controls.Add(Me.lblInput_kuts_new_material_all_order)
        Me.gpbInput_kuts_new_material_all_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_order.Location = New System.Drawing.Point(10, 15)
        Me.gpbInput_kuts_new_material_all_order.Name = "gpbInput_kuts_new_material_all_order"
        Me.gpbInput_kuts_new_material_all_order.Size = New System.Drawing.Size(1231, 52)
        Me.gpbInput_kuts_new_material_all_order.TabIndex = 84
        Me.gpbInput_kuts_new_material_all_order.TabStop = False
        '
        'lblInput_kuts_new_material_all_order
        '
        Me.lblInput_kuts_new_material_all_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_all_order.Location = New System.Drawing.Point(2, 17)
        Me.lblInput_kuts_new_material_all_order.Name = "lblInput_kuts_new_material_all_order"
        Me.lblInput_kuts_new_material_all_order.Size = New System.Drawing.Size(693, 26)
        Me.lblInput_kuts_new_material_all_order.TabIndex = 17
        Me.lblInput_kuts_new_material_all_order.Text = "Vald order / material"
        '
        'gpbInput_kuts_new_material_all_head
        '
        Me.gpbInput_kuts_new_material_all_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_head.Controls.Add(Me.picInput_kuts_new_all_batch)
        Me.gpbInput_kuts_new_material_all_head.Controls.Add(Me.lblInput_kuts_new_material_all_head)
        Me.gpbInput_kuts_new_material_all_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbInput_kuts_new_material_all_head.Name = "gpbInput_kuts_new_material_all_head"
        Me.gpbInput_kuts_new_material_all_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbInput_kuts_new_material_all_head.TabIndex = 82
        Me.gpbInput_kuts_new_material_all_head.TabStop = False
        '
        'picInput_kuts_new_all_batch
        '
        Me.picInput_kuts_new_all_batch.Image = CType(resources.GetObject("picInput_kuts_new_all_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_all_batch.Location = New System.Drawing.Point(5, 10)
        Me.picInput_kuts_new_all_batch.Name = "picInput_kuts_new_all_batch"
        Me.picInput_kuts_new_all_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_all_batch.TabIndex = 74
        Me.picInput_kuts_new_all_batch.TabStop = False
        '
        'lblInput_kuts_new_material_all_head
        '
        Me.lblInput_kuts_new_material_all_head.AutoSize = True
        Me.lblInput_kuts_new_material_all_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_all_head.Location = New System.Drawing.Point(34, 12)
        Me.lblInput_kuts_new_material_all_head.Name = "lblInput_kuts_new_material_all_head"
        Me.lblInput_kuts_new_material_all_head.Size = New System.Drawing.Size(416, 25)
        Me.lblInput_kuts_new_material_all_head.TabIndex = 0
        Me.lblInput_kuts_new_material_all_head.Text = "Inmatning kuts - nytt material - ange batch"
        '
        'tabpInput_kuts_new_material_melt_batch
        '
        Me.tabpInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch)
        Me.tabpInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_head)
        Me.tabpInput_kuts_new_material_melt_batch.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_kuts_new_material_melt_batch.Name = "tabpInput_kuts_new_material_melt_batch"
        Me.tabpInput_kuts_new_material_melt_batch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInput_kuts_new_material_melt_batch.Size = New System.Drawing.Size(1257, 887)
        Me.tabpInput_kuts_new_material_melt_batch.TabIndex = 34
        Me.tabpInput_kuts_new_material_melt_batch.Text = "Input kuts material melt batch"
        Me.tabpInput_kuts_new_material_melt_batch.UseVisualStyleBackColor = True
        '
        'gpbInput_kuts_new_material_melt_batch
        '
        Me.gpbInput_kuts_new_material_melt_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_all_ScannedText)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_prod_batch)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.btnInput_kuts_new_material_melt_batch_cancel)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.btnInput_kuts_new_material_melt_batch_start)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_m_need)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_melt_batch)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_material)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_t_order)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_date)
        Me.gpbInput_kuts_new_material_melt_batch.Controls.Add(Me.gpbInput_kuts_new_material_melt_batch_order)
        Me.gpbInput_kuts_new_material_melt_batch.Location = New System.Drawing.Point(3, 44)
        Me.gpbInput_kuts_new_material_melt_batch.Name = "gpbInput_kuts_new_material_melt_batch"
        Me.gpbInput_kuts_new_material_melt_batch.Size = New System.Drawing.Size(1247, 837)
        Me.gpbInput_kuts_new_material_melt_batch.TabIndex = 84
        Me.gpbInput_kuts_new_material_melt_batch.TabStop = False
        '
        'gpbInput_kuts_new_material_all_ScannedText
        '
        Me.gpbInput_kuts_new_material_all_ScannedText.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_all_ScannedText.Controls.Add(Me.txtInput_kuts_new_material_all_ScannedText)
        Me.gpbInput_kuts_new_material_all_ScannedText.Controls.Add(Me.PictureBox1)
        Me.gpbInput_kuts_new_material_all_ScannedText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_all_ScannedText.Location = New System.Drawing.Point(181, 258)
        Me.gpbInput_kuts_new_material_all_ScannedText.Name = "gpbInput_kuts_new_material_all_ScannedText"
        Me.gpbInput_kuts_new_material_all_ScannedText.Size = New System.Drawing.Size(657, 65)
        Me.gpbInput_kuts_new_material_all_ScannedText.TabIndex = 178
        Me.gpbInput_kuts_new_material_all_ScannedText.TabStop = False
        Me.gpbInput_kuts_new_material_all_ScannedText.Text = "Scannad text"
        '
        'txtInput_kuts_new_material_all_ScannedText
        '
        Me.txtInput_kuts_new_material_all_ScannedText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_all_ScannedText.Location = New System.Drawing.Point(54, 23)
        Me.txtInput_kuts_new_material_all_ScannedText.MaxLength = 50
        Me.txtInput_kuts_new_material_all_ScannedText.Multiline = True
        Me.txtInput_kuts_new_material_all_ScannedText.Name = "txtInput_kuts_new_material_all_ScannedText"
        Me.txtInput_kuts_new_material_all_ScannedText.Size = New System.Drawing.Size(583, 36)
        Me.txtInput_kuts_new_material_all_ScannedText.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 25)
        Me.PictureBox1.TabIndex = 75
        Me.PictureBox1.TabStop = False
        '
        'lblInput_kuts_new_material_melt_batch_prod_batch
        '
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.BackColor = System.Drawing.Color.Transparent
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Controls.Add(Me.txtInput_kuts_new_material_melt_batch_prod_batch)
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Controls.Add(Me.picInput_kuts_new_material_melt_batch_prod_batch)
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Location = New System.Drawing.Point(10, 402)
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Name = "lblInput_kuts_new_material_melt_batch_prod_batch"
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Size = New System.Drawing.Size(611, 65)
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.TabIndex = 177
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.TabStop = False
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.Text = "Produktionsbatch"
        '
        'txtInput_kuts_new_material_melt_batch_prod_batch
        '
        Me.txtInput_kuts_new_material_melt_batch_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_melt_batch_prod_batch.Location = New System.Drawing.Point(55, 28)
        Me.txtInput_kuts_new_material_melt_batch_prod_batch.Name = "txtInput_kuts_new_material_melt_batch_prod_batch"
        Me.txtInput_kuts_new_material_melt_batch_prod_batch.Size = New System.Drawing.Size(548, 29)
        Me.txtInput_kuts_new_material_melt_batch_prod_batch.TabIndex = 76
        '
        'picInput_kuts_new_material_melt_batch_prod_batch
        '
        Me.picInput_kuts_new_material_melt_batch_prod_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_melt_batch_prod_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_melt_batch_prod_batch.Location = New System.Drawing.Point(6, 28)
        Me.picInput_kuts_new_material_melt_batch_prod_batch.Name = "picInput_kuts_new_material_melt_batch_prod_batch"
        Me.picInput_kuts_new_material_melt_batch_prod_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_melt_batch_prod_batch.TabIndex = 75
        Me.picInput_kuts_new_material_melt_batch_prod_batch.TabStop = False
        '
        'btnInput_kuts_new_material_melt_batch_cancel
        '
        Me.btnInput_kuts_new_material_melt_batch_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_new_material_melt_batch_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_new_material_melt_batch_cancel.Location = New System.Drawing.Point(1099, 783)
        Me.btnInput_kuts_new_material_melt_batch_cancel.Name = "btnInput_kuts_new_material_melt_batch_cancel"
        Me.btnInput_kuts_new_material_melt_batch_cancel.Size = New System.Drawing.Size(142, 48)
        Me.btnInput_kuts_new_material_melt_batch_cancel.TabIndex = 176
        Me.btnInput_kuts_new_material_melt_batch_cancel.Text = "Avbryt"
        '
        'btnInput_kuts_new_material_melt_batch_start
        '
        Me.btnInput_kuts_new_material_melt_batch_start.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_new_material_melt_batch_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_new_material_melt_batch_start.Location = New System.Drawing.Point(827, 328)
        Me.btnInput_kuts_new_material_melt_batch_start.Name = "btnInput_kuts_new_material_melt_batch_start"
        Me.btnInput_kuts_new_material_melt_batch_start.Size = New System.Drawing.Size(203, 75)
        Me.btnInput_kuts_new_material_melt_batch_start.TabIndex = 92
        Me.btnInput_kuts_new_material_melt_batch_start.Text = "Starta"
        '
        'gpbInput_kuts_new_material_melt_batch_m_need
        '
        Me.gpbInput_kuts_new_material_melt_batch_m_need.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_m_need.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_m_need)
        Me.gpbInput_kuts_new_material_melt_batch_m_need.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_melt_batch_m_need.Location = New System.Drawing.Point(10, 256)
        Me.gpbInput_kuts_new_material_melt_batch_m_need.Name = "gpbInput_kuts_new_material_melt_batch_m_need"
        Me.gpbInput_kuts_new_material_melt_batch_m_need.Size = New System.Drawing.Size(165, 65)
        Me.gpbInput_kuts_new_material_melt_batch_m_need.TabIndex = 91
        Me.gpbInput_kuts_new_material_melt_batch_m_need.TabStop = False
        Me.gpbInput_kuts_new_material_melt_batch_m_need.Text = "Material behov"
        '
        'lblInput_kuts_new_material_melt_batch_m_need
        '
        Me.lblInput_kuts_new_material_melt_batch_m_need.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_m_need.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_melt_batch_m_need.Name = "lblInput_kuts_new_material_melt_batch_m_need"
        Me.lblInput_kuts_new_material_melt_batch_m_need.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_new_material_melt_batch_m_need.TabIndex = 17
        Me.lblInput_kuts_new_material_melt_batch_m_need.Text = "4000 st"
        '
        'gpbInput_kuts_new_material_melt_batch_melt_batch
        '
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Controls.Add(Me.txtInput_kuts_new_material_melt_batch_melt_batch)
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Controls.Add(Me.picInput_kuts_new_material_melt_batch_melt_batch)
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Location = New System.Drawing.Point(10, 329)
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Name = "gpbInput_kuts_new_material_melt_batch_melt_batch"
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.TabIndex = 90
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.TabStop = False
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.Text = "Smältbatch"
        '
        'txtInput_kuts_new_material_melt_batch_melt_batch
        '
        Me.txtInput_kuts_new_material_melt_batch_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_melt_batch_melt_batch.Location = New System.Drawing.Point(55, 28)
        Me.txtInput_kuts_new_material_melt_batch_melt_batch.Name = "txtInput_kuts_new_material_melt_batch_melt_batch"
        Me.txtInput_kuts_new_material_melt_batch_melt_batch.Size = New System.Drawing.Size(548, 29)
        Me.txtInput_kuts_new_material_melt_batch_melt_batch.TabIndex = 76
        '
        'picInput_kuts_new_material_melt_batch_melt_batch
        '
        Me.picInput_kuts_new_material_melt_batch_melt_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_melt_batch_melt_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_melt_batch_melt_batch.Location = New System.Drawing.Point(6, 28)
        Me.picInput_kuts_new_material_melt_batch_melt_batch.Name = "picInput_kuts_new_material_melt_batch_melt_batch"
        Me.picInput_kuts_new_material_melt_batch_melt_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_melt_batch_melt_batch.TabIndex = 75
        Me.picInput_kuts_new_material_melt_batch_melt_batch.TabStop = False
        '
        'gpbInput_kuts_new_material_melt_batch_material
        '
        Me.gpbInput_kuts_new_material_melt_batch_material.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_material.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_material)
        Me.gpbInput_kuts_new_material_melt_batch_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_melt_batch_material.Location = New System.Drawing.Point(10, 148)
        Me.gpbInput_kuts_new_material_melt_batch_material.Name = "gpbInput_kuts_new_material_melt_batch_material"
        Me.gpbInput_kuts_new_material_melt_batch_material.Size = New System.Drawing.Size(828, 100)
        Me.gpbInput_kuts_new_material_melt_batch_material.TabIndex = 88
        Me.gpbInput_kuts_new_material_melt_batch_material.TabStop = False
        Me.gpbInput_kuts_new_material_melt_batch_material.Text = "Material"
        '
        'lblInput_kuts_new_material_melt_batch_material
        '
        Me.lblInput_kuts_new_material_melt_batch_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_material.Location = New System.Drawing.Point(6, 29)
        Me.lblInput_kuts_new_material_melt_batch_material.Name = "lblInput_kuts_new_material_melt_batch_material"
        Me.lblInput_kuts_new_material_melt_batch_material.Size = New System.Drawing.Size(802, 57)
        Me.lblInput_kuts_new_material_melt_batch_material.TabIndex = 17
        Me.lblInput_kuts_new_material_melt_batch_material.Text = "726234, Kuts 33 * 150 hst"
        '
        'gpbInput_kuts_new_material_melt_batch_t_order
        '
        Me.gpbInput_kuts_new_material_melt_batch_t_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_t_order.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_t_order)
        Me.gpbInput_kuts_new_material_melt_batch_t_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_melt_batch_t_order.Location = New System.Drawing.Point(10, 75)
        Me.gpbInput_kuts_new_material_melt_batch_t_order.Name = "gpbInput_kuts_new_material_melt_batch_t_order"
        Me.gpbInput_kuts_new_material_melt_batch_t_order.Size = New System.Drawing.Size(213, 65)
        Me.gpbInput_kuts_new_material_melt_batch_t_order.TabIndex = 87
        Me.gpbInput_kuts_new_material_melt_batch_t_order.TabStop = False
        Me.gpbInput_kuts_new_material_melt_batch_t_order.Text = "Tillverkningsorder"
        '
        'lblInput_kuts_new_material_melt_batch_t_order
        '
        Me.lblInput_kuts_new_material_melt_batch_t_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_t_order.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_melt_batch_t_order.Name = "lblInput_kuts_new_material_melt_batch_t_order"
        Me.lblInput_kuts_new_material_melt_batch_t_order.Size = New System.Drawing.Size(192, 26)
        Me.lblInput_kuts_new_material_melt_batch_t_order.TabIndex = 17
        Me.lblInput_kuts_new_material_melt_batch_t_order.Text = "42316"
        '
        'gpbInput_kuts_new_material_melt_batch_date
        '
        Me.gpbInput_kuts_new_material_melt_batch_date.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_date.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_date)
        Me.gpbInput_kuts_new_material_melt_batch_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_melt_batch_date.Location = New System.Drawing.Point(306, 75)
        Me.gpbInput_kuts_new_material_melt_batch_date.Name = "gpbInput_kuts_new_material_melt_batch_date"
        Me.gpbInput_kuts_new_material_melt_batch_date.Size = New System.Drawing.Size(144, 65)
        Me.gpbInput_kuts_new_material_melt_batch_date.TabIndex = 86
        Me.gpbInput_kuts_new_material_melt_batch_date.TabStop = False
        Me.gpbInput_kuts_new_material_melt_batch_date.Text = "Datum"
        '
        'lblInput_kuts_new_material_melt_batch_date
        '
        Me.lblInput_kuts_new_material_melt_batch_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_date.Location = New System.Drawing.Point(14, 25)
        Me.lblInput_kuts_new_material_melt_batch_date.Name = "lblInput_kuts_new_material_melt_batch_date"
        Me.lblInput_kuts_new_material_melt_batch_date.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_new_material_melt_batch_date.TabIndex = 17
        Me.lblInput_kuts_new_material_melt_batch_date.Text = "2010-05-01"
        '
        'gpbInput_kuts_new_material_melt_batch_order
        '
        Me.gpbInput_kuts_new_material_melt_batch_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_order.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_order)
        Me.gpbInput_kuts_new_material_melt_batch_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_melt_batch_order.Location = New System.Drawing.Point(10, 15)
        Me.gpbInput_kuts_new_material_melt_batch_order.Name = "gpbInput_kuts_new_material_melt_batch_order"
        Me.gpbInput_kuts_new_material_melt_batch_order.Size = New System.Drawing.Size(1231, 52)
        Me.gpbInput_kuts_new_material_melt_batch_order.TabIndex = 84
        Me.gpbInput_kuts_new_material_melt_batch_order.TabStop = False
        '
        'lblInput_kuts_new_material_melt_batch_order
        '
        Me.lblInput_kuts_new_material_melt_batch_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_order.Location = New System.Drawing.Point(2, 17)
        Me.lblInput_kuts_new_material_melt_batch_order.Name = "lblInput_kuts_new_material_melt_batch_order"
        Me.lblInput_kuts_new_material_melt_batch_order.Size = New System.Drawing.Size(693, 26)
        Me.lblInput_kuts_new_material_melt_batch_order.TabIndex = 17
        Me.lblInput_kuts_new_material_melt_batch_order.Text = "Vald order / material"
        '
        'gpbInput_kuts_new_material_melt_batch_head
        '
        Me.gpbInput_kuts_new_material_melt_batch_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_melt_batch_head.Controls.Add(Me.picInput_kuts_new_material_melt_batch)
        Me.gpbInput_kuts_new_material_melt_batch_head.Controls.Add(Me.lblInput_kuts_new_material_melt_batch_head)
        Me.gpbInput_kuts_new_material_melt_batch_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbInput_kuts_new_material_melt_batch_head.Name = "gpbInput_kuts_new_material_melt_batch_head"
        Me.gpbInput_kuts_new_material_melt_batch_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbInput_kuts_new_material_melt_batch_head.TabIndex = 83
        Me.gpbInput_kuts_new_material_melt_batch_head.TabStop = False
        '
        'picInput_kuts_new_material_melt_batch
        '
        Me.picInput_kuts_new_material_melt_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_melt_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_melt_batch.Location = New System.Drawing.Point(5, 10)
        Me.picInput_kuts_new_material_melt_batch.Name = "picInput_kuts_new_material_melt_batch"
        Me.picInput_kuts_new_material_melt_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_melt_batch.TabIndex = 74
        Me.picInput_kuts_new_material_melt_batch.TabStop = False
        '
        'lblInput_kuts_new_material_melt_batch_head
        '
        Me.lblInput_kuts_new_material_melt_batch_head.AutoSize = True
        Me.lblInput_kuts_new_material_melt_batch_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_melt_batch_head.Location = New System.Drawing.Point(34, 12)
        Me.lblInput_kuts_new_material_melt_batch_head.Name = "lblInput_kuts_new_material_melt_batch_head"
        Me.lblInput_kuts_new_material_melt_batch_head.Size = New System.Drawing.Size(416, 25)
        Me.lblInput_kuts_new_material_melt_batch_head.TabIndex = 0
        Me.lblInput_kuts_new_material_melt_batch_head.Text = "Inmatning kuts - nytt material - ange batch"
        '
        'tabpInput_kuts_new_material_prod_batch
        '
        Me.tabpInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch)
        Me.tabpInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_head)
        Me.tabpInput_kuts_new_material_prod_batch.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_kuts_new_material_prod_batch.Name = "tabpInput_kuts_new_material_prod_batch"
        Me.tabpInput_kuts_new_material_prod_batch.Size = New System.Drawing.Size(1257, 887)
        Me.tabpInput_kuts_new_material_prod_batch.TabIndex = 35
        Me.tabpInput_kuts_new_material_prod_batch.Text = "Input kuts material prod batch"
        Me.tabpInput_kuts_new_material_prod_batch.UseVisualStyleBackColor = True
        '
        'gpbInput_kuts_new_material_prod_batch
        '
        Me.gpbInput_kuts_new_material_prod_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.btnInput_kuts_new_material_prod_batch_cancel)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.btnInput_kuts_new_material_prod_batch_start)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_prod_batch)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_m_need)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_material)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_t_order)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_date)
        Me.gpbInput_kuts_new_material_prod_batch.Controls.Add(Me.gpbInput_kuts_new_material_prod_batch_order)
        Me.gpbInput_kuts_new_material_prod_batch.Location = New System.Drawing.Point(3, 44)
        Me.gpbInput_kuts_new_material_prod_batch.Name = "gpbInput_kuts_new_material_prod_batch"
        Me.gpbInput_kuts_new_material_prod_batch.Size = New System.Drawing.Size(1247, 837)
        Me.gpbInput_kuts_new_material_prod_batch.TabIndex = 85
        Me.gpbInput_kuts_new_material_prod_batch.TabStop = False
        '
        'btnInput_kuts_new_material_prod_batch_cancel
        '
        Me.btnInput_kuts_new_material_prod_batch_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_new_material_prod_batch_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_new_material_prod_batch_cancel.Location = New System.Drawing.Point(1099, 783)
        Me.btnInput_kuts_new_material_prod_batch_cancel.Name = "btnInput_kuts_new_material_prod_batch_cancel"
        Me.btnInput_kuts_new_material_prod_batch_cancel.Size = New System.Drawing.Size(142, 48)
        Me.btnInput_kuts_new_material_prod_batch_cancel.TabIndex = 176
        Me.btnInput_kuts_new_material_prod_batch_cancel.Text = "Avbryt"
        '
        'btnInput_kuts_new_material_prod_batch_start
        '
        Me.btnInput_kuts_new_material_prod_batch_start.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_new_material_prod_batch_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_new_material_prod_batch_start.Location = New System.Drawing.Point(827, 328)
        Me.btnInput_kuts_new_material_prod_batch_start.Name = "btnInput_kuts_new_material_prod_batch_start"
        Me.btnInput_kuts_new_material_prod_batch_start.Size = New System.Drawing.Size(203, 75)
        Me.btnInput_kuts_new_material_prod_batch_start.TabIndex = 92
        Me.btnInput_kuts_new_material_prod_batch_start.Text = "Starta"
        '
        'gpbInput_kuts_new_material_prod_batch_prod_batch
        '
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Controls.Add(Me.txtInput_kuts_new_material_prod_batch_prod_batch)
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Controls.Add(Me.picInput_kuts_new_material_prod_batch_prod_batch)
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Location = New System.Drawing.Point(10, 329)
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Name = "gpbInput_kuts_new_material_prod_batch_prod_batch"
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.TabIndex = 91
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.TabStop = False
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.Text = "Produktionsbatch"
        '
        'txtInput_kuts_new_material_prod_batch_prod_batch
        '
        Me.txtInput_kuts_new_material_prod_batch_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput_kuts_new_material_prod_batch_prod_batch.Location = New System.Drawing.Point(57, 28)
        Me.txtInput_kuts_new_material_prod_batch_prod_batch.Name = "txtInput_kuts_new_material_prod_batch_prod_batch"
        Me.txtInput_kuts_new_material_prod_batch_prod_batch.Size = New System.Drawing.Size(548, 29)
        Me.txtInput_kuts_new_material_prod_batch_prod_batch.TabIndex = 76
        '
        'picInput_kuts_new_material_prod_batch_prod_batch
        '
        Me.picInput_kuts_new_material_prod_batch_prod_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_prod_batch_prod_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_prod_batch_prod_batch.Location = New System.Drawing.Point(6, 28)
        Me.picInput_kuts_new_material_prod_batch_prod_batch.Name = "picInput_kuts_new_material_prod_batch_prod_batch"
        Me.picInput_kuts_new_material_prod_batch_prod_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_prod_batch_prod_batch.TabIndex = 75
        Me.picInput_kuts_new_material_prod_batch_prod_batch.TabStop = False
        '
        'gpbInput_kuts_new_material_prod_batch_m_need
        '
        Me.gpbInput_kuts_new_material_prod_batch_m_need.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_m_need.Controls.Add(Me.lblInput_kuts_new_material_prod_batch_m_need)
        Me.gpbInput_kuts_new_material_prod_batch_m_need.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_prod_batch_m_need.Location = New System.Drawing.Point(10, 256)
        Me.gpbInput_kuts_new_material_prod_batch_m_need.Name = "gpbInput_kuts_new_material_prod_batch_m_need"
        Me.gpbInput_kuts_new_material_prod_batch_m_need.Size = New System.Drawing.Size(165, 65)
        Me.gpbInput_kuts_new_material_prod_batch_m_need.TabIndex = 91
        Me.gpbInput_kuts_new_material_prod_batch_m_need.TabStop = False
        Me.gpbInput_kuts_new_material_prod_batch_m_need.Text = "Material behov"
        '
        'lblInput_kuts_new_material_prod_batch_m_need
        '
        Me.lblInput_kuts_new_material_prod_batch_m_need.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_prod_batch_m_need.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_prod_batch_m_need.Name = "lblInput_kuts_new_material_prod_batch_m_need"
        Me.lblInput_kuts_new_material_prod_batch_m_need.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_new_material_prod_batch_m_need.TabIndex = 17
        Me.lblInput_kuts_new_material_prod_batch_m_need.Text = "4000 st"
        '
        'gpbInput_kuts_new_material_prod_batch_material
        '
        Me.gpbInput_kuts_new_material_prod_batch_material.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_material.Controls.Add(Me.lblInput_kuts_new_material_prod_batch_material)
        Me.gpbInput_kuts_new_material_prod_batch_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_prod_batch_material.Location = New System.Drawing.Point(10, 148)
        Me.gpbInput_kuts_new_material_prod_batch_material.Name = "gpbInput_kuts_new_material_prod_batch_material"
        Me.gpbInput_kuts_new_material_prod_batch_material.Size = New System.Drawing.Size(828, 100)
        Me.gpbInput_kuts_new_material_prod_batch_material.TabIndex = 88
        Me.gpbInput_kuts_new_material_prod_batch_material.TabStop = False
        Me.gpbInput_kuts_new_material_prod_batch_material.Text = "Material"
        '
        'lblInput_kuts_new_material_prod_batch_material
        '
        Me.lblInput_kuts_new_material_prod_batch_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_prod_batch_material.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_prod_batch_material.Name = "lblInput_kuts_new_material_prod_batch_material"
        Me.lblInput_kuts_new_material_prod_batch_material.Size = New System.Drawing.Size(802, 57)
        Me.lblInput_kuts_new_material_prod_batch_material.TabIndex = 17
        Me.lblInput_kuts_new_material_prod_batch_material.Text = "726234, Kuts 33 * 150 hst"
        '
        'gpbInput_kuts_new_material_prod_batch_t_order
        '
        Me.gpbInput_kuts_new_material_prod_batch_t_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_t_order.Controls.Add(Me.lblInput_kuts_new_material_prod_batch_t_order)
        Me.gpbInput_kuts_new_material_prod_batch_t_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_prod_batch_t_order.Location = New System.Drawing.Point(10, 75)
        Me.gpbInput_kuts_new_material_prod_batch_t_order.Name = "gpbInput_kuts_new_material_prod_batch_t_order"
        Me.gpbInput_kuts_new_material_prod_batch_t_order.Size = New System.Drawing.Size(213, 65)
        Me.gpbInput_kuts_new_material_prod_batch_t_order.TabIndex = 87
        Me.gpbInput_kuts_new_material_prod_batch_t_order.TabStop = False
        Me.gpbInput_kuts_new_material_prod_batch_t_order.Text = "Tillverkningsorder"
        '
        'lblInput_kuts_new_material_prod_batch_t_order
        '
        Me.lblInput_kuts_new_material_prod_batch_t_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_prod_batch_t_order.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_prod_batch_t_order.Name = "lblInput_kuts_new_material_prod_batch_t_order"
        Me.lblInput_kuts_new_material_prod_batch_t_order.Size = New System.Drawing.Size(192, 26)
        Me.lblInput_kuts_new_material_prod_batch_t_order.TabIndex = 17
        Me.lblInput_kuts_new_material_prod_batch_t_order.Text = "42316"
        '
        'gpbInput_kuts_new_material_prod_batch_date
        '
        Me.gpbInput_kuts_new_material_prod_batch_date.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_date.Controls.Add(Me.lblInput_kuts_new_material_prod_batch_date)
        Me.gpbInput_kuts_new_material_prod_batch_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_prod_batch_date.Location = New System.Drawing.Point(306, 75)
        Me.gpbInput_kuts_new_material_prod_batch_date.Name = "gpbInput_kuts_new_material_prod_batch_date"
        Me.gpbInput_kuts_new_material_prod_batch_date.Size = New System.Drawing.Size(144, 65)
        Me.gpbInput_kuts_new_material_prod_batch_date.TabIndex = 86
        Me.gpbInput_kuts_new_material_prod_batch_date.TabStop = False
        Me.gpbInput_kuts_new_material_prod_batch_date.Text = "Datum"
        '
        'lblInput_kuts_new_material_prod_batch_date
        '
        Me.lblInput_kuts_new_material_prod_batch_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_prod_batch_date.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_new_material_prod_batch_date.Name = "lblInput_kuts_new_material_prod_batch_date"
        Me.lblInput_kuts_new_material_prod_batch_date.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_new_material_prod_batch_date.TabIndex = 17
        Me.lblInput_kuts_new_material_prod_batch_date.Text = "2010-05-01"
        '
        'gpbInput_kuts_new_material_prod_batch_order
        '
        Me.gpbInput_kuts_new_material_prod_batch_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_order.Controls.Add(Me.lblInput_kuts_new_material_prod_batch_order)
        Me.gpbInput_kuts_new_material_prod_batch_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_new_material_prod_batch_order.Location = New System.Drawing.Point(10, 15)
        Me.gpbInput_kuts_new_material_prod_batch_order.Name = "gpbInput_kuts_new_material_prod_batch_order"
        Me.gpbInput_kuts_new_material_prod_batch_order.Size = New System.Drawing.Size(1231, 52)
        Me.gpbInput_kuts_new_material_prod_batch_order.TabIndex = 84
        Me.gpbInput_kuts_new_material_prod_batch_order.TabStop = False
        '
        'lblInput_kuts_new_material_prod_batch_order
        '
        Me.lblInput_kuts_new_material_prod_batch_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_prod_batch_order.Location = New System.Drawing.Point(2, 17)
        Me.lblInput_kuts_new_material_prod_batch_order.Name = "lblInput_kuts_new_material_prod_batch_order"
        Me.lblInput_kuts_new_material_prod_batch_order.Size = New System.Drawing.Size(693, 26)
        Me.lblInput_kuts_new_material_prod_batch_order.TabIndex = 17
        Me.lblInput_kuts_new_material_prod_batch_order.Text = "Vald order / material"
        '
        'gpbInput_kuts_new_material_prod_batch_head
        '
        Me.gpbInput_kuts_new_material_prod_batch_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_new_material_prod_batch_head.Controls.Add(Me.picInput_kuts_new_material_prod_batch)
        Me.gpbInput_kuts_new_material_prod_batch_head.Controls.Add(Me.lblInput_kuts_new_material_prod_batch_head)
        Me.gpbInput_kuts_new_material_prod_batch_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbInput_kuts_new_material_prod_batch_head.Name = "gpbInput_kuts_new_material_prod_batch_head"
        Me.gpbInput_kuts_new_material_prod_batch_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbInput_kuts_new_material_prod_batch_head.TabIndex = 84
        Me.gpbInput_kuts_new_material_prod_batch_head.TabStop = False
        '
        'picInput_kuts_new_material_prod_batch
        '
        Me.picInput_kuts_new_material_prod_batch.Image = CType(resources.GetObject("picInput_kuts_new_material_prod_batch.Image"), System.Drawing.Image)
        Me.picInput_kuts_new_material_prod_batch.Location = New System.Drawing.Point(5, 10)
        Me.picInput_kuts_new_material_prod_batch.Name = "picInput_kuts_new_material_prod_batch"
        Me.picInput_kuts_new_material_prod_batch.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_new_material_prod_batch.TabIndex = 74
        Me.picInput_kuts_new_material_prod_batch.TabStop = False
        '
        'lblInput_kuts_new_material_prod_batch_head
        '
        Me.lblInput_kuts_new_material_prod_batch_head.AutoSize = True
        Me.lblInput_kuts_new_material_prod_batch_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_new_material_prod_batch_head.Location = New System.Drawing.Point(34, 12)
        Me.lblInput_kuts_new_material_prod_batch_head.Name = "lblInput_kuts_new_material_prod_batch_head"
        Me.lblInput_kuts_new_material_prod_batch_head.Size = New System.Drawing.Size(416, 25)
        Me.lblInput_kuts_new_material_prod_batch_head.TabIndex = 0
        Me.lblInput_kuts_new_material_prod_batch_head.Text = "Inmatning kuts - nytt material - ange batch"
        '
        'tabpInput_kuts_ongoing
        '
        Me.tabpInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing)
        Me.tabpInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_head)
        Me.tabpInput_kuts_ongoing.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_kuts_ongoing.Name = "tabpInput_kuts_ongoing"
        Me.tabpInput_kuts_ongoing.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInput_kuts_ongoing.Size = New System.Drawing.Size(1257, 887)
        Me.tabpInput_kuts_ongoing.TabIndex = 33
        Me.tabpInput_kuts_ongoing.Text = "Input kuts ongoing"
        Me.tabpInput_kuts_ongoing.UseVisualStyleBackColor = True
        '
        'gpbInput_kuts_ongoing
        '
        Me.gpbInput_kuts_ongoing.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.btnInput_kuts_ongoing_new_prod_batch)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.btnInput_kuts_ongoing_new_melt_batch)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_prod_batch)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_melt_batch)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.btnInput_kuts_ongoing_new_order_material)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_batch_qty)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_material)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_palett)
        Me.gpbInput_kuts_ongoing.Controls.Add(Me.gpbInput_kuts_ongoing_pl_qty)
        Me.gpbInput_kuts_ongoing.Location = New System.Drawing.Point(3, 44)
        Me.gpbInput_kuts_ongoing.Name = "gpbInput_kuts_ongoing"
        Me.gpbInput_kuts_ongoing.Size = New System.Drawing.Size(1247, 837)
        Me.gpbInput_kuts_ongoing.TabIndex = 84
        Me.gpbInput_kuts_ongoing.TabStop = False
        '
        'btnInput_kuts_ongoing_new_prod_batch
        '
        Me.btnInput_kuts_ongoing_new_prod_batch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_ongoing_new_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_ongoing_new_prod_batch.Location = New System.Drawing.Point(336, 703)
        Me.btnInput_kuts_ongoing_new_prod_batch.Name = "btnInput_kuts_ongoing_new_prod_batch"
        Me.btnInput_kuts_ongoing_new_prod_batch.Size = New System.Drawing.Size(255, 100)
        Me.btnInput_kuts_ongoing_new_prod_batch.TabIndex = 96
        Me.btnInput_kuts_ongoing_new_prod_batch.Text = "Ny Produktionsbatch"
        Me.btnInput_kuts_ongoing_new_prod_batch.Visible = False
        '
        'btnInput_kuts_ongoing_new_melt_batch
        '
        Me.btnInput_kuts_ongoing_new_melt_batch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_ongoing_new_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_ongoing_new_melt_batch.Location = New System.Drawing.Point(20, 517)
        Me.btnInput_kuts_ongoing_new_melt_batch.Name = "btnInput_kuts_ongoing_new_melt_batch"
        Me.btnInput_kuts_ongoing_new_melt_batch.Size = New System.Drawing.Size(255, 120)
        Me.btnInput_kuts_ongoing_new_melt_batch.TabIndex = 95
        Me.btnInput_kuts_ongoing_new_melt_batch.Text = "Ny " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Smältbatch / " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ny Pall"
        '
        'gpbInput_kuts_ongoing_prod_batch
        '
        Me.gpbInput_kuts_ongoing_prod_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_prod_batch.Controls.Add(Me.lblInput_kuts_ongoing_prod_batch)
        Me.gpbInput_kuts_ongoing_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_ongoing_prod_batch.Location = New System.Drawing.Point(10, 373)
        Me.gpbInput_kuts_ongoing_prod_batch.Name = "gpbInput_kuts_ongoing_prod_batch"
        Me.gpbInput_kuts_ongoing_prod_batch.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_ongoing_prod_batch.TabIndex = 94
        Me.gpbInput_kuts_ongoing_prod_batch.TabStop = False
        Me.gpbInput_kuts_ongoing_prod_batch.Text = "Produktionsbatch"
        '
        'lblInput_kuts_ongoing_prod_batch
        '
        Me.lblInput_kuts_ongoing_prod_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_prod_batch.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_ongoing_prod_batch.Name = "lblInput_kuts_ongoing_prod_batch"
        Me.lblInput_kuts_ongoing_prod_batch.Size = New System.Drawing.Size(575, 26)
        Me.lblInput_kuts_ongoing_prod_batch.TabIndex = 17
        Me.lblInput_kuts_ongoing_prod_batch.Text = "pdiosd-540s2"
        '
        'gpbInput_kuts_ongoing_melt_batch
        '
        Me.gpbInput_kuts_ongoing_melt_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_melt_batch.Controls.Add(Me.lblInput_kuts_ongoing_melt_batch)
        Me.gpbInput_kuts_ongoing_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_ongoing_melt_batch.Location = New System.Drawing.Point(10, 302)
        Me.gpbInput_kuts_ongoing_melt_batch.Name = "gpbInput_kuts_ongoing_melt_batch"
        Me.gpbInput_kuts_ongoing_melt_batch.Size = New System.Drawing.Size(611, 65)
        Me.gpbInput_kuts_ongoing_melt_batch.TabIndex = 93
        Me.gpbInput_kuts_ongoing_melt_batch.TabStop = False
        Me.gpbInput_kuts_ongoing_melt_batch.Text = "Smältbatch"
        '
        'lblInput_kuts_ongoing_melt_batch
        '
        Me.lblInput_kuts_ongoing_melt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_melt_batch.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_ongoing_melt_batch.Name = "lblInput_kuts_ongoing_melt_batch"
        Me.lblInput_kuts_ongoing_melt_batch.Size = New System.Drawing.Size(575, 26)
        Me.lblInput_kuts_ongoing_melt_batch.TabIndex = 17
        Me.lblInput_kuts_ongoing_melt_batch.Text = "7826342-ADB-22jkasgdf"
        '
        'btnInput_kuts_ongoing_new_order_material
        '
        Me.btnInput_kuts_ongoing_new_order_material.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInput_kuts_ongoing_new_order_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_kuts_ongoing_new_order_material.Location = New System.Drawing.Point(366, 517)
        Me.btnInput_kuts_ongoing_new_order_material.Name = "btnInput_kuts_ongoing_new_order_material"
        Me.btnInput_kuts_ongoing_new_order_material.Size = New System.Drawing.Size(255, 120)
        Me.btnInput_kuts_ongoing_new_order_material.TabIndex = 92
        Me.btnInput_kuts_ongoing_new_order_material.Text = "Ny order/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        '
        'gpbInput_kuts_ongoing_batch_qty
        '
        Me.gpbInput_kuts_ongoing_batch_qty.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_batch_qty.Controls.Add(Me.lblInput_kuts_ongoing_batch_qty)
        Me.gpbInput_kuts_ongoing_batch_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_ongoing_batch_qty.Location = New System.Drawing.Point(195, 231)
        Me.gpbInput_kuts_ongoing_batch_qty.Name = "gpbInput_kuts_ongoing_batch_qty"
        Me.gpbInput_kuts_ongoing_batch_qty.Size = New System.Drawing.Size(165, 65)
        Me.gpbInput_kuts_ongoing_batch_qty.TabIndex = 91
        Me.gpbInput_kuts_ongoing_batch_qty.TabStop = False
        Me.gpbInput_kuts_ongoing_batch_qty.Text = "Batch antal"
        '
        'lblInput_kuts_ongoing_batch_qty
        '
        Me.lblInput_kuts_ongoing_batch_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_batch_qty.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_ongoing_batch_qty.Name = "lblInput_kuts_ongoing_batch_qty"
        Me.lblInput_kuts_ongoing_batch_qty.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_ongoing_batch_qty.TabIndex = 17
        Me.lblInput_kuts_ongoing_batch_qty.Text = "4000 st"
        '
        'gpbInput_kuts_ongoing_material
        '
        Me.gpbInput_kuts_ongoing_material.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_material.Controls.Add(Me.lblInput_kuts_ongoing_material)
        Me.gpbInput_kuts_ongoing_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_ongoing_material.Location = New System.Drawing.Point(10, 123)
        Me.gpbInput_kuts_ongoing_material.Name = "gpbInput_kuts_ongoing_material"
        Me.gpbInput_kuts_ongoing_material.Size = New System.Drawing.Size(611, 100)
        Me.gpbInput_kuts_ongoing_material.TabIndex = 88
        Me.gpbInput_kuts_ongoing_material.TabStop = False
        Me.gpbInput_kuts_ongoing_material.Text = "Material"
        '
        'lblInput_kuts_ongoing_material
        '
        Me.lblInput_kuts_ongoing_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_material.Location = New System.Drawing.Point(6, 28)
        Me.lblInput_kuts_ongoing_material.Name = "lblInput_kuts_ongoing_material"
        Me.lblInput_kuts_ongoing_material.Size = New System.Drawing.Size(599, 57)
        Me.lblInput_kuts_ongoing_material.TabIndex = 17
        Me.lblInput_kuts_ongoing_material.Text = "726234, Kuts 33 * 150 hst"
        '
        'gpbInput_kuts_ongoing_palett
        '
        Me.gpbInput_kuts_ongoing_palett.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_palett.Controls.Add(Me.lblInput_kuts_ongoing_palett)
        Me.gpbInput_kuts_ongoing_palett.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_ongoing_palett.Location = New System.Drawing.Point(10, 15)
        Me.gpbInput_kuts_ongoing_palett.Name = "gpbInput_kuts_ongoing_palett"
        Me.gpbInput_kuts_ongoing_palett.Size = New System.Drawing.Size(611, 100)
        Me.gpbInput_kuts_ongoing_palett.TabIndex = 87
        Me.gpbInput_kuts_ongoing_palett.TabStop = False
        Me.gpbInput_kuts_ongoing_palett.Text = "Palett"
        '
        'lblInput_kuts_ongoing_palett
        '
        Me.lblInput_kuts_ongoing_palett.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_palett.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_ongoing_palett.Name = "lblInput_kuts_ongoing_palett"
        Me.lblInput_kuts_ongoing_palett.Size = New System.Drawing.Size(599, 60)
        Me.lblInput_kuts_ongoing_palett.TabIndex = 17
        Me.lblInput_kuts_ongoing_palett.Text = "B1"
        '
        'gpbInput_kuts_ongoing_pl_qty
        '
        Me.gpbInput_kuts_ongoing_pl_qty.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_pl_qty.Controls.Add(Me.lblInput_kuts_ongoing_pl_qty)
        Me.gpbInput_kuts_ongoing_pl_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbInput_kuts_ongoing_pl_qty.Location = New System.Drawing.Point(10, 231)
        Me.gpbInput_kuts_ongoing_pl_qty.Name = "gpbInput_kuts_ongoing_pl_qty"
        Me.gpbInput_kuts_ongoing_pl_qty.Size = New System.Drawing.Size(144, 65)
        Me.gpbInput_kuts_ongoing_pl_qty.TabIndex = 86
        Me.gpbInput_kuts_ongoing_pl_qty.TabStop = False
        Me.gpbInput_kuts_ongoing_pl_qty.Text = "Plockat antal"
        '
        'lblInput_kuts_ongoing_pl_qty
        '
        Me.lblInput_kuts_ongoing_pl_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_pl_qty.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_kuts_ongoing_pl_qty.Name = "lblInput_kuts_ongoing_pl_qty"
        Me.lblInput_kuts_ongoing_pl_qty.Size = New System.Drawing.Size(124, 26)
        Me.lblInput_kuts_ongoing_pl_qty.TabIndex = 17
        Me.lblInput_kuts_ongoing_pl_qty.Text = "1980 st"
        '
        'gpbInput_kuts_ongoing_head
        '
        Me.gpbInput_kuts_ongoing_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInput_kuts_ongoing_head.Controls.Add(Me.picInput_kuts_ongoing)
        Me.gpbInput_kuts_ongoing_head.Controls.Add(Me.lblInput_kuts_ongoing_head)
        Me.gpbInput_kuts_ongoing_head.Location = New System.Drawing.Point(3, 1)
        Me.gpbInput_kuts_ongoing_head.Name = "gpbInput_kuts_ongoing_head"
        Me.gpbInput_kuts_ongoing_head.Size = New System.Drawing.Size(1247, 40)
        Me.gpbInput_kuts_ongoing_head.TabIndex = 83
        Me.gpbInput_kuts_ongoing_head.TabStop = False
        '
        'picInput_kuts_ongoing
        '
        Me.picInput_kuts_ongoing.Image = CType(resources.GetObject("picInput_kuts_ongoing.Image"), System.Drawing.Image)
        Me.picInput_kuts_ongoing.Location = New System.Drawing.Point(5, 10)
        Me.picInput_kuts_ongoing.Name = "picInput_kuts_ongoing"
        Me.picInput_kuts_ongoing.Size = New System.Drawing.Size(30, 25)
        Me.picInput_kuts_ongoing.TabIndex = 74
        Me.picInput_kuts_ongoing.TabStop = False
        '
        'lblInput_kuts_ongoing_head
        '
        Me.lblInput_kuts_ongoing_head.AutoSize = True
        Me.lblInput_kuts_ongoing_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput_kuts_ongoing_head.Location = New System.Drawing.Point(34, 12)
        Me.lblInput_kuts_ongoing_head.Name = "lblInput_kuts_ongoing_head"
        Me.lblInput_kuts_ongoing_head.Size = New System.Drawing.Size(268, 25)
        Me.lblInput_kuts_ongoing_head.TabIndex = 0
        Me.lblInput_kuts_ongoing_head.Text = "Inmatning kuts - pågående"
        '
        'tabShowWarnings
        '
        Me.tabShowWarnings.Controls.Add(Me.dgvWarnings)
        Me.tabShowWarnings.Location = New System.Drawing.Point(4, 22)
        Me.tabShowWarnings.Name = "tabShowWarnings"
        Me.tabShowWarnings.Size = New System.Drawing.Size(1257, 887)
        Me.tabShowWarnings.TabIndex = 36
        Me.tabShowWarnings.Text = "Warnings"
        Me.tabShowWarnings.UseVisualStyleBackColor = True
        '
        'dgvWarnings
        '
        Me.dgvWarnings.AllowUserToAddRows = False
        Me.dgvWarnings.AllowUserToDeleteRows = False
        Me.dgvWarnings.AllowUserToOrderColumns = True
        Me.dgvWarnings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWarnings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LoggedDate, Me.LoggedObject, Me.LoggedText, Me.IsWarning, Me.IsError})
        Me.dgvWarnings.Location = New System.Drawing.Point(19, 17)
        Me.dgvWarnings.Name = "dgvWarnings"
        Me.dgvWarnings.ReadOnly = True
        Me.dgvWarnings.Size = New System.Drawing.Size(1208, 617)
        Me.dgvWarnings.TabIndex = 0
        '
        'LoggedDate
        '
        Me.LoggedDate.HeaderText = "Date"
        Me.LoggedDate.Name = "LoggedDate"
        Me.LoggedDate.ReadOnly = True
        '
        'LoggedObject
        '
        Me.LoggedObject.HeaderText = "Logged object"
        Me.LoggedObject.Name = "LoggedObject"
        Me.LoggedObject.ReadOnly = True
        '
        'LoggedText
        '
        Me.LoggedText.HeaderText = "Logged text"
        Me.LoggedText.Name = "LoggedText"
        Me.LoggedText.ReadOnly = True
        '
        'IsWarning
        '
        Me.IsWarning.HeaderText = "Warning"
        Me.IsWarning.Name = "IsWarning"
        Me.IsWarning.ReadOnly = True
        '
        'IsError
        '
        Me.IsError.HeaderText = "Error"
        Me.IsError.Name = "IsError"
        Me.IsError.ReadOnly = True
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(1205, 932)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(47, 25)
        Me.lblVersion.TabIndex = 77
        Me.lblVersion.Text = "1001" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.3"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(385, 932)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(458, 20)
        Me.lblMessage.TabIndex = 78
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrEmpty_palette
        '
        Me.tmrEmpty_palette.Interval = 900000
        '
        'tmrFensavo_ex
        '
        Me.tmrFensavo_ex.Interval = 2000
        '
        'tmrUpdateWarnings
        '
        Me.tmrUpdateWarnings.Enabled = True
        Me.tmrUpdateWarnings.Interval = 15000
        '
        'tmrDemand
        '
        Me.tmrDemand.Enabled = True
        Me.tmrDemand.Interval = 5000
        '
        'frmFensavo_ex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 915)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.tabFensavo_ex)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFensavo_ex"
        Me.Text = "Fensavo ex"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFensavo_ex.ResumeLayout(False)
        Me.tabpSettings.ResumeLayout(False)
        Me.gpbSettings_functions.ResumeLayout(False)
        Me.gpbSettings_startfile.ResumeLayout(False)
        Me.gpbSettings_login.ResumeLayout(False)
        Me.gpbSettings_head.ResumeLayout(False)
        Me.gpbSettings_head.PerformLayout()
        CType(Me.picSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSettings_download.ResumeLayout(False)
        Me.tabpLogin.ResumeLayout(False)
        Me.gpbProxy_settings.ResumeLayout(False)
        Me.gpbProxy_settings.PerformLayout()
        Me.gpbLogin.ResumeLayout(False)
        Me.gpbLogin.PerformLayout()
        Me.gpbLogin_head.ResumeLayout(False)
        Me.gpbLogin_head.PerformLayout()
        CType(Me.picLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpFunctions_list.ResumeLayout(False)
        Me.gpbFunctions_list.ResumeLayout(False)
        Me.gpbFunctions_list_head.ResumeLayout(False)
        Me.gpbFunctions_list_head.PerformLayout()
        CType(Me.picFunctions_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpRegister_palette.ResumeLayout(False)
        Me.tabpRegister_palette.PerformLayout()
        Me.gpbRegister_palette_status.ResumeLayout(False)
        Me.gpbRegister_palette_chosen_palettes.ResumeLayout(False)
        Me.gpbRegister_palette_choose.ResumeLayout(False)
        Me.gpbRegister_palette_head.ResumeLayout(False)
        Me.gpbRegister_palette_head.PerformLayout()
        CType(Me.picRegister_palette, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpEject_palette.ResumeLayout(False)
        Me.gpbEject_palette_message.ResumeLayout(False)
        Me.gpbEject_palette.ResumeLayout(False)
        Me.gpbEject_palette_to_no.ResumeLayout(False)
        Me.gpbEject_palette_operation.ResumeLayout(False)
        Me.gpbEject_palette_to_resource.ResumeLayout(False)
        Me.gpbEject_palette_from_machine.ResumeLayout(False)
        Me.gpbEject_palette_melt_batch.ResumeLayout(False)
        Me.gpbEject_palette_number.ResumeLayout(False)
        Me.gpbEject_palette_part.ResumeLayout(False)
        Me.gpbEject_palette_type.ResumeLayout(False)
        Me.gpbEject_palette_head.ResumeLayout(False)
        Me.gpbEject_palette_head.PerformLayout()
        CType(Me.picEject_palette, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpPalette_history.ResumeLayout(False)
        Me.gpbPalette_history.ResumeLayout(False)
        CType(Me.dgvPalette_history, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPalette_history_head.ResumeLayout(False)
        Me.gpbPalette_history_head.PerformLayout()
        CType(Me.picPalette_history, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInput_kuts_list.ResumeLayout(False)
        Me.gpbInput_kuts_list.ResumeLayout(False)
        CType(Me.dgvInput_kuts_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_list_head.ResumeLayout(False)
        Me.gpbInput_kuts_list_head.PerformLayout()
        CType(Me.picInput_kuts_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInput_kuts_new_material_all.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_scanned_text.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_scanned_text.PerformLayout()
        CType(Me.picInput_kuts_new_material_all_scanned_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_all_qty.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_qty.PerformLayout()
        CType(Me.picInput_kuts_new_material_all_qty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_all_prod_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_prod_batch.PerformLayout()
        CType(Me.picInput_kuts_new_material_all_prod_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_all_m_need.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_melt_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_melt_batch.PerformLayout()
        CType(Me.picInput_kuts_new_material_all_melt_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_all_material.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_t_order.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_date.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_order.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_head.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_head.PerformLayout()
        CType(Me.picInput_kuts_new_all_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInput_kuts_new_material_melt_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_ScannedText.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_all_ScannedText.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.ResumeLayout(False)
        Me.lblInput_kuts_new_material_melt_batch_prod_batch.PerformLayout()
        CType(Me.picInput_kuts_new_material_melt_batch_prod_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_melt_batch_m_need.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_melt_batch.PerformLayout()
        CType(Me.picInput_kuts_new_material_melt_batch_melt_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_melt_batch_material.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_t_order.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_date.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_order.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_head.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_melt_batch_head.PerformLayout()
        CType(Me.picInput_kuts_new_material_melt_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInput_kuts_new_material_prod_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_prod_batch.PerformLayout()
        CType(Me.picInput_kuts_new_material_prod_batch_prod_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInput_kuts_new_material_prod_batch_m_need.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_material.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_t_order.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_date.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_order.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_head.ResumeLayout(False)
        Me.gpbInput_kuts_new_material_prod_batch_head.PerformLayout()
        CType(Me.picInput_kuts_new_material_prod_batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInput_kuts_ongoing.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_prod_batch.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_melt_batch.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_batch_qty.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_material.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_palett.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_pl_qty.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_head.ResumeLayout(False)
        Me.gpbInput_kuts_ongoing_head.PerformLayout()
        CType(Me.picInput_kuts_ongoing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabShowWarnings.ResumeLayout(False)
        CType(Me.dgvWarnings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
