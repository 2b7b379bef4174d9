Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Creates the controls that the pieces of this form declare, names them, puts the tab pages
    ''' in tabeTouch and the tool strip items in ToolStrip1 (items of a drop-down button under the
    ''' button whose name they extend). Each control sits in the page, group box, panel or table
    ''' layout whose code uses it, in a plain layout sized to its text, the keypads as grids of keys;
    ''' the machine, clock and status controls sit in a column left of tabeTouch, as the code's
    ''' tabeTouch location implies. Controls that the code creates itself are left to it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblScrap = New Label()
        Me.gpbStop_reason = New GroupBox()
        Me.picStop_reason = New PictureBox()
        Me.lblStop_reason_caption = New Label()
        Me.lblStop_reason_list = New Label()
        Me.gpbEnter_first_piece_head = New GroupBox()
        Me.picEnter_first_piece = New PictureBox()
        Me.lblFirst_piece_control = New Label()
        Me.gpbMachine_stopped = New GroupBox()
        Me.picMachine_stopped = New PictureBox()
        Me.lblMachine_stopped = New Label()
        Me.gpbMachine_running_no_order = New GroupBox()
        Me.picMachine_running_no_order = New PictureBox()
        Me.lblMachine_ro = New Label()
        Me.gpbPrint = New GroupBox()
        Me.picPrints = New PictureBox()
        Me.lblPrint = New Label()
        Me.status_cserver_image = New PictureBox()
        Me.status_cserver_image_error = New PictureBox()
        Me.last_order_update_image = New PictureBox()
        Me.machine_status_image = New PictureBox()
        Me.PictureBox21 = New PictureBox()
        Me.PictureBox20 = New PictureBox()
        Me.tmrCollector_hello = New Timer(Me.components)
        Me.lblInfo = New Label()
        Me.lblTime = New Label()
        Me.tmrClock = New Timer(Me.components)
        Me.lblClock = New Label()
        Me.chMachine_today_rapport = New dotnetCHARTING.WinForms.Chart()
        Me.tabpScrap_history = New TabPage()
        Me.pivScrap_history = New GroupBox()
        Me.picScrap_history = New PictureBox()
        Me.lblScrap_hst = New Label()
        Me.btnScrap_history = New Button()
        Me.gbxScrap_history = New GroupBox()
        Me.lblScrap_history_no = New Label()
        Me.lblScrap_history_reason = New Label()
        Me.lblScrap_history_time = New Label()
        Me.lblScrap_history_part_no = New Label()
        Me.lblScrap_history_work_order_no = New Label()
        Me.pnlScrap_history1 = New Panel()
        Me.lblScrap_history_no1 = New Label()
        Me.lblScrap_history_reason1 = New Label()
        Me.lblScrap_history_time1 = New Label()
        Me.lblScrap_history_part_no1 = New Label()
        Me.lblScrap_history_work_order_no1 = New Label()
        Me.pnlScrap_history10 = New Panel()
        Me.lblScrap_history_no10 = New Label()
        Me.lblScrap_history_reason10 = New Label()
        Me.lblScrap_history_time10 = New Label()
        Me.lblScrap_history_part_no10 = New Label()
        Me.lblScrap_history_work_order_no10 = New Label()
        Me.pnlScrap_history9 = New Panel()
        Me.lblScrap_history_no9 = New Label()
        Me.lblScrap_history_reason9 = New Label()
        Me.lblScrap_history_time9 = New Label()
        Me.lblScrap_history_part_no9 = New Label()
        Me.lblScrap_history_work_order_no9 = New Label()
        Me.pnlScrap_history8 = New Panel()
        Me.lblScrap_history_no8 = New Label()
        Me.lblScrap_history_reason8 = New Label()
        Me.lblScrap_history_time8 = New Label()
        Me.lblScrap_history_part_no8 = New Label()
        Me.lblScrap_history_work_order_no8 = New Label()
        Me.pnlScrap_history7 = New Panel()
        Me.lblScrap_history_no7 = New Label()
        Me.lblScrap_history_reason7 = New Label()
        Me.lblScrap_history_time7 = New Label()
        Me.lblScrap_history_part_no7 = New Label()
        Me.lblAct_rest_time5 = New Label()
        Me.lblAct_machine5 = New Label()
        Me.act_panel6 = New Panel()
        Me.lblAct_TO_article6 = New Label()
        Me.lblAct_time6 = New Label()
        Me.imgAct_status6 = New Panel()
        Me.lblAct_rest_quantity6 = New Label()
        Me.lblAct_planned_quantity6 = New Label()
        Me.lblAct_rest_time6 = New Label()
        Me.lblAct_machine6 = New Label()
        Me.act_panel7 = New Panel()
        Me.lblAct_TO_article7 = New Label()
        Me.lblAct_time7 = New Label()
        Me.imgAct_status7 = New Panel()
        Me.lblAct_rest_quantity7 = New Label()
        Me.lblAct_planned_quantity7 = New Label()
        Me.lblAct_rest_time7 = New Label()
        Me.lblAct_machine7 = New Label()
        Me.act_panel12 = New Panel()
        Me.lblAct_TO_article12 = New Label()
        Me.lblAct_time12 = New Label()
        Me.imgAct_status12 = New Panel()
        Me.lblAct_rest_quantity12 = New Label()
        Me.lblAct_planned_quantity12 = New Label()
        Me.lblAct_rest_time12 = New Label()
        Me.lblAct_machine12 = New Label()
        Me.act_panel11 = New Panel()
        Me.lblAct_TO_article11 = New Label()
        Me.lblAct_time11 = New Label()
        Me.imgAct_status11 = New Panel()
        Me.lblAct_rest_quantity11 = New Label()
        Me.lblAct_planned_quantity11 = New Label()
        Me.lblAct_rest_time11 = New Label()
        Me.lblAct_machine11 = New Label()
        Me.act_panel10 = New Panel()
        Me.lblAct_TO_article10 = New Label()
        Me.lblAct_time10 = New Label()
        Me.imgAct_status10 = New Panel()
        Me.lblAct_rest_quantity10 = New Label()
        Me.lblAct_planned_quantity10 = New Label()
        Me.lblAct_rest_time10 = New Label()
        Me.lblAct_machine10 = New Label()
        Me.act_panel9 = New Panel()
        Me.lblAct_TO_article9 = New Label()
        Me.lblAct_time9 = New Label()
        Me.imgAct_status9 = New Panel()
        Me.lblAct_rest_quantity9 = New Label()
        Me.lblAct_planned_quantity9 = New Label()
        Me.lblAct_rest_time9 = New Label()
        Me.lblAct_machine9 = New Label()
        Me.act_panel8 = New Panel()
        Me.lblAct_TO_article8 = New Label()
        Me.lblAct_time8 = New Label()
        Me.imgAct_status8 = New Panel()
        Me.lblAct_rest_quantity8 = New Label()
        Me.lblAct_planned_quantity8 = New Label()
        Me.lblAct_rest_time8 = New Label()
        Me.lblAct_machine8 = New Label()
        Me.lblStat_part_desc = New Label()
        Me.lblStat_part_desc_head = New Label()
        Me.lblStat_planned_quantity = New Label()
        Me.lblStat_planned_quantity_head = New Label()
        Me.lblStat_time_per_piece = New Label()
        Me.lblStat_remaining_quantity = New Label()
        Me.lblStat_remaining_quantity_head = New Label()
        Me.lblStat_scrap_quantity = New Label()
        Me.lblStat_order_scrap_head_qty = New Label()
        Me.lblStat_run_quantity = New Label()
        Me.lblStat_run_quantity_head = New Label()
        Me.lblStat_plan_c_time = New Label()
        Me.gpbStat3 = New GroupBox()
        Me.lblStat_remaining_quantity3 = New Label()
        Me.btnRed_card_print = New Button()
        Me.btnGreen_card_print = New Button()
        Me.lblStat_remaining_quantity_head3 = New Label()
        Me.lblStat_run_quantity3 = New Label()
        Me.lblStat_run_quantity_head3 = New Label()
        Me.lblStat_planned_quantity3 = New Label()
        Me.lblStat_planned_quantity_head3 = New Label()
        Me.lblStat_part_desc3 = New Label()
        Me.lblStat_part_desc_head3 = New Label()
        Me.lblStat_part_no3 = New Label()
        Me.lblStat_part_no_head3 = New Label()
        Me.lblStat_order_orderno3 = New Label()
        Me.lblStat_order_orderno_head3 = New Label()
        Me.gpbMachine_eff3 = New GroupBox()
        Me.gpbScrap3 = New GroupBox()
        Me.lblStat_scrap_quantity3 = New Label()
        Me.gpbTime_per_piece3 = New GroupBox()
        Me.lblStat_plan_c_time3 = New Label()
        Me.lblStat_time_per_piece3 = New Label()
        Me.gpbTAK3 = New GroupBox()
        Me.gpbStat2 = New GroupBox()
        Me.lblStat_remaining_quantity2 = New Label()
        Me.lblStat_remaining_quantity_head2 = New Label()
        Me.lblStat_run_quantity2 = New Label()
        Me.lblStat_run_quantity_head2 = New Label()
        Me.lblStat_planned_quantity2 = New Label()
        Me.lblStat_planned_quantity_head2 = New Label()
        Me.lblStat_part_desc2 = New Label()
        Me.lblStat_part_desc_head2 = New Label()
        Me.lblStat_part_no2 = New Label()
        Me.lblStat_part_no_head2 = New Label()
        Me.lblStat_order_orderno2 = New Label()
        Me.lblStat_order_orderno_head2 = New Label()
        Me.gpbMachine_eff2 = New GroupBox()
        Me.gpbScrap2 = New GroupBox()
        Me.lblStat_scrap_quantity2 = New Label()
        Me.gpbTime_per_piece2 = New GroupBox()
        Me.lblStat_plan_c_time2 = New Label()
        Me.lblStat_time_per_piece2 = New Label()
        Me.gpbTAK2 = New GroupBox()
        Me.lblStat_scrap_quantity_procent3 = New Label()
        Me.lblStat_scrap_quantity_procent2 = New Label()
        Me.lblStat_scrap_quantity_procent = New Label()
        Me.lblStat_start_date = New Label()
        Me.lblStat_start_date_head = New Label()
        Me.lblStat_stop_date = New Label()
        Me.lblStat_stop_date_head = New Label()
        Me.lblStat_stop_date3 = New Label()
        Me.lblStat_stop_date_head3 = New Label()
        Me.lblStat_start_date3 = New Label()
        Me.lblStat_start_date_head3 = New Label()
        Me.lblStat_stop_date2 = New Label()
        Me.lblStat_stop_date_head2 = New Label()
        Me.lblStat_start_date2 = New Label()
        Me.lblStat_start_date_head2 = New Label()
        Me.lblStat_quality = New Label()
        Me.lblStat_quality_head = New Label()
        Me.lblStat_speed = New Label()
        Me.lblStat_order_speed_head = New Label()
        Me.lblStat_machine_use = New Label()
        Me.lblStat_order_mach_eff_head = New Label()
        Me.lblStat_quality3 = New Label()
        Me.lblStat_quality_head3 = New Label()
        Me.lblStat_speed3 = New Label()
        Me.lblStat_order_speed_head3 = New Label()
        Me.lblStat_machine_use3 = New Label()
        Me.lblStat_order_mach_eff_head3 = New Label()
        Me.lblStat_quality2 = New Label()
        Me.lblStat_quality_head2 = New Label()
        Me.lblStat_speed2 = New Label()
        Me.lblStat_order_speed_head2 = New Label()
        Me.lblStat_machine_use2 = New Label()
        Me.lblStat_order_mach_eff_head2 = New Label()
        Me.lblStop_reason_desc_start = New Label()
        Me.lblStop_reason_description = New Label()
        Me.lblStop_reason_desc_time = New Label()
        Me.lblStop_reason_desc_stopp = New Label()
        Me.lblStop_reason_description_caption = New Label()
        Me.lblStat_order_scrap_head_qty3 = New Label()
        Me.lblStat_order_scrap_head_qty2 = New Label()
        Me.picStop_reason_hst_edit1 = New PictureBox()
        Me.picStop_reason_hst_edit14 = New PictureBox()
        Me.picStop_reason_hst_edit13 = New PictureBox()
        Me.picStop_reason_hst_edit12 = New PictureBox()
        Me.picStop_reason_hst_edit11 = New PictureBox()
        Me.picStop_reason_hst_edit10 = New PictureBox()
        Me.picStop_reason_hst_edit9 = New PictureBox()
        Me.picStop_reason_hst_edit8 = New PictureBox()
        Me.picStop_reason_hst_edit7 = New PictureBox()
        Me.picStop_reason_hst_edit6 = New PictureBox()
        Me.picStop_reason_hst_edit5 = New PictureBox()
        Me.picStop_reason_hst_edit4 = New PictureBox()
        Me.picStop_reason_hst_edit3 = New PictureBox()
        Me.picStop_reason_hst_edit2 = New PictureBox()
        Me.pict_order = New PictureBox()
        Me.picTop = New PictureBox()
        Me.picLogga = New PictureBox()
        Me.time_progress_bar = New ProgressBar()
        Me.quantity_progress_bar = New ProgressBar()
        Me.tabpStop_text = New TabPage()
        Me.gpbStop_text = New GroupBox()
        Me.button_key_1 = New Button()
        Me.button_key_a = New Button()
        Me.button_key_aa = New Button()
        Me.button_key_p = New Button()
        Me.button_key_o = New Button()
        Me.button_key_i = New Button()
        Me.button_key_u = New Button()
        Me.button_key_y = New Button()
        Me.button_key_t = New Button()
        Me.button_key_r = New Button()
        Me.button_key_e = New Button()
        Me.button_key_w = New Button()
        Me.button_key_q = New Button()
        Me.btnStop_text_delete = New Button()
        Me.lblOrder = New Label()
        Me.button_key_plus = New Button()
        Me.button_key_0 = New Button()
        Me.button_key_9 = New Button()
        Me.button_key_8 = New Button()
        Me.button_key_7 = New Button()
        Me.button_key_6 = New Button()
        Me.button_key_5 = New Button()
        Me.button_key_4 = New Button()
        Me.button_key_3 = New Button()
        Me.button_key_2 = New Button()
        Me.txtStop_reason_text = New TextBox()
        Me.button_key_space = New Button()
        Me.button_key_dot = New Button()
        Me.button_key_comma = New Button()
        Me.button_key_m = New Button()
        Me.button_key_n = New Button()
        Me.button_key_b = New Button()
        Me.button_key_v = New Button()
        Me.button_key_c = New Button()
        Me.button_key_x = New Button()
        Me.button_key_z = New Button()
        Me.button_key_oo = New Button()
        Me.button_key_l = New Button()
        Me.button_key_k = New Button()
        Me.button_key_j = New Button()
        Me.button_key_h = New Button()
        Me.button_key_g = New Button()
        Me.button_key_f = New Button()
        Me.button_key_d = New Button()
        Me.button_key_s = New Button()
        Me.btnStop_text_abort = New Button()
        Me.btnStop_text_save = New Button()
        Me.button_key_ae = New Button()
        Me.gpbStop_test_head = New GroupBox()
        Me.picStop_text = New PictureBox()
        Me.lblStop_text = New Label()
        Me.button_key_shift = New Button()
        Me.button_key_special10 = New Button()
        Me.button_key_special9 = New Button()
        Me.button_key_special8 = New Button()
        Me.button_key_special7 = New Button()
        Me.button_key_special6 = New Button()
        Me.button_key_special5 = New Button()
        Me.button_key_special4 = New Button()
        Me.button_key_special3 = New Button()
        Me.button_key_special2 = New Button()
        Me.button_key_special1 = New Button()
        Me.btn_negative = New Button()
        Me.gpbOrder_scrap = New GroupBox()
        Me.Lbl_order_scrap = New Label()
        Me.btnStat_stop_reason1 = New Button()
        Me.btnStat_stop_reason3 = New Button()
        Me.btnStat_stop_reason2 = New Button()
        Me.ttpetouch = New ToolTip(Me.components)
        Me.picStop_note_edit1 = New PictureBox()
        Me.picStop_note_edit4 = New PictureBox()
        Me.picStop_note_edit3 = New PictureBox()
        Me.picStop_note_edit2 = New PictureBox()
        Me.picStop_note_edit14 = New PictureBox()
        Me.picStop_note_edit13 = New PictureBox()
        Me.picStop_note_edit12 = New PictureBox()
        Me.picStop_note_edit11 = New PictureBox()
        Me.picStop_note_edit10 = New PictureBox()
        Me.picStop_note_edit9 = New PictureBox()
        Me.picStop_note_edit8 = New PictureBox()
        Me.picStop_note_edit7 = New PictureBox()
        Me.picStop_note_edit6 = New PictureBox()
        Me.picStop_note_edit5 = New PictureBox()
        Me.btnScrap_up = New Button()
        Me.btnScrap_down = New Button()
        Me.notes_menu = New ToolStripButton()
        Me.activities_sep = New ToolStripSeparator()
        Me.tabpNote = New TabPage()
        Me.gpbNotes_head = New GroupBox()
        Me.picNote = New PictureBox()
        Me.lblNote_head = New Label()
        Me.gpbNote = New GroupBox()
        Me.txtNote = New TextBox()
        Me.btnNote_shift = New Button()
        Me.btnNote_ae = New Button()
        Me.btnNote_space = New Button()
        Me.btnNote_point = New Button()
        Me.btnNote_comma = New Button()
        Me.btnNote_m = New Button()
        Me.btnNote_n = New Button()
        Me.btnNote_b = New Button()
        Me.btnNote_v = New Button()
        Me.btnNote_c = New Button()
        Me.btnNote_x = New Button()
        Me.btnNote_z = New Button()
        Me.btnNote_oo = New Button()
        Me.btnNote_l = New Button()
        Me.btnNote_k = New Button()
        Me.btnNote_j = New Button()
        Me.btnNote_h = New Button()
        Me.btnNote_g = New Button()
        Me.btnNote_f = New Button()
        Me.btnNote_d = New Button()
        Me.btnNote_s = New Button()
        Me.btnNote_a = New Button()
        Me.btnNote_aa = New Button()
        Me.btnNote_p = New Button()
        Me.btnNote_o = New Button()
        Me.btnNote_i = New Button()
        Me.btnNote_u = New Button()
        Me.btnNote_y = New Button()
        Me.btnNote_t = New Button()
        Me.btnNote_r = New Button()
        Me.btnNote_e = New Button()
        Me.btnNote_w = New Button()
        Me.btnNote_q = New Button()
        Me.btnNote_add = New Button()
        Me.btnNote_0 = New Button()
        Me.btnNote_9 = New Button()
        Me.btnNote_8 = New Button()
        Me.btnNote_7 = New Button()
        Me.btnNote_6 = New Button()
        Me.btnNote_5 = New Button()
        Me.btnNote_4 = New Button()
        Me.btnNote_3 = New Button()
        Me.btnNote_2 = New Button()
        Me.btnNote_1 = New Button()
        Me.btnNote_cancel = New Button()
        Me.btnNote_save = New Button()
        Me.btnNote_delete = New Button()
        Me.btnEnter = New Button()
        Me.btnNote_backspace = New Button()
        Me.statistics_menu = New ToolStripDropDownButton()
        Me.statistics_menu_stop_reason = New ToolStripMenuItem()
        Me.statistics_menu_stop_reason_sep = New ToolStripSeparator()
        Me.statistics_menu_order = New ToolStripMenuItem()
        Me.lblPlan_op5 = New Label()
        Me.lblPlan_op3 = New Label()
        Me.lblPlan_op2 = New Label()
        Me.lblPlan_op1 = New Label()
        Me.tabpGood_qty = New TabPage()
        Me.gpbGood_qty_head = New GroupBox()
        Me.picGood_qty = New PictureBox()
        Me.lblGood_qty = New Label()
        Me.btnGood_qty_minus = New Button()
        Me.btnGood_qty_dot = New Button()
        Me.btnGood_qty_cancel = New Button()
        Me.btnGood_qty_save = New Button()
        Me.btnGood_qty_c = New Button()
        Me.btnGood_qty_0 = New Button()
        Me.btnGood_qty_3 = New Button()
        Me.tabpFirst_piece = New System.Windows.Forms.TabPage()
        Me.tabpEnter_start_up_scarp = New System.Windows.Forms.TabPage()
        Me.txtScrap_qty = New System.Windows.Forms.TextBox()
        Me.btnGood_qty_2 = New Button()
        Me.btnGood_qty_1 = New Button()
        Me.btnGood_qty_6 = New Button()
        Me.btnGood_qty_5 = New Button()
        Me.btnGood_qty_4 = New Button()
        Me.btnGood_qty_9 = New Button()
        Me.btnGood_qty_8 = New Button()
        Me.btnGood_qty_7 = New Button()
        Me.lblGood_qty_number = New Label()
        Me.txtGood_qty_number = New TextBox()
        Me.lblScrap_history_good_qty14 = New Label()
        Me.lblScrap_history_good_qty13 = New Label()
        Me.lblScrap_history_good_qty12 = New Label()
        Me.lblScrap_history_good_qty11 = New Label()
        Me.lblScrap_history_good_qty10 = New Label()
        Me.lblScrap_history_good_qty9 = New Label()
        Me.lblScrap_history_good_qty8 = New Label()
        Me.lblScrap_history_good_qty7 = New Label()
        Me.lblScrap_history_good_qty6 = New Label()
        Me.lblScrap_history_good_qty5 = New Label()
        Me.lblScrap_history_good_qty4 = New Label()
        Me.lblScrap_history_good_qty3 = New Label()
        Me.lblScrap_history_good_qty2 = New Label()
        Me.lblScrap_history_good_qty1 = New Label()
        Me.lblScrap_history_good_qty = New Label()
        Me.btnOverview_scroll_last = New Button()
        Me.btnOverview_scroll_first = New Button()
        Me.btnOverview_scroll_down = New Button()
        Me.btnOverview_scroll_up = New Button()
        Me.tabpEnter_start_up_scarp_confirm = New TabPage()
        Me.btnStart_up_scrap_confirm = New Button()
        Me.btnStart_up_scrap_cancel = New Button()
        Me.lblStart_up_scrap_confirm = New Label()
        Me.bgwVerify_orders = New System.ComponentModel.BackgroundWorker()
        Me.gpbEtner_start_up_scrap = New GroupBox()
        Me.picEnter_start_up_scrap = New PictureBox()
        Me.lblStart_up_scrap_scrap = New Label()
        Me.gpbEnter_start_up_scrap_confirm_head = New GroupBox()
        Me.picEnter_start_up_scrap_confirm = New PictureBox()
        Me.lblStart_up_scrap_confirm_head = New Label()
        Me.other_menu = New ToolStripDropDownButton()
        Me.other_menu_good_qty = New ToolStripMenuItem()
        Me.notes_sep = New ToolStripSeparator()
        Me.TabpSF1 = New TabPage()
        Me.btnSF1_cancel = New Button()
        Me.btnSF1_save = New Button()
        Me.btnSF1_C = New Button()
        Me.BtnSF1_0 = New Button()
        Me.btnSF1_3 = New Button()
        Me.btnSF1_2 = New Button()
        Me.btnSF1_1 = New Button()
        Me.btnSF1_6 = New Button()
        Me.btnSF1_5 = New System.Windows.Forms.Button()
        Me.btnSF1_4 = New System.Windows.Forms.Button()
        Me.btnSF1_9 = New System.Windows.Forms.Button()
        Me.btnSF1_8 = New System.Windows.Forms.Button()
        Me.btnSF1_7 = New System.Windows.Forms.Button()
        Me.lblSF1 = New System.Windows.Forms.Label()
        Me.txt_SF1_qty = New System.Windows.Forms.TextBox()
        Me.gpbSF1_head = New System.Windows.Forms.GroupBox()
        Me.picSF1 = New System.Windows.Forms.PictureBox()
        Me.lblSF1_head = New System.Windows.Forms.Label()
        Me.SF1_menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnEnter_start_up_scrap_cancel = New System.Windows.Forms.Button()
        Me.tmrStatus_TCP = New System.Windows.Forms.Timer(Me.components)
        Me.bgwStatus_TCP = New System.ComponentModel.BackgroundWorker()
        Me.tabpStopreason_group = New System.Windows.Forms.TabPage()
        Me.lblStopreason_group_lst_head = New System.Windows.Forms.Label()
        Me.gpbStop_reason_group_head = New System.Windows.Forms.GroupBox()
        Me.picStop_reason_group = New System.Windows.Forms.PictureBox()
        Me.lblStopreason_group_head = New System.Windows.Forms.Label()
        Me.btnStopreason_group_cancel = New System.Windows.Forms.Button()
        Me.btnStopreason_group_choice = New System.Windows.Forms.Button()
        Me.btnStopreason_group_down = New System.Windows.Forms.Button()
        Me.btnStopreason_group_up = New System.Windows.Forms.Button()
        Me.lstStopreason_group = New System.Windows.Forms.ListBox()
        Me.tabpLogin = New System.Windows.Forms.TabPage()
        Me.gpbLogin_head = New System.Windows.Forms.GroupBox()
        Me.picLogin = New System.Windows.Forms.PictureBox()
        Me.lblLogin = New System.Windows.Forms.Label()
        Me.gpbLogin = New System.Windows.Forms.GroupBox()
        Me.btnLogin_cancel = New System.Windows.Forms.Button()
        Me.btnLogin_ok = New System.Windows.Forms.Button()
        Me.txtLogin_password = New System.Windows.Forms.TextBox()
        Me.txtLogin_username = New System.Windows.Forms.TextBox()
        Me.lblLogin_password = New System.Windows.Forms.Label()
        Me.lblLogin_username = New System.Windows.Forms.Label()
        Me.btnStop_text_minus = New System.Windows.Forms.Button()
        Me.picShow_all_running_orders = New System.Windows.Forms.PictureBox()
        Me.tabpRunning_orders = New System.Windows.Forms.TabPage()
        Me.gpbRunning_order_head = New System.Windows.Forms.GroupBox()
        Me.picRunning_orders = New System.Windows.Forms.PictureBox()
        Me.lblRunning_orders_head = New System.Windows.Forms.Label()
        Me.btnRunning_orders_stop_order = New System.Windows.Forms.Button()
        Me.btnStopreason_group_history = New System.Windows.Forms.Button()
        Me.SF2_menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblSF2_location = New System.Windows.Forms.Label()
        Me.lblHead2 = New System.Windows.Forms.Label()
        Me.lblHead1 = New System.Windows.Forms.Label()
        Me.gpbProxy_settings = New System.Windows.Forms.GroupBox()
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
        Me.btnProxy_settings_save = New System.Windows.Forms.Button()
        Me.gpbEnter_first_piece_machine_dep = New System.Windows.Forms.GroupBox()
        Me.gpbEnter_first_piece_dep = New System.Windows.Forms.GroupBox()
        Me.btnEnter_first_p_machine_stop = New System.Windows.Forms.Button()
        Me.btnEnter_first_p_machine_suo = New System.Windows.Forms.Button()
        Me.btnEnter_first_p_machine_running = New System.Windows.Forms.Button()
        Me.gpbEnter_first_piece_machine_id = New System.Windows.Forms.GroupBox()
        Me.btnEnter_first_p_machine_status = New System.Windows.Forms.Button()
        Me.gpbEnter_first_piece = New System.Windows.Forms.GroupBox()
        Me.gpbEnter_first_piece_planned = New System.Windows.Forms.GroupBox()
        Me.lblEnter_first_p_plan_setup = New System.Windows.Forms.Label()
        Me.gpbEnter_first_piece_used = New System.Windows.Forms.GroupBox()
        Me.lblEnter_first_p_used_setup = New System.Windows.Forms.Label()
        Me.gpbEnter_first_piece_reamin = New System.Windows.Forms.GroupBox()
        Me.lblEnter_first_p_remaining_setup = New System.Windows.Forms.Label()
        Me.bgwFirst_piece_information = New System.ComponentModel.BackgroundWorker()
        Me.btnDownload_new_version = New System.Windows.Forms.Button()
        Me.tabpCavities = New System.Windows.Forms.TabPage()
        Me.gpbCavities = New System.Windows.Forms.GroupBox()
        Me.picCavities = New System.Windows.Forms.PictureBox()
        Me.lblCavitites = New System.Windows.Forms.Label()
        Me.tmrUpdate_overview = New System.Windows.Forms.Timer(Me.components)
        Me.btnCavities_cancel = New System.Windows.Forms.Button()
        Me.btnCavities_save = New System.Windows.Forms.Button()
        Me.btnCavities_c = New System.Windows.Forms.Button()
        Me.btnCavities_0 = New System.Windows.Forms.Button()
        Me.btnCavities_3 = New System.Windows.Forms.Button()
        Me.btnCavities_2 = New System.Windows.Forms.Button()
        Me.btnCavities_1 = New System.Windows.Forms.Button()
        Me.btnCavities_6 = New System.Windows.Forms.Button()
        Me.btnCavities_5 = New System.Windows.Forms.Button()
        Me.btnCavities_4 = New System.Windows.Forms.Button()
        Me.btnCavities_9 = New System.Windows.Forms.Button()
        Me.btnCavities_8 = New System.Windows.Forms.Button()
        Me.btnCavities_7 = New System.Windows.Forms.Button()
        Me.lblCavities_head = New System.Windows.Forms.Label()
        Me.txtCavities = New System.Windows.Forms.TextBox()
        Me.imgOrder_pl_material5 = New System.Windows.Forms.Panel()
        Me.imgOrder_pl_material3 = New System.Windows.Forms.Panel()
        Me.imgOrder_pl_material2 = New System.Windows.Forms.Panel()
        Me.imgOrder_pl_material1 = New System.Windows.Forms.Panel()
        Me.tabpEmployee = New System.Windows.Forms.TabPage()
        Me.gpbEmployee_head = New System.Windows.Forms.GroupBox()
        Me.picEmployee = New System.Windows.Forms.PictureBox()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.gpbEmployee = New System.Windows.Forms.GroupBox()
        Me.btnEmployee_shift = New System.Windows.Forms.Button()
        Me.btnEmployee_ae = New System.Windows.Forms.Button()
        Me.btnEmployee_cancel = New System.Windows.Forms.Button()
        Me.btnEmployee_ok = New System.Windows.Forms.Button()
        Me.btnEmployee_space = New Button()
        Me.btnEmployee_m = New Button()
        Me.btnEmployee_n = New Button()
        Me.btnEmployee_b = New Button()
        Me.btnEmployee_v = New Button()
        Me.btnEmployee_c = New Button()
        Me.btnEmployee_x = New Button()
        Me.btnEmployee_z = New Button()
        Me.btnEmployee_oo = New Button()
        Me.btnEmployee_l = New Button()
        Me.btnEmployee_k = New Button()
        Me.btnEmployee_j = New Button()
        Me.btnEmployee_h = New Button()
        Me.btnEmployee_g = New Button()
        Me.btnEmployee_f = New Button()
        Me.btnEmployee_d = New Button()
        Me.btnEmployee_s = New Button()
        Me.btnEmployee_a = New Button()
        Me.btnEmployee_aa = New Button()
        Me.btnEmployee_p = New Button()
        Me.btnEmployee_o = New Button()
        Me.btnEmployee_i = New Button()
        Me.btnEmployee_u = New Button()
        Me.btnEmployee_y = New Button()
        Me.btnEmployee_t = New Button()
        Me.btnEmployee_r = New Button()
        Me.btnEmployee_e = New Button()
        Me.btnEmployee_w = New Button()
        Me.btnEmployee_q = New Button()
        Me.btnEmployee_delete = New Button()
        Me.btnEmployee_0 = New Button()
        Me.btnEmployee_9 = New Button()
        Me.btnEmployee_8 = New Button()
        Me.btnEmployee_7 = New Button()
        Me.btnEmployee_6 = New Button()
        Me.btnEmployee_5 = New Button()
        Me.btnEmployee_4 = New Button()
        Me.btnEmployee_3 = New Button()
        Me.btnEmployee_2 = New Button()
        Me.btnEmployee_1 = New Button()
        Me.txtEmployee = New TextBox()
        Me.btnEmployee_backspace = New Button()
        Me.lblOrder_coming_material_control = New Label()
        Me.lblOrder_coming_rapp = New Label()
        Me.lblPlan_rapp5 = New Label()
        Me.lblScrap_history_work_order_no7 = New System.Windows.Forms.Label()
        Me.pnlScrap_history6 = New System.Windows.Forms.Panel()
        Me.lblScrap_history_no6 = New System.Windows.Forms.Label()
        Me.lblScrap_history_reason6 = New System.Windows.Forms.Label()
        Me.lblScrap_history_time6 = New System.Windows.Forms.Label()
        Me.lblScrap_history_part_no6 = New System.Windows.Forms.Label()
        Me.lblScrap_history_work_order_no6 = New System.Windows.Forms.Label()
        Me.pnlScrap_history5 = New System.Windows.Forms.Panel()
        Me.lblScrap_history_no5 = New System.Windows.Forms.Label()
        Me.lblScrap_history_reason5 = New System.Windows.Forms.Label()
        Me.lblScrap_history_time5 = New System.Windows.Forms.Label()
        Me.lblScrap_history_part_no5 = New System.Windows.Forms.Label()
        Me.lblScrap_history_work_order_no5 = New System.Windows.Forms.Label()
        Me.pnlScrap_history4 = New System.Windows.Forms.Panel()
        Me.lblScrap_history_no4 = New System.Windows.Forms.Label()
        Me.lblScrap_history_reason4 = New System.Windows.Forms.Label()
        Me.lblScrap_history_time4 = New System.Windows.Forms.Label()
        Me.lblScrap_history_part_no4 = New System.Windows.Forms.Label()
        Me.lblScrap_history_work_order_no4 = New System.Windows.Forms.Label()
        Me.pnlScrap_history3 = New System.Windows.Forms.Panel()
        Me.lblScrap_history_no3 = New System.Windows.Forms.Label()
        Me.lblScrap_history_reason3 = New System.Windows.Forms.Label()
        Me.lblScrap_history_time3 = New System.Windows.Forms.Label()
        Me.lblScrap_history_part_no3 = New System.Windows.Forms.Label()
        Me.lblScrap_history_work_order_no3 = New System.Windows.Forms.Label()
        Me.pnlScrap_history2 = New System.Windows.Forms.Panel()
        Me.lblScrap_history_no2 = New System.Windows.Forms.Label()
        Me.lblScrap_history_reason2 = New System.Windows.Forms.Label()
        Me.lblScrap_history_time2 = New System.Windows.Forms.Label()
        Me.lblScrap_history_part_no2 = New System.Windows.Forms.Label()
        Me.lblScrap_history_work_order_no2 = New System.Windows.Forms.Label()
        Me.scrap_menu = New System.Windows.Forms.ToolStripButton()
        Me.btnStop_reason_history = New System.Windows.Forms.Button()
        Me.tabpStop_reason_history = New System.Windows.Forms.TabPage()
        Me.gpbStop_reason_history_head = New System.Windows.Forms.GroupBox()
        Me.picStop_reason_history = New System.Windows.Forms.PictureBox()
        Me.lblStop_reason_history = New System.Windows.Forms.Label()
        Me.pnlStop_reason9 = New System.Windows.Forms.Panel()
        Me.lblStop_reason_hst_stop_reason9 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_time9 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_stopp9 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_start9 = New System.Windows.Forms.Label()
        Me.pnlStop_reason8 = New System.Windows.Forms.Panel()
        Me.lblStop_reason_hst_stop_reason8 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_time8 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_stopp8 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_start8 = New System.Windows.Forms.Label()
        Me.pnlStop_reason7 = New System.Windows.Forms.Panel()
        Me.lblStop_reason_hst_stop_reason7 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_time7 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_stopp7 = New System.Windows.Forms.Label()
        Me.lblStop_reason_hst_start7 = New System.Windows.Forms.Label()
        Me.btnFirst_piece_control_ready = New Button()
        Me.lblPlan_rapp3 = New System.Windows.Forms.Label()
        Me.lblPlan_rapp2 = New System.Windows.Forms.Label()
        Me.lblPlan_rapp1 = New System.Windows.Forms.Label()
        Me.lblOrder_coming = New System.Windows.Forms.Label()
        Me.picStop_note_edit_no14 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no13 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no12 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no11 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no10 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no9 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no8 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no7 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no6 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no5 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no4 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no3 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no2 = New System.Windows.Forms.PictureBox()
        Me.picStop_note_edit_no1 = New System.Windows.Forms.PictureBox()
        Me.other_menu_reset_cycle = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblScrap_history_employee1 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee14 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee13 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee12 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee11 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee10 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee9 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee8 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee7 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee6 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee5 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee4 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee3 = New System.Windows.Forms.Label()
        Me.lblScrap_history_employee2 = New System.Windows.Forms.Label()
        Me.btnDelete_start_ini = New System.Windows.Forms.Button()
        Me.tabpStart_order_location = New System.Windows.Forms.TabPage()
        Me.gpbStart_order_location_head = New System.Windows.Forms.GroupBox()
        Me.picStart_order_location = New System.Windows.Forms.PictureBox()
        Me.lblStart_order_location = New System.Windows.Forms.Label()
        Me.gpbStart_order_location = New System.Windows.Forms.GroupBox()
        Me.lblStart_order_choosen_locations = New System.Windows.Forms.Label()
        Me.btnStart_order_location15 = New System.Windows.Forms.Button()
        Me.btnStart_order_location13 = New System.Windows.Forms.Button()
        Me.btnStart_order_location12 = New System.Windows.Forms.Button()
        Me.btnStart_order_location14 = New System.Windows.Forms.Button()
        Me.btnStart_order_location1 = New System.Windows.Forms.Button()
        Me.btnStart_order_location2 = New System.Windows.Forms.Button()
        Me.btnStart_order_location3 = New System.Windows.Forms.Button()
        Me.btnStart_order_location4 = New System.Windows.Forms.Button()
        Me.btnStart_order_location5 = New System.Windows.Forms.Button()
        Me.btnStart_order_location6 = New System.Windows.Forms.Button()
        Me.btnStart_order_location7 = New Button()
        Me.btnStart_order_location8 = New Button()
        Me.btnStart_order_location9 = New Button()
        Me.btnStart_order_location10 = New Button()
        Me.btnStart_order_location11 = New Button()
        Me.btnStart_order_location_cancel = New Button()
        Me.btnStart_order_location_ok = New Button()
        Me.tabpOverview_all_running_orders = New TabPage()
        Me.gpbOverview_all_running_orders_head = New GroupBox()
        Me.picOverview_all_running_orders = New PictureBox()
        Me.lblOverview_all_running_orders = New Label()
        Me.btnOverview_all_running_orders_last = New Button()
        Me.btnOverview_all_running_orders_first = New Button()
        Me.btnOverview_all_running_orders_one_row_down = New Button()
        Me.btnOverview_all_running_orders_one_row_up = New Button()
        Me.other_menu_man_setup_time = New ToolStripMenuItem()
        Me.btnOverview_all_runnings_orders_cancel = New Button()
        Me.tabpManuell_setup_time_history = New TabPage()
        Me.pnlManuell_setup_time_hst14 = New Panel()
        Me.lblManuell_setup_time_employee14 = New Label()
        Me.lblManuell_setup_time_location14 = New Label()
        Me.lblManuell_setup_time_hst_date14 = New Label()
        Me.lblManuell_setup_time_hst_part_no14 = New Label()
        Me.lblManuell_setup_time_hst_order_nr14 = New Label()
        Me.pnlManuell_setup_time_hst13 = New Panel()
        Me.lblManuell_setup_time_employee13 = New Label()
        Me.lblManuell_setup_time_location13 = New Label()
        Me.lblManuell_setup_time_hst_date13 = New Label()
        Me.lblManuell_setup_time_hst_part_no13 = New Label()
        Me.lblManuell_setup_time_hst_order_nr13 = New Label()
        Me.pnlManuell_setup_time_hst12 = New Panel()
        Me.lblManuell_setup_time_employee12 = New Label()
        Me.lblManuell_setup_time_location12 = New Label()
        Me.lblManuell_setup_time_hst_date12 = New Label()
        Me.lblManuell_setup_time_hst_part_no12 = New Label()
        Me.lblManuell_setup_time_hst_order_nr12 = New Label()
        Me.pnlManuell_setup_time_hst11 = New Panel()
        Me.lblManuell_setup_time_employee11 = New Label()
        Me.lblManuell_setup_time_location11 = New Label()
        Me.lblManuell_setup_time_hst_date11 = New Label()
        Me.lblManuell_setup_time_hst_part_no11 = New Label()
        Me.lblManuell_setup_time_hst_order_nr11 = New Label()
        Me.pnlManuell_setup_time_hst10 = New Panel()
        Me.lblManuell_setup_time_employee10 = New Label()
        Me.lblManuell_setup_time_location10 = New Label()
        Me.lblManuell_setup_time_hst_date10 = New Label()
        Me.lblManuell_setup_time_hst_part_no10 = New Label()
        Me.lblManuell_setup_time_hst_order_nr10 = New Label()
        Me.pnlManuell_setup_time_hst9 = New Panel()
        Me.lblManuell_setup_time_employee9 = New Label()
        Me.lblManuell_setup_time_location9 = New Label()
        Me.lblManuell_setup_time_hst_date9 = New Label()
        Me.lblManuell_setup_time_hst_part_no9 = New Label()
        Me.lblManuell_setup_time_hst_order_nr9 = New Label()
        Me.pnlManuell_setup_time_hst8 = New Panel()
        Me.lblManuell_setup_time_employee8 = New Label()
        Me.lblManuell_setup_time_location8 = New Label()
        Me.lblManuell_setup_time_hst_date8 = New Label()
        Me.lblManuell_setup_time_hst_part_no8 = New Label()
        Me.lblManuell_setup_time_hst_order_nr8 = New Label()
        Me.pnlManuell_setup_time_hst7 = New Panel()
        Me.lblManuell_setup_time_employee7 = New Label()
        Me.lblManuell_setup_time_location7 = New Label()
        Me.lblManuell_setup_time_hst_date7 = New Label()
        Me.lblManuell_setup_time_hst_part_no7 = New Label()
        Me.lblManuell_setup_time_hst_order_nr7 = New Label()
        Me.pnlManuell_setup_time_hst6 = New Panel()
        Me.lblManuell_setup_time_employee6 = New Label()
        Me.lblManuell_setup_time_location6 = New Label()
        Me.lblManuell_setup_time_hst_date6 = New Label()
        Me.lblManuell_setup_time_hst_part_no6 = New Label()
        Me.lblManuell_setup_time_hst_order_nr6 = New Label()
        Me.pnlManuell_setup_time_hst5 = New Panel()
        Me.lblManuell_setup_time_employee5 = New Label()
        Me.lblManuell_setup_time_location5 = New Label()
        Me.lblManuell_setup_time_hst_date5 = New Label()
        Me.lblManuell_setup_time_hst_part_no5 = New Label()
        Me.lblManuell_setup_time_hst_order_nr5 = New Label()
        Me.pnlManuell_setup_time_hst4 = New Panel()
        Me.lblManuell_setup_time_employee4 = New Label()
        Me.lblManuell_setup_time_location4 = New Label()
        Me.lblManuell_setup_time_hst_date4 = New Label()
        Me.lblManuell_setup_time_hst_part_no4 = New Label()
        Me.lblManuell_setup_time_hst_order_nr4 = New Label()
        Me.pnlManuell_setup_time_hst3 = New Panel()
        Me.lblManuell_setup_time_employee3 = New Label()
        Me.lblManuell_setup_time_location3 = New Label()
        Me.lblManuell_setup_time_hst_date3 = New Label()
        Me.lblManuell_setup_time_hst_part_no3 = New Label()
        Me.lblManuell_setup_time_hst_order_nr3 = New Label()
        Me.pnlManuell_setup_time_hst2 = New Panel()
        Me.lblManuell_setup_time_employee2 = New Label()
        Me.lblManuell_setup_time_location2 = New Label()
        Me.lblManuell_setup_time_hst_date2 = New Label()
        Me.lblManuell_setup_time_hst_part_no2 = New Label()
        Me.lblManuell_setup_time_hst_order_nr2 = New Label()
        Me.pnlManuell_setup_time_hst1 = New Panel()
        Me.lblManuell_setup_time_employee1 = New Label()
        Me.lblManuell_setup_time_location1 = New Label()
        Me.lblManuell_setup_time_hst_date1 = New Label()
        Me.lblManuell_setup_time_hst_part_no1 = New Label()
        Me.lblManuell_setup_time_hst_order_nr1 = New Label()
        Me.gpbManuell_setup_time_hst = New GroupBox()
        Me.lblManuell_setup_time_hst_head7 = New Label()
        Me.lblManuell_setup_time_hst_head6 = New Label()
        Me.lblManuell_setup_time_hst_head3 = New Label()
        Me.lblManuell_setup_time_hst_head2 = New Label()
        Me.lblManuell_setup_time_hst_head1 = New Label()
        Me.gpbManuell_setup_time_hst_head = New GroupBox()
        Me.picManuell_setup_time_hst = New PictureBox()
        Me.lblManuell_setup_time_hst = New Label()
        Me.lblOrder_running_location = New Label()
        Me.lblRun_location2 = New Label()
        Me.lblRun_location1 = New Label()
        Me.lblRun_rapp2 = New Label()
        Me.lblRun_rapp1 = New Label()
        Me.tabpReg_manuell_setup_time = New TabPage()
        Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head = New GroupBox()
        Me.picReg_manual_setup_time = New PictureBox()
        Me.lblReg_manual_setup_time = New Label()
        Me.btnReg_manuell_setup_time_cancel = New Button()
        Me.lblReg_manuell_setup_time_head = New Label()
        Me.txtReg_manuell_setup_time = New TextBox()
        Me.btnReg_manuell_setup_time = New Button()
        Me.btnReg_manuell_setup_time_clear = New Button()
        Me.btnReg_manuell_setup_time0 = New Button()
        Me.btnReg_manuell_setup_time3 = New Button()
        Me.btnReg_manuell_setup_time2 = New Button()
        Me.btnReg_manuell_setup_time1 = New Button()
        Me.btnReg_manuell_setup_time6 = New Button()
        Me.btnReg_manuell_setup_time5 = New Button()
        Me.btnReg_manuell_setup_time4 = New Button()
        Me.btnReg_manuell_setup_time9 = New Button()
        Me.btnReg_manuell_setup_time8 = New Button()
        Me.btnReg_manuell_setup_time7 = New Button()
        Me.btnReg_manuell_setup_time_hst = New Button()
        Me.lblManuell_setup_time_hst_head8 = New Label()
        Me.lblManuell_setup_time_hst_time14 = New Label()
        Me.lblManuell_setup_time_hst_time13 = New Label()
        Me.lblManuell_setup_time_hst_time12 = New Label()
        Me.lblManuell_setup_time_hst_time11 = New Label()
        Me.lblManuell_setup_time_hst_time10 = New Label()
        Me.lblManuell_setup_time_hst_time9 = New Label()
        Me.lblManuell_setup_time_hst_time8 = New Label()
        Me.lblManuell_setup_time_hst_time7 = New Label()
        Me.lblManuell_setup_time_hst_time6 = New Label()
        Me.lblManuell_setup_time_hst_time5 = New Label()
        Me.lblManuell_setup_time_hst_time4 = New Label()
        Me.lblManuell_setup_time_hst_time3 = New Label()
        Me.lblManuell_setup_time_hst_time2 = New Label()
        Me.lblManuell_setup_time_hst_time1 = New Label()
        Me.btnReg_manuell_setup_time_dot = New Button()
        Me.gpbSettings_download = New GroupBox()
        Me.gpbSettings = New GroupBox()
        Me.dgveTouch_parameters = New DataGridView()
        Me.gpbSettings_startfile = New GroupBox()
        Me.gpbSettings_login = New GroupBox()
        Me.lblSF2_time = New Label()
        Me.picScrap_history_text14 = New PictureBox()
        Me.picScrap_history_text13 = New PictureBox()
        Me.picScrap_history_text12 = New PictureBox()
        Me.picScrap_history_text11 = New PictureBox()
        Me.picScrap_history_text10 = New PictureBox()
        Me.picScrap_history_text9 = New PictureBox()
        Me.picScrap_history_text8 = New PictureBox()
        Me.picScrap_history_text7 = New PictureBox()
        Me.picScrap_history_text4 = New PictureBox()
        Me.picScrap_history_text3 = New PictureBox()
        Me.picScrap_history_text1 = New PictureBox()
        Me.tabpMachine_stopped = New System.Windows.Forms.TabPage()
        Me.lblMachine_stopped_total_stop_time = New System.Windows.Forms.Label()
        Me.update_time_timer = New System.Windows.Forms.Timer(Me.components)
        Me.tabpMachine_running_no_order = New System.Windows.Forms.TabPage()
        Me.picScrap = New System.Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit14 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit13 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit12 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit11 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit10 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit9 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit8 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit7 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit6 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit5 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit4 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit3 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit2 = New Windows.Forms.PictureBox()
        Me.picScrap_history_text_edit1 = New Windows.Forms.PictureBox()
        Me.lblFirst_piece_chosen_setup_code = New Windows.Forms.Label()
        Me.other_menu_continue_first_piece = New Windows.Forms.ToolStripMenuItem()
        Me.lblRun_op2 = New Windows.Forms.Label()
        Me.lblRun_op1 = New Windows.Forms.Label()
        Me.Button1 = New Windows.Forms.Button()
        Me.btnScrap_history_cancel = New Windows.Forms.Button()
        Me.tabpFollow_up = New Windows.Forms.TabPage()
        Me.chFollow_up = New dotnetCHARTING.WinForms.Chart()
        Me.gpbFollow_up_head = New Windows.Forms.GroupBox()
        Me.picFollow_up = New Windows.Forms.PictureBox()
        Me.lblFollow_up_head = New Windows.Forms.Label()
        Me.btnFollow_up_print = New Windows.Forms.Button()
        Me.btnFollow_up_this_week = New Windows.Forms.Button()
        Me.statistics_menu_order_sep = New Windows.Forms.ToolStripSeparator()
        Me.statistics_menu_follow_up = New Windows.Forms.ToolStripMenuItem()
        Me.btnFollow_up_last_week = New Windows.Forms.Button()
        Me.btnFollow_up_this_month = New Windows.Forms.Button()
        Me.btnFollow_up_last_month = New Windows.Forms.Button()
        Me.btnStart_order_parts = New Windows.Forms.Button()
        Me.tabpStart_order_by_parts = New Windows.Forms.TabPage()
        Me.gpbStart_order_by_parts = New Windows.Forms.GroupBox()
        Me.picStart_order_by_parts = New Windows.Forms.PictureBox()
        Me.lblStart_order_by_parts = New Windows.Forms.Label()
        Me.btnStart_order_by_parts_get_part = New Windows.Forms.Button()
        Me.lblStart_order_by_parts_part_no = New Windows.Forms.Label()
        Me.txtStart_order_by_parts_part_no = New Windows.Forms.TextBox()
        Me.lblStart_order_by_parts_quantity = New Windows.Forms.Label()
        Me.txtStart_order_by_parts_quantity = New Windows.Forms.TextBox()
        Me.lblStart_order_by_parts_quantity_per_cycle = New Windows.Forms.Label()
        Me.txtStart_order_by_parts_quantity_per_cycle = New Windows.Forms.TextBox()
        Me.lblStart_order_by_parts_op_no = New Windows.Forms.Label()
        Me.lblStart_order_by_parts_planned_unit_time = New Windows.Forms.Label()
        Me.lblStart_order_by_parts_planned_setup_time = New Label()
        Me.lblStart_order_by_parts_op_name = New Label()
        Me.lblStart_order_by_parts_part_description = New Label()
        Me.lblStart_order_by_parts_planned_speed = New Label()
        Me.btnStart_order_by_parts_dot = New Button()
        Me.btnStart_order_by_parts_0 = New Button()
        Me.btnStart_order_by_parts_3 = New Button()
        Me.btnStart_order_by_parts_2 = New Button()
        Me.btnStart_order_by_parts_1 = New Button()
        Me.btnStart_order_by_parts_6 = New Button()
        Me.btnStart_order_by_parts_5 = New Button()
        Me.btnStart_order_by_parts_4 = New Button()
        Me.btnStart_order_by_parts_9 = New Button()
        Me.btnStart_order_by_parts_8 = New Button()
        Me.btnStart_order_by_parts_7 = New Button()
        Me.lblStart_order_by_parts_part_description_text = New Label()
        Me.lblStart_order_by_parts_planned_speed_text = New Label()
        Me.lblStart_order_by_parts_planned_unit_time_text = New Label()
        Me.lblStart_order_by_parts_planned_setup_time_text = New Label()
        Me.lblStart_order_by_parts_op_name_text = New Label()
        Me.lblStart_order_by_parts_op_no_text = New Label()
        Me.btnStart_order_by_parts_cancel = New Button()
        Me.btnStart_order_by_parts_clear = New Button()
        Me.btnStart_order_by_parts_start = New Button()
        Me.lblStart_order_by_parts_capacity_factor_text = New Label()
        Me.lblStart_order_by_parts_capacity_factor = New Label()
        Me.tmr_first_piece_info = New Timer(Me.components)
        Me.bgwCollector_hello = New System.ComponentModel.BackgroundWorker()
        Me.bgwVerify_machine_status = New System.ComponentModel.BackgroundWorker()
        Me.btnStat_stop_reason_print = New Button()
        Me.btnStat_stop_reason_last_week = New Button()
        Me.scrap_menu_sep = New ToolStripSeparator()
        Me.consumption_tool_menu = New ToolStripButton()
        Me.btnStat_stop_reason_last_month = New Button()
        Me.btnStat_stop_reason_this_month = New Button()
        Me.btnStat_stop_reason_this_week = New Button()
        Me.material_menu = New ToolStripButton()
        Me.material_sep = New ToolStripSeparator()
        Me.tabpMaterial = New TabPage()
        Me.gpbMaterial_head = New GroupBox()
        Me.picMaterial = New PictureBox()
        Me.lblMaterial_head = New Label()
        Me.gpbMaterial = New GroupBox()
        Me.dgvMateriel = New DataGridView()
        Me.btnGet_material = New Button()
        Me.good_qty_menu = New ToolStripButton()
        Me.good_qty_sep = New ToolStripSeparator()
        Me.statistics_menu_OEE_10_week_sep = New ToolStripSeparator()
        Me.statistics_menu_OEE_10_week = New ToolStripMenuItem()
        Me.tabpOEE = New TabPage()
        Me.btnOEE_print = New Button()
        Me.btnOEE_5w = New Button()
        Me.chOEE = New dotnetCHARTING.WinForms.Chart()
        Me.gpbOEE_head = New GroupBox()
        Me.picOEE = New PictureBox()
        Me.lblOEE = New Label()
        Me.btnOEE_50w = New Button()
        Me.btnOEE_30w = New Button()
        Me.btnOEE_20w = New Button()
        Me.btnOEE_10w = New Button()
        Me.document_menu = New ToolStripButton()
        Me.document_sep = New ToolStripSeparator()
        Me.lblConsumption_tool_10_search_head = New Label()
        Me.tabpDocument = New TabPage()
        Me.gpbDocument_viewer_head = New GroupBox()
        Me.picDocument_viewer = New PictureBox()
        Me.lblDocument_viewer_head = New Label()
        Me.gpbDocument_viewer = New GroupBox()
        Me.lblDocument_viewer = New Label()
        Me.btnDocument_viewer_cancel = New Button()
        Me.btnDocument_viewer = New Button()
        Me.lblPlan_rapp4 = New Label()
        Me.imgOrder_pl_material4 = New Panel()
        Me.lblPlan_op4 = New Label()
        Me.p_planqty_4 = New Label()
        Me.p_porder_4 = New Label()
        Me.p_partno_4 = New Label()
        Me.lblPlan_goods4 = New Label()
        Me.p_plan_start_4 = New Label()
        Me.pnlManual_machine = New Panel()
        Me.btnManual_machine_stop_time = New Button()
        Me.btnManual_machine_run_time = New Button()
        Me.btnManual_machine_add = New Button()
        Me.tmrManual_machine = New Timer(Me.components)
        Me.tabpBatch = New TabPage()
        Me.gpbBatch = New GroupBox()
        Me.btnBatch_save = New Button()
        Me.btnBatch_cancel = New Button()
        Me.btnBatch_dot = New Button()
        Me.btnBatch_minus = New Button()
        Me.btnBatch_divide = New Button()
        Me.lblBatch_batch_no = New Label()
        Me.btnBatch_backspace = New Button()
        Me.btnBatch_ae = New Button()
        Me.btnBatch_space = New Button()
        Me.btnBatch_m = New Button()
        Me.btnBatch_n = New Button()
        Me.btnBatch_b = New Button()
        Me.btnBatch_v = New Button()
        Me.btnBatch_c = New System.Windows.Forms.Button()
        Me.btnBatch_x = New System.Windows.Forms.Button()
        Me.btnBatch_z = New System.Windows.Forms.Button()
        Me.btnBatch_oo = New System.Windows.Forms.Button()
        Me.btnBatch_l = New System.Windows.Forms.Button()
        Me.btnBatch_k = New System.Windows.Forms.Button()
        Me.btnBatch_j = New System.Windows.Forms.Button()
        Me.btnBatch_h = New System.Windows.Forms.Button()
        Me.btnBatch_g = New System.Windows.Forms.Button()
        Me.btnBatch_f = New System.Windows.Forms.Button()
        Me.btnBatch_d = New System.Windows.Forms.Button()
        Me.btnBatch_s = New System.Windows.Forms.Button()
        Me.btnBatch_a = New System.Windows.Forms.Button()
        Me.btnBatch_aa = New System.Windows.Forms.Button()
        Me.btnBatch_p = New System.Windows.Forms.Button()
        Me.btnBatch_o = New System.Windows.Forms.Button()
        Me.btnBatch_i = New System.Windows.Forms.Button()
        Me.btnBatch_u = New System.Windows.Forms.Button()
        Me.btnBatch_y = New System.Windows.Forms.Button()
        Me.btnBatch_t = New System.Windows.Forms.Button()
        Me.btnBatch_r = New System.Windows.Forms.Button()
        Me.btnBatch_e = New System.Windows.Forms.Button()
        Me.btnBatch_w = New System.Windows.Forms.Button()
        Me.btnBatch_q = New System.Windows.Forms.Button()
        Me.btnBatch_clear = New System.Windows.Forms.Button()
        Me.btnBatch_0 = New System.Windows.Forms.Button()
        Me.btnBatch_9 = New System.Windows.Forms.Button()
        Me.btnBatch_8 = New System.Windows.Forms.Button()
        Me.btnBatch_7 = New System.Windows.Forms.Button()
        Me.btnBatch_6 = New System.Windows.Forms.Button()
        Me.btnBatch_5 = New System.Windows.Forms.Button()
        Me.btnBatch_4 = New System.Windows.Forms.Button()
        Me.btnBatch_3 = New System.Windows.Forms.Button()
        Me.btnBatch_2 = New System.Windows.Forms.Button()
        Me.btnBatch_1 = New System.Windows.Forms.Button()
        Me.txtBatch_batch_no = New System.Windows.Forms.TextBox()
        Me.gpbBatch_head = New System.Windows.Forms.GroupBox()
        Me.picBatch = New System.Windows.Forms.PictureBox()
        Me.lblBatch_head = New System.Windows.Forms.Label()
        Me.lblBatch_batch_qty = New System.Windows.Forms.Label()
        Me.txtBatch_batch_qty = New System.Windows.Forms.TextBox()
        Me.lblBatch_batch_supplier = New System.Windows.Forms.Label()
        Me.txtBatch_batch_supplier = New System.Windows.Forms.TextBox()
        Me.btnBatch_shift = New System.Windows.Forms.Button()
        Me.batch_menu = New System.Windows.Forms.ToolStripButton()
        Me.batch_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.tabpWarning = New System.Windows.Forms.TabPage()
        Me.gpbWarning_head = New System.Windows.Forms.GroupBox()
        Me.machine_list_menu = New System.Windows.Forms.ToolStripButton()
        Me.back_to_main_tab = New System.Windows.Forms.Timer(Me.components)
        Me.picWarning = New System.Windows.Forms.PictureBox()
        Me.lblWarning_head = New System.Windows.Forms.Label()
        Me.btnWarning = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.print_menu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.print_menu_card = New System.Windows.Forms.ToolStripMenuItem()
        Me.print_menu_pallet_flag = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabpPallet = New System.Windows.Forms.TabPage()
        Me.gpbPallet_flag_head = New System.Windows.Forms.GroupBox()
        Me.picPallet_flag = New System.Windows.Forms.PictureBox()
        Me.lblPallet_flag_head = New System.Windows.Forms.Label()
        Me.gpbPallet_flag = New System.Windows.Forms.GroupBox()
        Me.btnPallet_flag_minus = New System.Windows.Forms.Button()
        Me.btnPallet_flag_dot = New System.Windows.Forms.Button()
        Me.btnPallet_flag_cancel = New System.Windows.Forms.Button()
        Me.btnPallet_flag_print = New System.Windows.Forms.Button()
        Me.btnPallet_flag_clear = New System.Windows.Forms.Button()
        Me.btnPallet_flag_0 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_3 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_2 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_1 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_6 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_5 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_4 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_9 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_8 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_7 = New System.Windows.Forms.Button()
        Me.lblPallet_flag_good_qty = New System.Windows.Forms.Label()
        Me.lblPallet_flag_scrap_qty = New System.Windows.Forms.Label()
        Me.lblPallet_flag_prod_qty = New System.Windows.Forms.Label()
        Me.txtPallet_flag_scrap_qty = New System.Windows.Forms.TextBox()
        Me.txtPallet_flag_good_qty = New System.Windows.Forms.TextBox()
        Me.txtPallet_flag_prod_qty = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_reprint = New System.Windows.Forms.Button()
        Me.lblBatch_no = New System.Windows.Forms.Label()
        Me.tabpFunctions = New System.Windows.Forms.TabPage()
        Me.gpbFunctions_head = New System.Windows.Forms.GroupBox()
        Me.picFunctions = New System.Windows.Forms.PictureBox()
        Me.lblFunctions_head = New System.Windows.Forms.Label()
        Me.btnFunctions_down = New System.Windows.Forms.Button()
        Me.lblFunctions = New System.Windows.Forms.Label()
        Me.btnFunctions_cancel = New System.Windows.Forms.Button()
        Me.btnFunctions_save = New System.Windows.Forms.Button()
        Me.btnFunctions_up = New System.Windows.Forms.Button()
        Me.lstFunctions = New System.Windows.Forms.ListBox()
        Me.lblBatch_lev = New System.Windows.Forms.Label()
        Me.lblBatch_qty = New System.Windows.Forms.Label()
        Me.lblBatch_rest_qty = New System.Windows.Forms.Label()
        Me.tabpSF6 = New System.Windows.Forms.TabPage()
        Me.gpbSF6_head = New System.Windows.Forms.GroupBox()
        Me.picSF6 = New System.Windows.Forms.PictureBox()
        Me.lblSF6_head = New System.Windows.Forms.Label()
        Me.gpbSF6 = New System.Windows.Forms.GroupBox()
        Me.btnSF6_dot = New System.Windows.Forms.Button()
        Me.btnSF6_cancel = New System.Windows.Forms.Button()
        Me.lblSF6 = New System.Windows.Forms.Label()
        Me.txtSF6_meter = New System.Windows.Forms.TextBox()
        Me.btnSF6_save = New System.Windows.Forms.Button()
        Me.btnSF6_clear = New System.Windows.Forms.Button()
        Me.btnSF6_0 = New System.Windows.Forms.Button()
        Me.btnSF6_3 = New System.Windows.Forms.Button()
        Me.btnSF6_2 = New System.Windows.Forms.Button()
        Me.btnSF6_1 = New System.Windows.Forms.Button()
        Me.btnSF6_6 = New System.Windows.Forms.Button()
        Me.btnSF6_5 = New System.Windows.Forms.Button()
        Me.btnSF6_4 = New System.Windows.Forms.Button()
        Me.btnSF6_9 = New System.Windows.Forms.Button()
        Me.btnSF6_8 = New System.Windows.Forms.Button()
        Me.btnSF6_7 = New System.Windows.Forms.Button()
        Me.tabpSF7 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.picSF7 = New System.Windows.Forms.PictureBox()
        Me.lblSF7_head = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblSF7 = New System.Windows.Forms.Label()
        Me.dgvSF7 = New System.Windows.Forms.DataGridView()
        Me.txtSF7 = New System.Windows.Forms.TextBox()
        Me.btnSF7_cancel = New System.Windows.Forms.Button()
        Me.btnStart_order_by_code = New System.Windows.Forms.Button()
        Me.lblSF7_report_no = New System.Windows.Forms.Label()
        Me.cbxProxy_settings_expect100continue = New System.Windows.Forms.CheckBox()
        Me.lblProxy_settings_expect100continue = New System.Windows.Forms.Label()
        Me.clear_selectio = New System.Windows.Forms.Timer(Me.components)
        Me.btnRunning_orders_stop_all_order = New System.Windows.Forms.Button()
        Me.btnSF7_ready = New System.Windows.Forms.Button()
        Me.tmrSpecial_function8 = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSpecial_function8 = New System.ComponentModel.BackgroundWorker()
        Me.tmrBatch = New System.Windows.Forms.Timer(Me.components)
        Me.bgwBatch = New System.ComponentModel.BackgroundWorker()
        Me.tabpInformation = New System.Windows.Forms.TabPage()
        Me.gpbInformation_head = New System.Windows.Forms.GroupBox()
        Me.picInformation = New System.Windows.Forms.PictureBox()
        Me.lblInformation_head = New System.Windows.Forms.Label()
        Me.lblInformation = New System.Windows.Forms.Label()
        Me.btnInformation_ok = New System.Windows.Forms.Button()
        Me.my_day_menu = New System.Windows.Forms.ToolStripButton()
        Me.my_day_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.print_menu_operation_card = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOp_card_print = New System.Windows.Forms.Button()
        Me.lblSF2_details = New System.Windows.Forms.Label()
        Me.btnOrder_function = New Button()
        Me.pnlStop_reason6 = New Panel()
        Me.lblStop_reason_hst_stop_reason6 = New Label()
        Me.lblStop_reason_hst_time6 = New Label()
        Me.lblStop_reason_hst_stopp6 = New Label()
        Me.lblStop_reason_hst_start6 = New Label()
        Me.pnlStop_reason5 = New Panel()
        Me.lblStop_reason_hst_stop_reason5 = New Label()
        Me.lblStop_reason_hst_time5 = New Label()
        Me.lblStop_reason_hst_stopp5 = New Label()
        Me.lblStop_reason_hst_start5 = New Label()
        Me.pnlStop_reason4 = New Panel()
        Me.lblStop_reason_hst_stop_reason4 = New Label()
        Me.lblStop_reason_hst_time4 = New Label()
        Me.lblStop_reason_hst_stopp4 = New Label()
        Me.lblStop_reason_hst_start4 = New Label()
        Me.pnlStop_reason3 = New Panel()
        Me.lblStop_reason_hst_stop_reason3 = New Label()
        Me.lblStop_reason_hst_time3 = New Label()
        Me.lblStop_reason_hst_stopp3 = New Label()
        Me.lblStop_reason_hst_start3 = New Label()
        Me.pnlStop_reason2 = New Panel()
        Me.lblStop_reason_hst_stop_reason2 = New Label()
        Me.lblStop_reason_hst_time2 = New Label()
        Me.lblStop_reason_hst_stopp2 = New Label()
        Me.lblStop_reason_hst_start2 = New Label()
        Me.pnlStop_reason1 = New Panel()
        Me.lblStop_reason_hst_stop_reason1 = New Label()
        Me.lblStop_reason_hst_time1 = New Label()
        Me.lblStop_reason_hst_stopp1 = New Label()
        Me.lblStop_reason_hst_start1 = New Label()
        Me.gpbStop_reason_history = New GroupBox()
        Me.lblStop_hst_reason = New Label()
        Me.lblStop_hst_time3 = New Label()
        Me.lblStop_hst_time2 = New Label()
        Me.lblStop_hst_time1 = New Label()
        Me.tabpAutoScrap = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblAuto_scrap_head = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnAuto_scrap_dot = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_cancel = New System.Windows.Forms.Button()
        Me.lblAuto_scrap_prod_meter = New System.Windows.Forms.Label()
        Me.txtAuto_scrap_prod_meter = New System.Windows.Forms.TextBox()
        Me.btnAuto_scrap_save = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_clear = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_0 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_3 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_2 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_1 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_6 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_5 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_4 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_9 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_8 = New System.Windows.Forms.Button()
        Me.btnAuto_scrap_7 = New System.Windows.Forms.Button()
        Me.lblAuto_scrap_estimated_meter = New System.Windows.Forms.Label()
        Me.txtAuto_scrap_estimated_meter = New System.Windows.Forms.TextBox()
        Me.lblAuto_scrap_rolled_meter = New System.Windows.Forms.Label()
        Me.txtAuto_scrap_rolled_meter = New System.Windows.Forms.TextBox()
        Me.btnScrap_auto = New System.Windows.Forms.Button()
        Me.lblPallet_flag_machine_responsible = New Label()
        Me.txtPallet_flag_good_machine_responsible = New TextBox()
        Me.btnBatch_history = New Button()
        Me.print_menu_label = New ToolStripMenuItem()
        Me.friend_menu = New ToolStripButton()
        Me.friend_sep = New ToolStripSeparator()
        Me.other_menu_show_order = New ToolStripMenuItem()
        Me.other_menu_quality = New ToolStripMenuItem()
        Me.lblStat_order_scrap_head_qty_no3 = New Label()
        Me.lblStat_order_scrap_head_qty_no2 = New Label()
        Me.lblStat_order_scrap_head_qty_no = New Label()
        Me.lblStat_order_scrap_head_sep = New Label()
        Me.lblStat_order_scrap_head_sep3 = New Label()
        Me.lblStat_order_scrap_head_sep2 = New Label()
        Me.tmrGet_translation = New Timer(Me.components)
        Me.bgwGet_translation = New System.ComponentModel.BackgroundWorker()
        Me.btnScrap_save_prev_op_card_no = New Button()
        Me.lblScrap_good_qty_text = New Label()
        Me.lblScrap_good_qty = New Label()
        Me.btnShowOrgScrapReasons = New Button()
        Me.btnShowAllScrapReasons = New Button()
        Me.other_menu_own_qty_is_0 = New ToolStripMenuItem()
        Me.other_menu_Product_question = New ToolStripMenuItem()
        Me.btnInfo = New Button()
        Me.other_sep = New ToolStripSeparator()
        Me.article_question_menu = New ToolStripButton()
        Me.article_question_sep = New ToolStripSeparator()
        Me.btnPrintAllDocuments = New Button()
        Me.btnPrintMarkedDocument = New Button()
        Me.lblNoOfCopies = New Label()
        Me.txtNoOfCopies = New TextBox()
        Me.tmrBarCode = New Timer(Me.components)
        Me.barCode_verification_menu = New ToolStripButton()
        Me.barCode_verification_menu_sep = New ToolStripSeparator()
        Me.txtToolX = New TextBox()
        Me.lblMachineTopLeft = New Label()
        Me.gpbCVT = New GroupBox()
        Me.lblcvt = New Label()
        Me.tmrUncodedStops = New Timer(Me.components)
        Me.txtDebugInfo = New TextBox()
        Me.tmrDebugInfo = New Timer(Me.components)
        Me.bgwScrollPlannedOrders = New System.ComponentModel.BackgroundWorker()
        Me.tmrScrollPlannedOrders = New Timer(Me.components)
        Me.other_menu_scrap_5 = New ToolStripMenuItem()
        Me.other_menu_scrap_10 = New ToolStripMenuItem()
        Me.btnOp_card_print_all = New Button()
        Me.pb_SortOrderDefault = New PictureBox()
        Me.tmrShowbtnOrder_function = New Timer(Me.components)
        Me.other_menu_loadlabel = New ToolStripMenuItem()
        Me.tmrStatistics = New Timer(Me.components)
        Me.man_at_machine = New ToolStripButton()
        Me.man_at_machine_menu_sep = New ToolStripSeparator()
        Me.tabpMan_at_machine = New TabPage()
        Me.btnManAtMachine_sign_out = New Button()
        Me.btnManAtMachine_sign_in = New Button()
        Me.lstManAtMachine_signed_in = New ListBox()
        Me.GroupBox5 = New GroupBox()
        Me.PictureBox1 = New PictureBox()
        Me.lblCurrently_signed_in_at_machine_header = New Label()
        Me.gpbMan_at_machine = New GroupBox()
        Me.lblFirst_name_last_name = New Label()
        Me.lblEmployee_id = New Label()
        Me.txtMan_at_machine_id = New TextBox()
        Me.btnMan_at_machine_key_0 = New Button()
        Me.btnMan_at_machine_key_3 = New Button()
        Me.btnMan_at_machine_key_2 = New Button()
        Me.btnMan_at_machine_key_1 = New Button()
        Me.btnMan_at_machine_key_6 = New Button()
        Me.btnMan_at_machine_key_5 = New Button()
        Me.btnMan_at_machine_key_4 = New Button()
        Me.btnMan_at_machine_key_9 = New Button()
        Me.btnMan_at_machine_key_8 = New Button()
        Me.btnMan_at_machine_key_7 = New Button()
        Me.btnMan_at_machine_key_C = New Button()
        Me.lblStop_reason_hst_machine2 = New Label()
        Me.lblStop_reason_hst_machine1 = New Label()
        Me.lblStop_hst_machine = New Label()
        Me.lblStop_reason_hst_machine14 = New Label()
        Me.lblStop_reason_hst_machine13 = New Label()
        Me.lblStop_reason_hst_machine12 = New Label()
        Me.lblStop_reason_hst_machine11 = New Label()
        Me.lblStop_reason_hst_machine10 = New Label()
        Me.lblStop_reason_hst_machine9 = New Label()
        Me.lblStop_reason_hst_machine8 = New Label()
        Me.lblStop_reason_hst_machine7 = New Label()
        Me.lblStop_reason_hst_machine6 = New Label()
        Me.lblStop_reason_hst_machine5 = New Label()
        Me.lblStop_reason_hst_machine4 = New Label()
        Me.lblStop_reason_hst_machine3 = New Label()
        Me.error_frequency = New ToolStripButton()
        Me.error_frequency_sep = New ToolStripSeparator()
        Me.tabpError_frequency = New TabPage()
        Me.GroupBox6 = New GroupBox()
        Me.PictureBox3 = New PictureBox()
        Me.lblDeviation_frequency_header = New Label()
        Me.btnError_frequency_cancel = New Button()
        Me.btnError_frequency_save = New Button()
        Me.lblDeviation_info = New Label()
        Me.lstError_frequency_deviations = New ListBox()
        Me.other_menu_choose_production_variant = New ToolStripMenuItem()
        Me.functions_sep = New ToolStripSeparator()
        Me.tabpManage_pickinglist = New TabPage()
        Me.dgvManage_pickinglist_pickinglist = New DataGridView()
        Me.GroupBox7 = New GroupBox()
        Me.PictureBox4 = New PictureBox()
        Me.lblManage_pickinglist_header = New Label()
        Me.btnManage_picking_list_back = New Button()
        Me.btnManage_picking_list_delete_order = New Button()
        Me.Datum = New DataGridViewTextBoxColumn()
        Me.Anmärkning = New DataGridViewTextBoxColumn()
        Me.Artikelnummer = New DataGridViewTextBoxColumn()
        Me.Lagerställe = New DataGridViewTextBoxColumn()
        Me.Användar_ID = New DataGridViewTextBoxColumn()
        Me.Löpnummer = New DataGridViewTextBoxColumn()
        Me.Rad = New DataGridViewTextBoxColumn()
        Me.btnMaterial_show_order = New Button()
        Me.btnMaterial_order_return_material = New Button()
        Me.statistics_menu_deviation_statistics = New ToolStripMenuItem()
        Me.statistics_menu_deviation_statistics_sep = New ToolStripSeparator()
        Me.functions_menu = New ToolStripButton()
        Me.btnFunctions_show_manage_picking_list = New Button()
        Me.Label5 = New Label()
        Me.lblPallet_flag_print_Status = New Label()
        Me.lblError_frequency_status = New Label()
        Me.dgvManage_pickinglist_error_log = New DataGridView()
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.GroupBox9 = New GroupBox()
        Me.gbpMonitor_orders = New GroupBox()
        Me.GroupBox8 = New GroupBox()
        Me.PictureBox5 = New PictureBox()
        Me.Label6 = New Label()
        Me.btnManage_picking_list_delete_error = New Button()
        Me.picRefresh_all_running_orders = New PictureBox()
        Me.statistics_menu_OPE_statistics = New ToolStripMenuItem()
        Me.statistics_menu_OPE_statistics_sep = New ToolStripSeparator()
        Me.btnShow_pallet_flag_reporting = New Button()
        Me.statistics_menu_follow_up_sep = New ToolStripSeparator()
        Me.lblDeviation_quantity = New Label()
        Me.txtError_frequency_qty = New TextBox()
        Me.btnError_frequency_key_7 = New Button()
        Me.btnError_frequency_key_C = New Button()
        Me.btnError_frequency_key_0 = New Button()
        Me.btnError_frequency_key_3 = New Button()
        Me.btnError_frequency_key_2 = New Button()
        Me.btnError_frequency_key_1 = New Button()
        Me.btnError_frequency_key_6 = New Button()
        Me.btnError_frequency_key_5 = New Button()
        Me.btnError_frequency_key_4 = New Button()
        Me.btnError_frequency_key_9 = New Button()
        Me.btnError_frequency_key_8 = New Button()
        Me.scrap_history_scroll_last = New Button()
        Me.scrap_history_scroll_first = New Button()
        Me.scrap_history_scroll_down = New Button()
        Me.scrap_history_scroll_up = New Button()
        Me.btnStop_reason_hst_last = New Button()
        Me.btnStop_reason_hst_first = New Button()
        Me.btnStop_reason_hst_down = New Button()
        Me.btnStop_reason_hst_up = New Button()
        Me.tabpShow_info_grid = New TabPage()
        Me.dgvShow_info = New DataGridView()
        Me.GroupBox10 = New GroupBox()
        Me.GroupBox11 = New GroupBox()
        Me.PictureBox6 = New PictureBox()
        Me.Label8 = New Label()
        Me.picShow_info_grid = New PictureBox()
        Me.lblShow_info_header = New Label()
        Me.btnShow_info_cancel = New Button()
        Me.print_menu_consumption_tool_report = New ToolStripMenuItem()
        Me.btnShow_info_only_used = New Button()
        Me.tmrRestart_check = New Timer(Me.components)
        Me.btnStart_order_by_op_id = New Button()
        Me.gpbStart_order_by_part_info = New GroupBox()
        Me.other_menu_SF34_outcome = New ToolStripMenuItem()
        Me.gpbOPE_info = New GroupBox()
        Me.gpbOPE_order_stop_reason = New GroupBox()
        Me.lblOPE_last_stop_reason = New Label()
        Me.gpbOPE_previous_week = New GroupBox()
        Me.lblOPE_previous_week = New Label()
        Me.gpbOPE_yesterday = New GroupBox()
        Me.lblOPE_yesterday = New Label()
        Me.gpbOPE_previous_shift = New GroupBox()
        Me.lblOPE_previous_shift = New Label()
        Me.gpbOPE_this_week = New GroupBox()
        Me.lblOPE_this_week = New Label()
        Me.gpbOPE_today = New GroupBox()
        Me.lblOPE_this_day = New Label()
        Me.gpbOPE_this_shift = New GroupBox()
        Me.lblOPE_this_shift = New Label()
        Me.tmrUpdate_prod_header_info = New Timer(Me.components)
        Me.bgwGet_ope_info = New System.ComponentModel.BackgroundWorker()
        Me.lblScrap_shift2 = New Label()
        Me.lblScrap_shift1 = New Label()
        Me.other_menu_scrap_to_previous = New ToolStripMenuItem()
        Me.other_menu_manage_cavities = New ToolStripMenuItem()
        Me.gpbReal_time_per_piece = New GroupBox()
        Me.lblReal_time_per_piece = New Label()
        Me.gpbReal_time_per_piece3 = New GroupBox()
        Me.lblReal_time_per_piece3 = New Label()
        Me.gpbReal_time_per_piece2 = New GroupBox()
        Me.lblReal_time_per_piece2 = New Label()
        Me.lblStat_cavities3 = New Label()
        Me.lblStat_cavities_head3 = New Label()
        Me.lblStat_cavities2 = New Label()
        Me.lblStat_cavities_head2 = New Label()
        Me.lblStat_cavities = New Label()
        Me.lblStat_cavities_head = New Label()
        Me.gbpProd_header_1 = New GroupBox()
        Me.dgv_prod_header_1 = New DataGridView()
        Me.gbpProd_header_1_stop_reason = New GroupBox()
        Me.lblProd_header_1_stop_reason = New Label()
        Me.bgwGet_prod_header_1_info = New System.ComponentModel.BackgroundWorker()
        Me.txtProd_header_1 = New TextBox()
        Me.other_menu_show_operation_text = New ToolStripMenuItem()
        Me.btnStop_reason_history_split_stop_reason = New Button()
        Me.statistics_menu_scrap = New ToolStripMenuItem()
        Me.btnGood_qty_history = New Button()
        Me.tmrDefault_sorting_planned_orders = New Timer(Me.components)
        Me.btnStock_balance_change_plus = New Button()
        Me.btnStock_balance_change_minus = New Button()
        Me.btnStock_scrap = New Button()
        Me.Button3 = New Button()
        Me.bgwCheck_parameters = New System.ComponentModel.BackgroundWorker()
        Me.tmrUpdate_planned_running_orders = New Timer(Me.components)
        Me.bgwUpdate_planned_running_orders = New System.ComponentModel.BackgroundWorker()
        Me.lblSF50 = New Label()
        Me.btnScrap_by_batch = New Button()
        Me.btnStat_process_logg3 = New Button()
        Me.btnStat_process_logg2 = New Button()
        Me.btnStat_process_logg1 = New Button()
        Me.btn100_analysis_3 = New Button()
        Me.btn100_analysis_2 = New Button()
        Me.btn100_analysis_1 = New Button()
        Me.bgwUpdate_consumed_time = New System.ComponentModel.BackgroundWorker()
        Me.tmrUpdate_consumed_time = New Timer(Me.components)
        Me.tmrDont_update_stop_reason = New Timer(Me.components)
        Me.btnSF7_keyboard = New Button()
        Me.btnSet_ADAM_output = New Button()
        Me.other_menu_show_order_info = New ToolStripMenuItem()
        Me.gpbStatistics_historical_order = New GroupBox()
        Me.btnStat_order_historical = New Button()
        Me.dgvStatistics_historical_orders = New DataGridView()
        Me.btn100_analysis_from_grid = New Button()
        Me.btnStat_process_logg_from_grid = New Button()
        Me.btnStat_stop_reason_from_grid = New Button()
        Me.btnStatistics_order_scroll_last_row = New Button()
        Me.btnStatistics_order_scroll_first_row = New Button()
        Me.btnStatistics_order_scroll_down_row = New Button()
        Me.btnStatistics_order_scroll_up_row = New Button()
        Me.btnStatistics_order_scroll_last_cell = New Button()
        Me.btnStatistics_order_scroll_right_cell = New Button()
        Me.btnStatistics_order_scroll_left_cell = New Button()
        Me.btnStatistics_order_scroll_first_cell = New Button()
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.statistics_menu_processdata = New ToolStripMenuItem()
        Me.tabpProcess_values = New TabPage()
        Me.GroupBox12 = New GroupBox()
        Me.GroupBox13 = New GroupBox()
        Me.PictureBox7 = New PictureBox()
        Me.Label9 = New Label()
        Me.PictureBox8 = New PictureBox()
        Me.lblProcess_values_heading = New Label()
        Me.gbpProcess_values = New GroupBox()
        Me.gbpProcess_values_general_info = New GroupBox()
        Me.lblProcess_values_part_description_value = New Label()
        Me.lblProcess_values_part_description = New Label()
        Me.lblProcess_values_part_no_value = New Label()
        Me.lblProcess_values_part_no = New Label()
        Me.gbpProcess_values_chart_4 = New GroupBox()
        Me.gbpProcess_values_chart_3 = New GroupBox()
        Me.gbpProcess_values_chart_2 = New GroupBox()
        Me.gbpProcess_values_chart_1 = New GroupBox()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.lblProcess_values_calc_order_ready_value = New Label()
        Me.lblProcess_values_calc_order_ready = New Label()
        Me.lblProcess_values_good_qty = New Label()
        Me.lblProcess_values_remaining_qty_value = New Label()
        Me.lblProcess_values_rem_time_value = New Label()
        Me.lblProcess_values_remaining_qty = New Label()
        Me.lblProcess_values_good_qty_value = New Label()
        Me.lblProcess_values_rem_time = New Label()
        Me.TableLayoutPanel5 = New TableLayoutPanel()
        Me.gbpProcess_values_chart_4_info = New GroupBox()
        Me.lblProcess_values_chart_4_info_cp_header = New Label()
        Me.lblProcess_values_chart_4_info_cpk_value = New Label()
        Me.lblProcess_values_chart_4_info_cpk_header = New Label()
        Me.lblProcess_values_chart_4_info_cp_value = New Label()
        Me.lblProcess_values_chart_4_info_min_value = New Label()
        Me.lblProcess_values_chart_4_info_min_header = New Label()
        Me.lblProcess_values_chart_4_info_max_value = New Label()
        Me.Label31 = New Label()
        Me.chProcess_values_chart_4 = New dotnetCHARTING.WinForms.Chart()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.gbpProcess_values_chart_3_info = New GroupBox()
        Me.lblProcess_values_chart_3_info_cp_header = New Label()
        Me.lblProcess_values_chart_3_info_cpk_value = New Label()
        Me.lblProcess_values_chart_3_info_cpk_header = New Label()
        Me.lblProcess_values_chart_3_info_cp_value = New Label()
        Me.lblProcess_values_chart_3_info_min_value = New Label()
        Me.lblProcess_values_chart_3_info_min_header = New Label()
        Me.lblProcess_values_chart_3_info_max_value = New Label()
        Me.Label24 = New Label()
        Me.chProcess_values_chart_3 = New dotnetCHARTING.WinForms.Chart()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.gbpProcess_values_chart_2_info = New GroupBox()
        Me.lblProcess_values_chart_2_info_cp_header = New Label()
        Me.lblProcess_values_chart_2_info_cpk_value = New Label()
        Me.lblProcess_values_chart_2_info_cpk_header = New Label()
        Me.lblProcess_values_chart_2_info_cp_value = New Label()
        Me.lblProcess_values_chart_2_info_min_value = New Label()
        Me.lblProcess_values_chart_2_info_min_header = New Label()
        Me.lblProcess_values_chart_2_info_max_value = New Label()
        Me.Label17 = New Label()
        Me.chProcess_values_chart_2 = New dotnetCHARTING.WinForms.Chart()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.chProcess_values_chart_1 = New dotnetCHARTING.WinForms.Chart()
        Me.gbpProcess_values_chart_1_info = New GroupBox()
        Me.lblProcess_values_chart_1_info_cpk_value = New Label()
        Me.lblProcess_values_chart_1_info_cpk_header = New Label()
        Me.lblProcess_values_chart_1_info_cp_value = New Label()
        Me.lblProcess_values_chart_1_info_cp_header = New Label()
        Me.lblProcess_values_chart_1_info_min_value = New Label()
        Me.lblProcess_values_chart_1_info_min_header = New Label()
        Me.lblProcess_values_chart_1_info_max_value = New Label()
        Me.lblProcess_values_chart_1_info_max_header = New Label()
        Me.tsbtnProcess_values = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnProcess_values_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.lblProcess_values_chart_4_info_average_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_4_info_average_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_3_info_average_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_3_info_average_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_2_info_average_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_2_info_average_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_1_info_average_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_1_info_average_header = New System.Windows.Forms.Label()
        Me.btnProcess_values_settings = New System.Windows.Forms.Button()
        Me.lblProcess_values_chart_4_info_lower_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_4_info_lower_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_4_info_upper_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_4_info_upper_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_3_info_lower_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_3_info_lower_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_3_info_upper_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_3_info_upper_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_2_info_lower_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_2_info_lower_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_2_info_upper_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_2_info_upper_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_1_info_lower_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_1_info_lower_bound_header = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_1_info_upper_bound_value = New System.Windows.Forms.Label()
        Me.lblProcess_values_chart_1_info_upper_bound_header = New System.Windows.Forms.Label()
        Me.tsbtnMachine_counter = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnMachine_counter_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.tmrSoftware_update = New System.Windows.Forms.Timer(Me.components)
        Me.gbpLegend_documents = New System.Windows.Forms.GroupBox()
        Me.lblLegend_documents_part_revision = New System.Windows.Forms.Label()
        Me.lblLegend_documents_part_general = New System.Windows.Forms.Label()
        Me.lblLegend_documents_op = New System.Windows.Forms.Label()
        Me.lblLegend_documents_to = New System.Windows.Forms.Label()
        Me.gbpSF71 = New System.Windows.Forms.GroupBox()
        Me.txtSF71 = New System.Windows.Forms.TextBox()
        Me.tsbtnShow_live_process_data = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnShow_live_process_data_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.txtExternal_input = New TextBox()
        Me.tmrExternal_data = New Timer(Me.components)
        Me.btnPush_over_test = New Button()
        Me.btnStart_order_by_search = New Button()
        Me.tsbtnRegulate_process_values = New ToolStripButton()
        Me.tsbtnRegulate_process_values_sep = New ToolStripSeparator()
        Me.dgvAll_running_orders = New DataGridView()
        Me.tsmiOverview_all_orders = New ToolStripMenuItem()
        Me.btnOverview_all_running_orders_stop_all_orders = New Button()
        Me.btnOverview_all_running_orders_stop_chosen_order = New Button()
        Me.gbpPDFViewer = New GroupBox()
        Me.dxpPDF_viewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.lblStart_order_by_parts_wo = New Label()
        Me.txtStart_order_by_parts_workorder = New TextBox()
        Me.btnStart_order_by_part_keyboard = New System.Windows.Forms.Button()
        Me.btnStop_reason_edit = New System.Windows.Forms.Button()
        Me.btnStop_reason_edit_text = New System.Windows.Forms.Button()
        Me.gpbDashboard = New System.Windows.Forms.GroupBox()
        Me.lblDashboard_difference_qty_value = New System.Windows.Forms.Label()
        Me.lblDashboard_difference_qty_header = New System.Windows.Forms.Label()
        Me.lblDashboard_target_value_value = New System.Windows.Forms.Label()
        Me.lblDashboard_target_value_header = New System.Windows.Forms.Label()
        Me.lblDashboard_good_qty_header = New System.Windows.Forms.Label()
        Me.lblDashboard_good_qty_value = New System.Windows.Forms.Label()
        Me.lblDashboard_difference_time_value = New System.Windows.Forms.Label()
        Me.lblDashboard_difference_time_header = New System.Windows.Forms.Label()
        Me.pbDashboard_hide_me = New System.Windows.Forms.PictureBox()
        Me.pbDashboard_trafficlight = New System.Windows.Forms.PictureBox()
        Me.pbSF88_show_dashboard = New System.Windows.Forms.PictureBox()
        Me.lblDashboard_last_update = New System.Windows.Forms.Label()
        Me.gbpSF88_control = New System.Windows.Forms.GroupBox()
        Me.tmrSF93 = New System.Windows.Forms.Timer(Me.components)
        Me.tsbtnInternal_activities = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnInternal_activities_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbtnSlidedisplay = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnSlidedisplay_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.tabpInfo_page = New System.Windows.Forms.TabPage()
        Me.tmrSmart_slide = New System.Windows.Forms.Timer(Me.components)
        Me.lblLast_update = New Label()
        Me.tlpeTouch_smartslide = New TableLayoutPanel()
        Me.lblSmart_slide_loading_data = New Label()
        Me.tsbtnInfo_page = New ToolStripButton()
        Me.tsbtnInfo_page_sep = New ToolStripSeparator()
        Me.lblAlt_stopreason_group_lst_head = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel6 = New TableLayoutPanel()
        Me.tlpScrap_history_row_1 = New TableLayoutPanel()
        Me.tlpScrap_history_row_4 = New TableLayoutPanel()
        Me.tlpScrap_history_row_2 = New TableLayoutPanel()
        Me.tlpScrap_history_row_14 = New TableLayoutPanel()
        Me.tlpScrap_history_row_13 = New TableLayoutPanel()
        Me.tlpScrap_history_row_12 = New TableLayoutPanel()
        Me.tlpScrap_history_row_11 = New TableLayoutPanel()
        Me.tlpScrap_history_row_10 = New TableLayoutPanel()
        Me.tlpScrap_history_row_9 = New TableLayoutPanel()
        Me.tlpScrap_history_row_8 = New TableLayoutPanel()
        Me.tlpScrap_history_row_7 = New TableLayoutPanel()
        Me.tlpScrap_history_row_6 = New TableLayoutPanel()
        Me.tlpScrap_history_row_5 = New TableLayoutPanel()
        Me.tlpScrap_history_row_3 = New TableLayoutPanel()
        Me.tblpScrap_history_heading = New TableLayoutPanel()
        Me.tlpStopreason_history_row_9 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_8 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_7 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_6 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_5 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_4 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_3 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_2 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_1 = New TableLayoutPanel()
        Me.TableLayoutPanel7 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_14 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_13 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_12 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_11 = New TableLayoutPanel()
        Me.tlpStopreason_history_row_10 = New TableLayoutPanel()
        Me.TableLayoutPanel8 = New TableLayoutPanel()
        Me.TableLayoutPanel9 = New TableLayoutPanel()
        Me.tlpOverview_row_11 = New TableLayoutPanel()
        Me.tlpOverview_row_10 = New TableLayoutPanel()
        Me.tlpOverview_row_9 = New TableLayoutPanel()
        Me.tlpOverview_row_8 = New TableLayoutPanel()
        Me.tlpOverview_row_7 = New TableLayoutPanel()
        Me.tlpOverview_row_6 = New TableLayoutPanel()
        Me.tlpOverview_row_5 = New TableLayoutPanel()
        Me.tlpOverview_row_4 = New TableLayoutPanel()
        Me.tlpOverview_row_3 = New TableLayoutPanel()
        Me.tlpOverview_row_2 = New TableLayoutPanel()
        Me.tlpOverview_row_1 = New TableLayoutPanel()
        Me.tlpOverview_row_12 = New TableLayoutPanel()
        Me.TableLayoutPanel11 = New TableLayoutPanel()
        Me.TableLayoutPanel12 = New TableLayoutPanel()
        Me.TableLayoutPanel14 = New TableLayoutPanel()
        Me.TableLayoutPanel21 = New TableLayoutPanel()
        Me.TableLayoutPanel22 = New TableLayoutPanel()
        Me.TableLayoutPanel23 = New TableLayoutPanel()
        Me.TableLayoutPanel24 = New TableLayoutPanel()
        Me.tlpMaterial = New TableLayoutPanel()
        Me.TableLayoutPanel25 = New TableLayoutPanel()
        Me.TableLayoutPanel26 = New TableLayoutPanel()
        Me.TableLayoutPanel27 = New TableLayoutPanel()
        Me.TableLayoutPanel28 = New TableLayoutPanel()
        Me.TableLayoutPanel29 = New TableLayoutPanel()
        Me.tlpPlanned_order_heading = New TableLayoutPanel()
        Me.TableLayoutPanel30 = New TableLayoutPanel()
        Me.tlpPlanned_order_row_5 = New TableLayoutPanel()
        Me.tlpPlanned_order_row_4 = New TableLayoutPanel()
        Me.tlpPlanned_order_row_3 = New TableLayoutPanel()
        Me.tlpPlanned_order_row_2 = New TableLayoutPanel()
        Me.tlpPlanned_order_row_1 = New TableLayoutPanel()
        Me.tlpRunning_order_header = New TableLayoutPanel()
        Me.tlpRunning_orders_row_2 = New TableLayoutPanel()
        Me.tlpRunning_orders_row_1 = New TableLayoutPanel()
        Me.tlpProduction_order_header_2 = New TableLayoutPanel()
        Me.tlpProduction_order_header_1 = New TableLayoutPanel()
        Me.tsbtnSF98 = New ToolStripButton()
        Me.tsbtnSF98_sep = New ToolStripSeparator()
        Me.tabpSF99_planned_orders = New TabPage()
        Me.btnSF99_report_scrap = New Button()
        Me.btnSF99_column_settings = New Button()
        Me.gpbSF99_planned_orders_header = New GroupBox()
        Me.GroupBox15 = New GroupBox()
        Me.PictureBox9 = New PictureBox()
        Me.Label2 = New Label()
        Me.pbSF99_planned_order_header_pic = New PictureBox()
        Me.lblSF99_planned_orders_header = New Label()
        Me.btnSF99_reload_planned_orders = New Button()
        Me.btnSF99_scroll_bottom = New Button()
        Me.pnlStop_reason10 = New Panel()
        Me.lblStop_reason_hst_stop_reason10 = New Label()
        Me.lblStop_reason_hst_time10 = New Label()
        Me.lblStop_reason_hst_stopp10 = New Label()
        Me.lblStop_reason_hst_start10 = New Label()
        Me.tabpChange_printer = New TabPage()
        Me.gpbPrint_list_head = New GroupBox()
        Me.picChange_printer = New PictureBox()
        Me.lblChange_printer = New Label()
        Me.lstPrinters = New ListBox()
        Me.btnChange_printer_tab_green = New Button()
        Me.btnChange_printer = New Button()
        Me.tabpStatistics_stop_reason = New TabPage()
        Me.chStop_reason = New dotnetCHARTING.WinForms.Chart()
        Me.gpbStatistics_stop_reason_head = New GroupBox()
        Me.picStatistics_stop_reason = New PictureBox()
        Me.lblStat_stop_reason = New Label()
        Me.pnlScrap_history14 = New Panel()
        Me.lblScrap_history_no14 = New Label()
        Me.lblScrap_history_reason14 = New Label()
        Me.lblScrap_history_time14 = New Label()
        Me.lblScrap_history_part_no14 = New Label()
        Me.lblScrap_history_work_order_no14 = New Label()
        Me.pnlScrap_history13 = New Panel()
        Me.lblScrap_history_no13 = New Label()
        Me.lblScrap_history_reason13 = New Label()
        Me.lblScrap_history_time13 = New Label()
        Me.lblScrap_history_part_no13 = New Label()
        Me.lblScrap_history_work_order_no13 = New Label()
        Me.pnlScrap_history12 = New Panel()
        Me.lblScrap_history_no12 = New Label()
        Me.lblScrap_history_reason12 = New Label()
        Me.lblScrap_history_time12 = New Label()
        Me.lblScrap_history_part_no12 = New Label()
        Me.lblScrap_history_work_order_no12 = New Label()
        Me.pnlScrap_history11 = New Panel()
        Me.lblScrap_history_no11 = New Label()
        Me.lblScrap_history_reason11 = New Label()
        Me.lblScrap_history_time11 = New Label()
        Me.lblScrap_history_part_no11 = New Label()
        Me.lblScrap_history_work_order_no11 = New Label()
        Me.pnlStop_reason12 = New Panel()
        Me.pnlStop_reason13 = New Panel()
        Me.lblStop_reason_hst_stop_reason13 = New Label()
        Me.lblStop_reason_hst_time13 = New Label()
        Me.lblStop_reason_hst_stopp13 = New Label()
        Me.lblStop_reason_hst_start13 = New Label()
        Me.lblStop_reason_hst_stop_reason12 = New Label()
        Me.lblStop_reason_hst_time12 = New Label()
        Me.lblStop_reason_hst_stopp12 = New Label()
        Me.lblStop_reason_hst_start12 = New Label()
        Me.btnSF99_scroll_down = New Button()
        Me.btnSF99_scroll_top = New Button()
        Me.btnSF99_scroll_up = New Button()
        Me.btnSF99_font_size = New Button()
        Me.btnSF99_rightmost_cell = New Button()
        Me.btnSF99_single_step_right = New Button()
        Me.btnSF99_single_step_left = New Button()
        Me.btnSF99_leftmost_cell = New Button()
        Me.tsmiSF99_planned_orders = New ToolStripButton()
        Me.tsmiSF99_planned_orders_sep = New ToolStripSeparator()
        Me.tmrBlock_stopreason_label_update = New Timer(Me.components)
        Me.tmrSF99 = New Timer(Me.components)
        Me.other_menu_show_wo_text = New ToolStripMenuItem()
        Me.tsbtnCreate_activity = New ToolStripButton()
        Me.tsbtnCreate_activity_sep = New ToolStripSeparator()
        Me.txtPallet_flag_good_qty_3 = New TextBox()
        Me.txtPallet_flag_good_qty_2 = New TextBox()
        Me.txtPallet_flag_scrap_qty_3 = New TextBox()
        Me.txtPallet_flag_scrap_qty_2 = New TextBox()
        Me.txtPallet_flag_prod_qty_3 = New TextBox()
        Me.txtPallet_flag_prod_qty_2 = New TextBox()
        Me.btnOrder_material = New Button()
        Me.tabpSF114 = New TabPage()
        Me.tsbtnSF114 = New ToolStripButton()
        Me.tsbtnSF114_sep = New ToolStripSeparator()
        Me.tmrSF114 = New Timer(Me.components)
        Me.bgwSF114 = New System.ComponentModel.BackgroundWorker()
        Me.gpbSF114_block_info = New GroupBox()
        Me.gpbSF114_alarms = New GroupBox()
        Me.lblSF114_current_alarm = New Label()
        Me.lblSF114_previous_alarm_header = New Label()
        Me.lblSF114_current_alarm_header = New Label()
        Me.gpbSF114_running_orders = New GroupBox()
        Me.lblSF114_percent_ready = New Label()
        Me.pgbSF114_percent_ready = New ProgressBar()
        Me.lblSF114_running_orders_marker = New Label()
        Me.TableLayoutPanel38 = New TableLayoutPanel()
        Me.lblSF114_real_cycle_time_header = New Label()
        Me.lblSF114_real_cycle_time_header_value = New Label()
        Me.lblSF114_cycle_time_guideline_value_header = New Label()
        Me.lblSF114_cycle_time_guideline_value_value = New Label()
        Me.lblSF114_scrap_header = New Label()
        Me.TableLayoutPanel36 = New TableLayoutPanel()
        Me.lblSF114_block_heading = New Label()
        Me.lblSF114_machine_heading = New Label()
        Me.TableLayoutPanel13 = New TableLayoutPanel()
        Me.lblSF114_scrap_machine_target_percent_value = New Label()
        Me.lblSF114_scrap_machine_1_hour_value = New Label()
        Me.lblSF114_scrap_machine_8_hour_value = New Label()
        Me.lblSF114_scrap_machine_24_hour_value = New Label()
        Me.lblSF114_scrap_block_24_hour_value = New Label()
        Me.lblSF114_scrap_block_target_percent_value = New Label()
        Me.lblSF114_scrap_block_8_hour_value = New Label()
        Me.lblSF114_scrap_block_1_hour_value = New Label()
        Me.TableLayoutPanel32 = New TableLayoutPanel()
        Me.lblSF114_scrap_block_24_hour_header = New Label()
        Me.lblSF114_scrap_machine_24_hour_header = New Label()
        Me.lblSF114_scrap_block_8_hour_header = New Label()
        Me.lblSF114_scrap_machine_target_percent_header = New Label()
        Me.lblSF114_scrap_block_1_hour_header = New Label()
        Me.lblSF114_scrap_machine_8_hour_header = New Label()
        Me.lblSF114_scrap_block_target_percent_header = New Label()
        Me.lblSF114_scrap_machine_1_hour_header = New Label()
        Me.TableLayoutPanel34 = New TableLayoutPanel()
        Me.lblSF114_oee_target_machine_percent_value = New Label()
        Me.lblSF114_oee_machine_1_hour_value = New Label()
        Me.lblSF114_oee_machine_8_hour_value = New Label()
        Me.lblSF114_oee_machine_24_hour_value = New Label()
        Me.lblSF114_oee_block_24_hour_value = New Label()
        Me.lblSF114_oee_target_block_percent_value = New Label()
        Me.lblSF114_oee_block_8_hour_value = New Label()
        Me.lblSF114_oee_block_1_hour_value = New Label()
        Me.TableLayoutPanel35 = New TableLayoutPanel()
        Me.lblSF114_oee_block_24_hour_header = New Label()
        Me.lblSF114_oee_machine_24_hour_header = New Label()
        Me.lblSF114_oee_block_8_hour_header = New Label()
        Me.lblSF114_oee_machine_target_percent_header = New Label()
        Me.lblSF114_oee_block_1_hour_header = New Label()
        Me.lblSF114_oee_machine_8_hour_header = New Label()
        Me.lblSF114_oee_target_block_percent_header = New Label()
        Me.lblSF114_oee_machine_1_hour_header = New Label()
        Me.gpbSF114_header = New GroupBox()
        Me.PictureBox10 = New PictureBox()
        Me.lblSF114_main_header = New Label()
        Me.tlpSF114_alarms = New TableLayoutPanel()
        Me.tsbtnSF120 = New ToolStripButton()
        Me.tsbtn120_sep = New ToolStripSeparator()
        Me.tsbtnSF121 = New ToolStripButton()
        Me.tsbtnSF121_sep = New ToolStripSeparator()
        Me.lblSF114_calculated_ready_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblSF114_calculated_ready_heading = New Label()
        Me.lblSF114_planned_ready_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblSF114_planned_ready_heading = New Label()
        Me.tsbtnSF123 = New ToolStripButton()
        Me.tsbtnSF123_sep = New ToolStripSeparator()
        Me.tlpReport_scrap_save_and_save_previous = New TableLayoutPanel()
        Me.tmrFlash_warning = New Timer(Me.components)
        Me.bgwUpdate_card_total = New System.ComponentModel.BackgroundWorker()
        Me.bgwSoftware_update = New ComponentModel.BackgroundWorker()
        Me.bgwRemove_logg_files = New ComponentModel.BackgroundWorker()
        Me.tmrRemove_logg_files = New Timer(Me.components)
        Me.tmrSF88 = New Timer(Me.components)
        Me.btnStopreason_group_helptext = New Button()
        Me.tmrSF129 = New Timer(Me.components)
        Me.gpbSF129 = New GroupBox()
        Me.lblSF129_text = New Label()
        Me.btnSF129_hide = New System.Windows.Forms.Button()
        Me.btnSF129_config = New Button()
        Me.tsbtnSF132 = New ToolStripButton()
        Me.tsbtnSF132_sep = New ToolStripSeparator()
        Me.tmreTouch_garbage_collector = New Timer(Me.components)
        Me.bgweTouch_garbage_collector = New System.ComponentModel.BackgroundWorker()
        Me.tsbtn133 = New ToolStripButton()
        Me.tsbtnSF133_sep = New ToolStripSeparator()
        Me.vwSF137 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.tsbtnSF138_1 = New ToolStripButton()
        Me.tsbtnSF138_1_sep = New ToolStripSeparator()
        Me.tsbtnSF138_2 = New ToolStripButton()
        Me.tsbtnSF138_2_sep = New ToolStripSeparator()
        Me.tsbtnSF138_3 = New ToolStripButton()
        Me.tsbtnSF138_3_sep = New ToolStripSeparator()
        Me.tsbtnSF138_4 = New ToolStripButton()
        Me.tsbtnSF138_4_sep = New ToolStripSeparator()
        Me.tsbtnSF138_5 = New ToolStripButton()
        Me.tsbtnSF138_5_sep = New ToolStripSeparator()
        Me.btnPallet_flag_dates = New Button()
        Me.bgwWarnings = New System.ComponentModel.BackgroundWorker()
        Me.tsbtnActivity_list = New ToolStripButton()
        Me.tsbtnActivity_list_sep = New ToolStripSeparator()
        Me.tsbtnSF144 = New ToolStripMenuItem()
        Me.tsbtnShow_tool_list = New ToolStripMenuItem()
        Me.txtLogin_alternative_webservice = New TextBox()
        Me.lblLogin_alternative_webservice = New Label()
        Me.gpbRunning_orders = New GroupBox()
        Me.TableLayoutPanel10 = New TableLayoutPanel()
        Me.tabpHistorical_orders = New TabPage()
        Me.btnCancel_rem_qty = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpHistorical_orders = New TableLayoutPanel()
        Me.GroupBox14 = New GroupBox()
        Me.GroupBox16 = New GroupBox()
        Me.PictureBox11 = New PictureBox()
        Me.Label3 = New Label()
        Me.PictureBox12 = New PictureBox()
        Me.lblHistorical_orders_header = New Label()
        Me.lblReport_scrap_wo = New Label()
        Me.btnMaterial_cancel_rem_qty = New Button()
        Me.TableLayoutPanel33 = New TableLayoutPanel()
        Me.tlpSF129 = New TableLayoutPanel()
        Me.chkExtended_logging_enabled = New DevExpress.XtraEditors.CheckEdit()
        Me.tsbtnProcess_data_live = New ToolStripButton()
        Me.tsbtnProcess_data_live_sep = New ToolStripSeparator()
        Me.lblPlan_finished_SF152_5 = New Label()
        Me.lblPlan_finished_SF152_4 = New Label()
        Me.lblPlan_finished_SF152_3 = New Label()
        Me.lblPlan_finished_SF152_2 = New Label()
        Me.lblPlan_finished_SF152_1 = New Label()
        Me.btnLogin_save_backup_serverlist = New Button()
        Me.lblLogin_backup_ws_servers = New Label()
        Me.txtLogin_backup_ws_servers = New TextBox()
        Me.other_menu_SF153_machine = New ToolStripMenuItem()
        Me.other_menu_SF153_part = New ToolStripMenuItem()
        Me.btnSF8_test = New Button()
        Me.tlpStopreason_history_bottom = New TableLayoutPanel()
        Me.btnStopreason_hst_24h = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStopreason_hst_shift_minus_one = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStopreason_hst_current_shift = New DevExpress.XtraEditors.SimpleButton()
        Me.tmrSign_in = New Timer(Me.components)
        Me.tmrSF158 = New Timer(Me.components)
        Me.bgwSF158 = New System.ComponentModel.BackgroundWorker()
        Me.bgwSF161 = New System.ComponentModel.BackgroundWorker()
        Me.tmrSF166 = New Timer(Me.components)
        Me.chkbtnStat_stop_reason_pareto = New DevExpress.XtraEditors.CheckButton()
        Me.other_menu_SF17 = New ToolStripMenuItem()
        Me.other_menu_SF176_exceptions_calendar = New ToolStripMenuItem()
        Me.other_menu_SF175 = New ToolStripMenuItem()
        Me.ssMgr = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, True, True)
        Me.picScrap_history_text6 = New PictureBox()
        Me.picScrap_history_text5 = New PictureBox()
        Me.picScrap_history_text2 = New PictureBox()
        Me.GroupBox17 = New GroupBox()
        Me.txtStart_orders_by_parts_SF180_cycle_factor = New TextBox()
        Me.lblStart_orders_by_parts_SF180_cycle_factor = New Label()
        Me.TableLayoutPanel37 = New TableLayoutPanel()
        Me.pbSF174_2 = New PictureBox()
        Me.pbSF174_1 = New PictureBox()
        Me.other_menu_SF184 = New ToolStripMenuItem()
        Me.btnCacnel_cancellation = New DevExpress.XtraEditors.SimpleButton()
        Me.pbSF196_running_man = New PictureBox()
        Me.pbSF196_checked_flag = New PictureBox()
        Me.tmrBring_to_front = New Timer(Me.components)
        Me.bgwSF88 = New System.ComponentModel.BackgroundWorker()
        Me.btnChange_printer_tab_red = New Button()
        Me.tsbtnResume_setup = New ToolStripButton()
        Me.tsbtnResume_setup_sep = New ToolStripSeparator()
        Me.btnStart_order_by_search_RO = New Button()
        Me.tlpRunning_orders_head = New TableLayoutPanel()
        Me.gbpRO_TAK = New GroupBox()
        Me.gbpRO_SUO = New GroupBox()
        Me.gbpRunning_orders_stop_reason = New GroupBox()
        Me.tsbtnSF213 = New ToolStripButton()
        Me.tsbtnSF213_sep = New ToolStripSeparator()
        Me.btnRO_setup = New Button()
        Me.gpbRO_resource_status = New GroupBox()
        Me.gpbRO_status_machine_grouping = New GroupBox()
        Me.btnRO_resource_status_stopped = New Button()
        Me.btnRO_resource_status_uncoded_stops = New Button()
        Me.btnRO_resource_status_running = New Button()
        Me.gpbRO_resource = New GroupBox()
        Me.btnRO_resource_status_current_machine = New Button()
        Me.lblRO_last_stop_reason = New Label()
        Me.lblRO_SuO = New Label()
        Me.lblRO_TAK = New Label()
        Me.tmrSF214 = New Timer(Me.components)
        Me.bgwSF214 = New System.ComponentModel.BackgroundWorker()
        Me.btnSF217_add_qty = New Button()
        Me.btnSF217_subtract_qty = New Button()
        Me.tsbtnPerformance_deviations = New ToolStripButton()
        Me.tsbtnPerformance_deviations_sep = New ToolStripSeparator()
        Me.lblLegend_documents_man_doc = New Label()
        Me.btnSF220 = New Button()
        Me.btnPallet_flag_change_printer = New DevExpress.XtraEditors.SimpleButton()
        Me.tsbtnQuick_reports = New ToolStripMenuItem()
        Me.tmrSF230 = New Timer(Me.components)
        Me.tsddbtnMachine_note = New ToolStripDropDownButton()
        Me.tsmiMachine_note1 = New ToolStripMenuItem()
        Me.tsmiMachine_note2 = New ToolStripMenuItem()
        Me.tsmiMachine_note3 = New ToolStripMenuItem()
        Me.tsmiMachine_note4 = New ToolStripMenuItem()
        Me.tsmiMachine_note5 = New ToolStripMenuItem()
        Me.tsddbtnMachine_note_sep = New ToolStripSeparator()
        Me.tlpSF238 = New TableLayoutPanel()
        Me.tsbtnSF241 = New ToolStripButton()
        Me.tsbtnSF241_sep = New ToolStripSeparator()
        Me.TableLayoutPanel15 = New TableLayoutPanel()
        Me.lblWS_status = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint_SF90_pallet_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel16 = New TableLayoutPanel()
        Me.btnHide_short_stops = New DevExpress.XtraEditors.SimpleButton()
        Me.chkGold_part = New CheckBox()
        Me.btnSF247_pallet_flag = New Button()
        Me.btnKeyboard = New Button()
        Me.tsbtnSF259_material_receipt = New ToolStripButton()
        Me.tsbtnSF259_material_receipt_sep = New ToolStripSeparator()
        Me.tsbtnLanguage = New ToolStripMenuItem()
        Me.tmrDelete_log_files = New Timer(Me.components)
        Me.btnStopreason_group_choice_and_text = New Button()
        Me.tabpAlternative_startpage = New TabPage()
        Me.tsbtnSF270 = New ToolStripButton()
        Me.tsbtnSF270_sep = New ToolStripSeparator()
        Me.tsmiChange_manning = New ToolStripButton()
        Me.tsmiChange_manning_sep = New ToolStripSeparator()
        Me.tsbtnSF275 = New ToolStripButton()
        Me.tsbtnSF275_sep = New ToolStripSeparator()
        Me.tsbtnSF283 = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnSF283_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbtnSF285_pallet_flag = New ToolStripButton()
        Me.tsbtnSF285_pallet_flag_sep = New ToolStripSeparator()
        Me.tsmiSF291 = New ToolStripMenuItem()
        Me.print_menu_Reprint_pallet_flag = New ToolStripMenuItem()
        Me.lblLegend_documents_pg_doc = New Label()
        Me.tsbtnSF307 = New ToolStripButton()
        Me.tsbtnSF307_sep = New ToolStripSeparator()
        Me.tabpMachine_list = New TabPage()
        Me.gpbMachine_list = New GroupBox()
        Me.picMachine_list = New PictureBox()
        Me.lblMachine_list = New Label()
        Me.btnMachine_Abort = New Button()
        Me.btnSave_machine = New Button()
        Me.lblMachine_list_info = New Label()
        Me.lstMachines = New ListBox()
        Me.lblPO_config_info = New Label()
        Me.lblSF322_po_planned_setup_time_row_5 = New Label()
        Me.lblSF322_po_planned_setup_time_row_4 = New Label()
        Me.lblSF322_po_planned_setup_time_row_3 = New Label()
        Me.lblSF322_po_planned_setup_time_row_2 = New Label()
        Me.lblSF322_po_planned_setup_time_row_1 = New Label()
        Me.lblRO_config_info = New Label()
        Me.lblSF322_ro_consumed_setup_time_row_2 = New Label()
        Me.lblSF322_ro_consumed_setup_time_row_1 = New Label()
        Me.tsbtnSF336 = New ToolStripButton()
        Me.tsbtnSF336_sep = New ToolStripSeparator()
        Me.btnIA_blocking_first_piece_approval = New Button()
        Me.tlpFirst_piece_control = New TableLayoutPanel()
        Me.pbHD1 = New PictureBox()
        Me.pbHD12 = New PictureBox()
        Me.pbHD11 = New PictureBox()
        Me.pbHD10 = New PictureBox()
        Me.pbHD9 = New PictureBox()
        Me.pbHD8 = New PictureBox()
        Me.pbHD7 = New PictureBox()
        Me.pbHD6 = New PictureBox()
        Me.pbHD5 = New PictureBox()
        Me.pbHD4 = New PictureBox()
        Me.pbHD3 = New PictureBox()
        Me.pbHD2 = New PictureBox()
        Me.p_ZTHD_3 = New PictureBox()
        Me.p_ZTHD_2 = New PictureBox()
        Me.p_ZTHD_1 = New PictureBox()
        Me.p_ZTHD_5 = New PictureBox()
        Me.p_ZTHD_4 = New PictureBox()
        Me.tsmiSF374 = New ToolStripMenuItem()
        Me.Timer1 = New Timer(Me.components)
        Me.tsmiSF367_pallet_flag = New ToolStripMenuItem()
        Me.tsmiSF429 = New ToolStripMenuItem()
        Me.tmrSF429 = New Timer(Me.components)
        Me.print_menu_show_operation = New ToolStripMenuItem()
        Me.tabeTouch = New System.Windows.Forms.TabControl()
        Me.tabpOrder = New System.Windows.Forms.TabPage()
        Me.tabpSettings = New System.Windows.Forms.TabPage()
        Me.gpbOrder_running_torder = New System.Windows.Forms.GroupBox()
        Me.gpbOrder_coming_torders = New System.Windows.Forms.GroupBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.lblOrder_running_torder = New System.Windows.Forms.Label()
        Me.lblOrder_running_part = New System.Windows.Forms.Label()
        Me.lblOrder_running_plan = New System.Windows.Forms.Label()
        Me.lblOrder_running_prod = New System.Windows.Forms.Label()
        Me.lblOrder_running_scrap = New System.Windows.Forms.Label()
        Me.lblOrder_running_rest = New System.Windows.Forms.Label()
        Me.lblOrder_coming_plan = New System.Windows.Forms.Label()
        Me.lblOrder_coming_part = New System.Windows.Forms.Label()
        Me.lblOrder_coming_torder = New System.Windows.Forms.Label()
        Me.lblOrder_coming_plan_start = New System.Windows.Forms.Label()
        Me.verify_machine_status = New System.Windows.Forms.Timer(Me.components)
        Me.gbpOrder_machine_status = New System.Windows.Forms.GroupBox()
        Me.gpbOrder_stop_reason = New System.Windows.Forms.GroupBox()
        Me.last_stop_reason = New System.Windows.Forms.Label()
        Me.gpbOrder_number_today = New System.Windows.Forms.GroupBox()
        Me.gpbOrder_Muo = New System.Windows.Forms.GroupBox()
        Me.ro_Panel1 = New System.Windows.Forms.Panel()
        Me.ro_panel2 = New System.Windows.Forms.Panel()
        Me.po_panel5 = New Panel()
        Me.po_Panel4 = New Panel()
        Me.po_Panel3 = New Panel()
        Me.po_Panel2 = New Panel()
        Me.po_panel1 = New Panel()
        Me.p_today = New Label()
        Me.p_plan_start_1 = New Label()
        Me.p_plan_start_3 = New Label()
        Me.p_plan_start_5 = New Label()
        Me.lblOrder_coming_goods = New Label()
        Me.lblPlan_goods1 = New Label()
        Me.lblPlan_goods5 = New Label()
        Me.order_down = New Button()
        Me.order_up = New Button()
        Me.p_porder_1 = New Label()
        Me.p_partno_1 = New Label()
        Me.p_planqty_1 = New Label()
        Me.p_porder_2 = New Label()
        Me.p_partno_2 = New Label()
        Me.p_planqty_2 = New Label()
        Me.p_plan_start_2 = New Label()
        Me.lblPlan_goods2 = New Label()
        Me.p_planqty_3 = New Label()
        Me.p_porder_3 = New Label()
        Me.p_partno_3 = New Label()
        Me.lblPlan_goods3 = New Label()
        Me.p_planqty_5 = New Label()
        Me.p_porder_5 = New Label()
        Me.p_partno_5 = New Label()
        Me.r_remainingqty_1 = New Label()
        Me.r_scrapqty_1 = New Label()
        Me.r_runqty_1 = New Label()
        Me.r_planqty_1 = New Label()
        Me.r_porder_1 = New Label()
        Me.r_partno_1 = New Label()
        Me.r_remainingqty_2 = New Label()
        Me.r_scrapqty_2 = New Label()
        Me.r_runqty_2 = New Label()
        Me.r_planqty_2 = New Label()
        Me.r_partno_2 = New Label()
        Me.r_porder_2 = New Label()
        Me.start_torder = New Button()
        Me.stop_torder = New Button()
        Me.lbl_m_order = New System.Windows.Forms.Label()
        Me.lblRun_goods1 = New System.Windows.Forms.Label()
        Me.lblRun_goods2 = New System.Windows.Forms.Label()
        Me.pnlStop_reason11 = New Panel()
        Me.lblStop_reason_hst_stop_reason11 = New Label()
        Me.lblStop_reason_hst_time11 = New Label()
        Me.lblStop_reason_hst_stopp11 = New Label()
        Me.lblStop_reason_hst_start11 = New Label()
        Me.pnlStop_reason14 = New Panel()
        Me.lblStop_reason_hst_stop_reason14 = New Label()
        Me.lblStop_reason_hst_time14 = New Label()
        Me.lblStop_reason_hst_stopp14 = New Label()
        Me.lblStop_reason_hst_start14 = New Label()
        Me.btnStat_stop_reason_today = New Button()
        Me.btnStat_stop_reason_365 = New Button()
        Me.btnStat_stop_reason_90 = New Button()
        Me.btnStat_stop_reason_30 = New Button()
        Me.btnStat_stop_reason_7d = New Button()
        Me.btnStat_stop_reason_24h = New Button()
        Me.btnStat_stop_reason_60 = New Button()
        Me.btnStat_stop_reason_order = New Button()
        Me.gpbOrder_machine_eff = New GroupBox()
        Me.gbpDepartment = New GroupBox()
        Me.gbpMachine_id = New GroupBox()
        Me.btnMachine_s = New Button()
        Me.btnMachine_suo = New Button()
        Me.btnMachine_running = New Button()
        Me.m_status_sign = New Button()
        Me.gpbOrder_ready = New GroupBox()
        Me.lbl_calc_order_ready = New Label()
        Me.gpbOrder_rest_time = New GroupBox()
        Me.lbl_rem_time_order = New Label()
        Me.gpbOrder_suo = New GroupBox()
        Me.lblSuo = New Label()
        Me.gpbOrder_stop_today = New GroupBox()
        Me.lbl_stop_today = New Label()
        Me.gpbOrder_prod_order = New GroupBox()
        Me.lbl_prod_qty_order = New Label()
        Me.gpbOrder_real_ctime = New GroupBox()
        Me.tabpPrint = New System.Windows.Forms.TabPage()
        Me.lbl_real_cycle = New Label()
        Me.gpbOrder_plan_ctime = New GroupBox()
        Me.lblPlan_ctime = New Label()
        Me.statistics_sep = New ToolStripSeparator()
        Me.overview_menu = New ToolStripButton()
        Me.overview_sep = New ToolStripSeparator()
        Me.activities_menu = New ToolStripButton()
        Me.tabpOverview = New TabPage()
        Me.gpbOverview_head = New GroupBox()
        Me.picOverview = New PictureBox()
        Me.lblOverview = New Label()
        Me.tabpActivities = New TabPage()
        Me.gpbActivities_head = New GroupBox()
        Me.picActivities = New PictureBox()
        Me.lblActivities = New Label()
        Me.btnOverview_select_machine = New Button()
        Me.btnOverview_3 = New Button()
        Me.btnOverview_1 = New Button()
        Me.btnOverview_cat = New Button()
        Me.btnOverview_zone = New Button()
        Me.btnOverview_2 = New Button()
        Me.btnOverview_new = New Button()
        Me.btnOverview_dep = New Button()
        Me.btnActivities_5 = New Button()
        Me.btnActivities_4 = New Button()
        Me.btnActivities_1 = New Button()
        Me.btnAct_cat = New Button()
        Me.btnAct_zone = New Button()
        Me.btnActivities_3 = New Button()
        Me.btnActivities_2 = New Button()
        Me.btnAct_dep = New Button()
        Me.tabpStatistics_order = New TabPage()
        Me.gpbStatistics_order_head = New GroupBox()
        Me.picStatistics_order = New PictureBox()
        Me.lbl_statistics_order = New Label()
        Me.gpbStat = New GroupBox()
        Me.gpbTAK = New GroupBox()
        Me.gpbMachine_eff = New GroupBox()
        Me.gpbScrap = New GroupBox()
        Me.gpbTime_per_piece = New GroupBox()
        Me.lblStat_order_orderno = New Label()
        Me.lblStat_order_orderno_head = New Label()
        Me.lblStat_part_no = New Label()
        Me.lblStat_part_no_head = New Label()
        Me.gpbOrder_prod_no_procent = New GroupBox()
        Me.gpbOrder_used_time = New GroupBox()
        Me.gpbOrder_TAK_today = New GroupBox()
        Me.chMachine_today_tak_report = New dotnetCHARTING.WinForms.Chart()
        Me.dep_head_panel = New Panel()
        Me.lblOverview_head5 = New Label()
        Me.lblOverview_head6 = New Label()
        Me.lblOverview_head4 = New Label()
        Me.lblOverview_head3 = New Label()
        Me.lblOverview_head2 = New Label()
        Me.lblOverview_head1 = New Label()
        Me.dep_ov_panel1 = New Panel()
        Me.lblStop_time1 = New Label()
        Me.lblC_time1 = New Label()
        Me.imgStatus1 = New Panel()
        Me.imgC_time1 = New Panel()
        Me.lblStop_reason1 = New Label()
        Me.cycles1 = New Label()
        Me.lblMachine_percent1 = New Label()
        Me.percent_bar1 = New ProgressBar()
        Me.lblMachine1 = New Label()
        Me.dep_ov_panel12 = New Panel()
        Me.lblStop_time12 = New Label()
        Me.lblC_time12 = New Label()
        Me.imgStatus12 = New Panel()
        Me.imgC_time12 = New Panel()
        Me.lblStop_reason12 = New Label()
        Me.lblMachine_percent12 = New Label()
        Me.percent_bar12 = New ProgressBar()
        Me.lblMachine12 = New Label()
        Me.dep_ov_panel11 = New Panel()
        Me.lblStop_time11 = New Label()
        Me.lblC_time11 = New Label()
        Me.imgStatus11 = New Panel()
        Me.imgC_time11 = New Panel()
        Me.lblStop_reason11 = New Label()
        Me.lblMachine_percent11 = New Label()
        Me.percent_bar11 = New ProgressBar()
        Me.lblMachine11 = New Label()
        Me.dep_ov_panel10 = New Panel()
        Me.lblStop_time10 = New Label()
        Me.lblC_time10 = New Label()
        Me.imgStatus10 = New Panel()
        Me.imgC_time10 = New Panel()
        Me.lblStop_reason10 = New Label()
        Me.lblMachine_percent10 = New Label()
        Me.percent_bar10 = New ProgressBar()
        Me.lblMachine10 = New Label()
        Me.dep_ov_panel9 = New Panel()
        Me.lblStop_time9 = New Label()
        Me.lblC_time9 = New Label()
        Me.imgStatus9 = New Panel()
        Me.imgC_time9 = New Panel()
        Me.lblStop_reason9 = New Label()
        Me.lblMachine_percent9 = New Label()
        Me.percent_bar9 = New ProgressBar()
        Me.lblMachine9 = New Label()
        Me.dep_ov_panel8 = New Panel()
        Me.lblStop_time8 = New Label()
        Me.lblC_time8 = New Label()
        Me.tmrCheck_parameters = New System.Windows.Forms.Timer(Me.components)
        Me.imgStatus8 = New Panel()
        Me.imgC_time8 = New Panel()
        Me.lblStop_reason8 = New Label()
        Me.lblMachine_percent8 = New Label()
        Me.percent_bar8 = New ProgressBar()
        Me.lblMachine8 = New Label()
        Me.dep_ov_panel7 = New Panel()
        Me.lblStop_time7 = New Label()
        Me.lblC_time7 = New Label()
        Me.imgStatus7 = New Panel()
        Me.imgC_time7 = New Panel()
        Me.lblStop_reason7 = New Label()
        Me.lblMachine_percent7 = New Label()
        Me.percent_bar7 = New ProgressBar()
        Me.lblMachine7 = New Label()
        Me.dep_ov_panel6 = New Panel()
        Me.lblStop_time6 = New Label()
        Me.lblC_time6 = New Label()
        Me.imgStatus6 = New Panel()
        Me.imgC_time6 = New Panel()
        Me.lblStop_reason6 = New Label()
        Me.lblMachine_percent6 = New Label()
        Me.percent_bar6 = New ProgressBar()
        Me.lblMachine6 = New Label()
        Me.dep_ov_panel5 = New Panel()
        Me.lblStop_time5 = New Label()
        Me.lblC_time5 = New Label()
        Me.imgStatus5 = New Panel()
        Me.imgC_time5 = New Panel()
        Me.lblStop_reason5 = New Label()
        Me.lblMachine_percent5 = New Label()
        Me.percent_bar5 = New ProgressBar()
        Me.lblMachine5 = New Label()
        Me.dep_ov_panel4 = New Panel()
        Me.lblStop_time4 = New Label()
        Me.lblC_time4 = New Label()
        Me.imgStatus4 = New Panel()
        Me.imgC_time4 = New Panel()
        Me.lblStop_reason4 = New Label()
        Me.lblMachine_percent4 = New Label()
        Me.percent_bar4 = New ProgressBar()
        Me.lblMachine4 = New Label()
        Me.dep_ov_panel3 = New Panel()
        Me.lblStop_time3 = New Label()
        Me.lblprod_qty = New System.Windows.Forms.Label()
        Me.lblC_time3 = New Label()
        Me.imgStatus3 = New Panel()
        Me.imgC_time3 = New Panel()
        Me.lblStop_reason3 = New Label()
        Me.lblMachine_percent3 = New Label()
        Me.percent_bar3 = New ProgressBar()
        Me.lblMachine3 = New Label()
        Me.dep_ov_panel2 = New Panel()
        Me.lblStop_time2 = New Label()
        Me.lblC_time2 = New Label()
        Me.imgStatus2 = New Panel()
        Me.imgC_time2 = New Panel()
        Me.lblStop_reason2 = New Label()
        Me.lblMachine_percent2 = New Label()
        Me.percent_bar2 = New ProgressBar()
        Me.lblMachine2 = New Label()
        Me.pnlActivites_head = New Panel()
        Me.lblActivities_head5 = New Label()
        Me.lblActivities_head6 = New Label()
        Me.lblActivities_head4 = New Label()
        Me.lblActivities_head3 = New Label()
        Me.lblActivities_head1 = New Label()
        Me.lblActivities_head2 = New Label()
        Me.act_panel1 = New Panel()
        Me.lblAct_rest_quantity1 = New Label()
        Me.lblAct_planned_quantity1 = New Label()
        Me.imgAct_status1 = New Panel()
        Me.lblAct_rest_time1 = New Label()
        Me.lblAct_machine1 = New Label()
        Me.lblAct_time1 = New Label()
        Me.lblAct_TO_article1 = New Label()
        Me.lblActivities_head7 = New Label()
        Me.act_panel2 = New Panel()
        Me.lblAct_TO_article2 = New Label()
        Me.lblAct_time2 = New Label()
        Me.imgAct_status2 = New Panel()
        Me.lblAct_rest_quantity2 = New Label()
        Me.lblAct_planned_quantity2 = New Label()
        Me.lblAct_rest_time2 = New Label()
        Me.lblAct_machine2 = New Label()
        Me.act_panel3 = New Panel()
        Me.lblAct_TO_article3 = New Label()
        Me.lblAct_time3 = New Label()
        Me.imgAct_status3 = New Panel()
        Me.lblAct_rest_quantity3 = New Label()
        Me.lblAct_planned_quantity3 = New Label()
        Me.lblAct_rest_time3 = New Label()
        Me.lblAct_machine3 = New Label()
        Me.act_panel4 = New Panel()
        Me.lblAct_TO_article4 = New Label()
        Me.lblAct_time4 = New Label()
        Me.imgAct_status4 = New Panel()
        Me.lblAct_rest_quantity4 = New Label()
        Me.lblAct_planned_quantity4 = New Label()
        Me.lblAct_rest_time4 = New Label()
        Me.lblAct_machine4 = New Label()
        Me.act_panel5 = New Panel()
        Me.lblAct_TO_article5 = New Label()
        Me.lblAct_time5 = New Label()
        Me.imgAct_status5 = New Panel()
        Me.lblAct_rest_quantity5 = New Label()
        Me.lblAct_planned_quantity5 = New Label()
        Me.stop_reason_sep = New ToolStripSeparator()
        Me.print_sep = New ToolStripSeparator()
        Me.consumption_tool_sep = New ToolStripSeparator()
        Me.lblTime_for_check = New Label()
        Me.lblStart_up_scrap_prod_qty3 = New Label()
        Me.lblStart_up_scrap_prod_qty2 = New Label()
        Me.lblStart_up_scrap_prod_qty = New Label()
        Me.lblStart_up_scrap_first_ready = New Label()
        Me.lblMachine_stopped_warning_text = New Label()
        Me.lblMachine_stopped_time = New Label()
        Me.lblMachine_stopped_stoptime = New Label()
        Me.lblMachine_stop_time_no_order = New Label()
        Me.lblMachine_ro_mess = New Label()
        Me.lblFirst_piece_time = New Label()
        Me.lblCheck_for_new_file_update = New Label()
        Me.lblCheck_for_new_file = New Label()
        Me.btnSave_scrap = New Button()
        Me.btnMachine_stopped_accept_stop = New Button()
        Me.btnFirst_piece_control_cancel = New Button()
        Me.btnAccept = New Button()
        Me.tmrVerify_orders = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New ToolStrip()
        Me.p_order_menu = New ToolStripButton()
        Me.stop_reason_menu = New ToolStripButton()
        Me.machine_list_sep = New ToolStripSeparator()
        Me.tabpReport_scrap = New TabPage()
        Me.tabpReport_stop_reason = New TabPage()
        Me.tabpCheck_for_new_file = New TabPage()
        Me.lstSelect_stop_reason = New ListBox()
        Me.btnStop_reason_up = New Button()
        Me.btnStop_reason_down = New Button()
        Me.btnStopreason_save = New Button()
        Me.btnStopreason_abort = New Button()
        Me.tmrControl = New System.Windows.Forms.Timer(Me.components)
        Me.lstScrap_reason = New ListBox()
        Me.lblScrap_list = New Label()
        Me.scrap_qty = New TextBox()
        Me.lblScrap_qty = New Label()
        Me.Bdot = New Button()
        Me.btnScrap_abort = New Button()
        Me.btnScrap_save = New Button()
        Me.BC = New Button()
        Me.B0 = New Button()
        Me.B3 = New Button()
        Me.B2 = New Button()
        Me.B1 = New Button()
        Me.B6 = New Button()
        Me.B5 = New Button()
        Me.SuspendLayout()
        Me.lblScrap.Name = "lblScrap"
        Me.gpbStop_reason.Name = "gpbStop_reason"
        Me.picStop_reason.Name = "picStop_reason"
        Me.lblStop_reason_caption.Name = "lblStop_reason_caption"
        Me.lblStop_reason_list.Name = "lblStop_reason_list"
        Me.gpbEnter_first_piece_head.Name = "gpbEnter_first_piece_head"
        Me.picEnter_first_piece.Name = "picEnter_first_piece"
        Me.lblFirst_piece_control.Name = "lblFirst_piece_control"
        Me.gpbMachine_stopped.Name = "gpbMachine_stopped"
        Me.picMachine_stopped.Name = "picMachine_stopped"
        Me.lblMachine_stopped.Name = "lblMachine_stopped"
        Me.gpbMachine_running_no_order.Name = "gpbMachine_running_no_order"
        Me.picMachine_running_no_order.Name = "picMachine_running_no_order"
        Me.lblMachine_ro.Name = "lblMachine_ro"
        Me.gpbPrint.Name = "gpbPrint"
        Me.picPrints.Name = "picPrints"
        Me.lblPrint.Name = "lblPrint"
        Me.status_cserver_image.Name = "status_cserver_image"
        Me.status_cserver_image_error.Name = "status_cserver_image_error"
        Me.last_order_update_image.Name = "last_order_update_image"
        Me.machine_status_image.Name = "machine_status_image"
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox20.Name = "PictureBox20"
        Me.lblInfo.Name = "lblInfo"
        Me.lblTime.Name = "lblTime"
        Me.lblClock.Name = "lblClock"
        Me.chMachine_today_rapport.Name = "chMachine_today_rapport"
        Me.tabpScrap_history.Name = "tabpScrap_history"
        Me.pivScrap_history.Name = "pivScrap_history"
        Me.picScrap_history.Name = "picScrap_history"
        Me.lblScrap_hst.Name = "lblScrap_hst"
        Me.btnScrap_history.Name = "btnScrap_history"
        Me.gbxScrap_history.Name = "gbxScrap_history"
        Me.lblScrap_history_no.Name = "lblScrap_history_no"
        Me.lblScrap_history_reason.Name = "lblScrap_history_reason"
        Me.lblScrap_history_time.Name = "lblScrap_history_time"
        Me.lblScrap_history_part_no.Name = "lblScrap_history_part_no"
        Me.lblScrap_history_work_order_no.Name = "lblScrap_history_work_order_no"
        Me.pnlScrap_history1.Name = "pnlScrap_history1"
        Me.lblScrap_history_no1.Name = "lblScrap_history_no1"
        Me.lblScrap_history_reason1.Name = "lblScrap_history_reason1"
        Me.lblScrap_history_time1.Name = "lblScrap_history_time1"
        Me.lblScrap_history_part_no1.Name = "lblScrap_history_part_no1"
        Me.lblScrap_history_work_order_no1.Name = "lblScrap_history_work_order_no1"
        Me.pnlScrap_history10.Name = "pnlScrap_history10"
        Me.lblScrap_history_no10.Name = "lblScrap_history_no10"
        Me.lblScrap_history_reason10.Name = "lblScrap_history_reason10"
        Me.lblScrap_history_time10.Name = "lblScrap_history_time10"
        Me.lblScrap_history_part_no10.Name = "lblScrap_history_part_no10"
        Me.lblScrap_history_work_order_no10.Name = "lblScrap_history_work_order_no10"
        Me.pnlScrap_history9.Name = "pnlScrap_history9"
        Me.lblScrap_history_no9.Name = "lblScrap_history_no9"
        Me.lblScrap_history_reason9.Name = "lblScrap_history_reason9"
        Me.lblScrap_history_time9.Name = "lblScrap_history_time9"
        Me.lblScrap_history_part_no9.Name = "lblScrap_history_part_no9"
        Me.lblScrap_history_work_order_no9.Name = "lblScrap_history_work_order_no9"
        Me.pnlScrap_history8.Name = "pnlScrap_history8"
        Me.lblScrap_history_no8.Name = "lblScrap_history_no8"
        Me.lblScrap_history_reason8.Name = "lblScrap_history_reason8"
        Me.lblScrap_history_time8.Name = "lblScrap_history_time8"
        Me.lblScrap_history_part_no8.Name = "lblScrap_history_part_no8"
        Me.lblScrap_history_work_order_no8.Name = "lblScrap_history_work_order_no8"
        Me.pnlScrap_history7.Name = "pnlScrap_history7"
        Me.lblScrap_history_no7.Name = "lblScrap_history_no7"
        Me.lblScrap_history_reason7.Name = "lblScrap_history_reason7"
        Me.lblScrap_history_time7.Name = "lblScrap_history_time7"
        Me.lblScrap_history_part_no7.Name = "lblScrap_history_part_no7"
        Me.lblAct_rest_time5.Name = "lblAct_rest_time5"
        Me.lblAct_machine5.Name = "lblAct_machine5"
        Me.act_panel6.Name = "act_panel6"
        Me.lblAct_TO_article6.Name = "lblAct_TO_article6"
        Me.lblAct_time6.Name = "lblAct_time6"
        Me.imgAct_status6.Name = "imgAct_status6"
        Me.lblAct_rest_quantity6.Name = "lblAct_rest_quantity6"
        Me.lblAct_planned_quantity6.Name = "lblAct_planned_quantity6"
        Me.lblAct_rest_time6.Name = "lblAct_rest_time6"
        Me.lblAct_machine6.Name = "lblAct_machine6"
        Me.act_panel7.Name = "act_panel7"
        Me.lblAct_TO_article7.Name = "lblAct_TO_article7"
        Me.lblAct_time7.Name = "lblAct_time7"
        Me.imgAct_status7.Name = "imgAct_status7"
        Me.lblAct_rest_quantity7.Name = "lblAct_rest_quantity7"
        Me.lblAct_planned_quantity7.Name = "lblAct_planned_quantity7"
        Me.lblAct_rest_time7.Name = "lblAct_rest_time7"
        Me.lblAct_machine7.Name = "lblAct_machine7"
        Me.act_panel12.Name = "act_panel12"
        Me.lblAct_TO_article12.Name = "lblAct_TO_article12"
        Me.lblAct_time12.Name = "lblAct_time12"
        Me.imgAct_status12.Name = "imgAct_status12"
        Me.lblAct_rest_quantity12.Name = "lblAct_rest_quantity12"
        Me.lblAct_planned_quantity12.Name = "lblAct_planned_quantity12"
        Me.lblAct_rest_time12.Name = "lblAct_rest_time12"
        Me.lblAct_machine12.Name = "lblAct_machine12"
        Me.act_panel11.Name = "act_panel11"
        Me.lblAct_TO_article11.Name = "lblAct_TO_article11"
        Me.lblAct_time11.Name = "lblAct_time11"
        Me.imgAct_status11.Name = "imgAct_status11"
        Me.lblAct_rest_quantity11.Name = "lblAct_rest_quantity11"
        Me.lblAct_planned_quantity11.Name = "lblAct_planned_quantity11"
        Me.lblAct_rest_time11.Name = "lblAct_rest_time11"
        Me.lblAct_machine11.Name = "lblAct_machine11"
        Me.act_panel10.Name = "act_panel10"
        Me.lblAct_TO_article10.Name = "lblAct_TO_article10"
        Me.lblAct_time10.Name = "lblAct_time10"
        Me.imgAct_status10.Name = "imgAct_status10"
        Me.lblAct_rest_quantity10.Name = "lblAct_rest_quantity10"
        Me.lblAct_planned_quantity10.Name = "lblAct_planned_quantity10"
        Me.lblAct_rest_time10.Name = "lblAct_rest_time10"
        Me.lblAct_machine10.Name = "lblAct_machine10"
        Me.act_panel9.Name = "act_panel9"
        Me.lblAct_TO_article9.Name = "lblAct_TO_article9"
        Me.lblAct_time9.Name = "lblAct_time9"
        Me.imgAct_status9.Name = "imgAct_status9"
        Me.lblAct_rest_quantity9.Name = "lblAct_rest_quantity9"
        Me.lblAct_planned_quantity9.Name = "lblAct_planned_quantity9"
        Me.lblAct_rest_time9.Name = "lblAct_rest_time9"
        Me.lblAct_machine9.Name = "lblAct_machine9"
        Me.act_panel8.Name = "act_panel8"
        Me.lblAct_TO_article8.Name = "lblAct_TO_article8"
        Me.lblAct_time8.Name = "lblAct_time8"
        Me.imgAct_status8.Name = "imgAct_status8"
        Me.lblAct_rest_quantity8.Name = "lblAct_rest_quantity8"
        Me.lblAct_planned_quantity8.Name = "lblAct_planned_quantity8"
        Me.lblAct_rest_time8.Name = "lblAct_rest_time8"
        Me.lblAct_machine8.Name = "lblAct_machine8"
        Me.lblStat_part_desc.Name = "lblStat_part_desc"
        Me.lblStat_part_desc_head.Name = "lblStat_part_desc_head"
        Me.lblStat_planned_quantity.Name = "lblStat_planned_quantity"
        Me.lblStat_planned_quantity_head.Name = "lblStat_planned_quantity_head"
        Me.lblStat_time_per_piece.Name = "lblStat_time_per_piece"
        Me.lblStat_remaining_quantity.Name = "lblStat_remaining_quantity"
        Me.lblStat_remaining_quantity_head.Name = "lblStat_remaining_quantity_head"
        Me.lblStat_scrap_quantity.Name = "lblStat_scrap_quantity"
        Me.lblStat_order_scrap_head_qty.Name = "lblStat_order_scrap_head_qty"
        Me.lblStat_run_quantity.Name = "lblStat_run_quantity"
        Me.lblStat_run_quantity_head.Name = "lblStat_run_quantity_head"
        Me.lblStat_plan_c_time.Name = "lblStat_plan_c_time"
        Me.gpbStat3.Name = "gpbStat3"
        Me.lblStat_remaining_quantity3.Name = "lblStat_remaining_quantity3"
        Me.btnRed_card_print.Name = "btnRed_card_print"
        Me.btnGreen_card_print.Name = "btnGreen_card_print"
        Me.lblStat_remaining_quantity_head3.Name = "lblStat_remaining_quantity_head3"
        Me.lblStat_run_quantity3.Name = "lblStat_run_quantity3"
        Me.lblStat_run_quantity_head3.Name = "lblStat_run_quantity_head3"
        Me.lblStat_planned_quantity3.Name = "lblStat_planned_quantity3"
        Me.lblStat_planned_quantity_head3.Name = "lblStat_planned_quantity_head3"
        Me.lblStat_part_desc3.Name = "lblStat_part_desc3"
        Me.lblStat_part_desc_head3.Name = "lblStat_part_desc_head3"
        Me.lblStat_part_no3.Name = "lblStat_part_no3"
        Me.lblStat_part_no_head3.Name = "lblStat_part_no_head3"
        Me.lblStat_order_orderno3.Name = "lblStat_order_orderno3"
        Me.lblStat_order_orderno_head3.Name = "lblStat_order_orderno_head3"
        Me.gpbMachine_eff3.Name = "gpbMachine_eff3"
        Me.gpbScrap3.Name = "gpbScrap3"
        Me.lblStat_scrap_quantity3.Name = "lblStat_scrap_quantity3"
        Me.gpbTime_per_piece3.Name = "gpbTime_per_piece3"
        Me.lblStat_plan_c_time3.Name = "lblStat_plan_c_time3"
        Me.lblStat_time_per_piece3.Name = "lblStat_time_per_piece3"
        Me.gpbTAK3.Name = "gpbTAK3"
        Me.gpbStat2.Name = "gpbStat2"
        Me.lblStat_remaining_quantity2.Name = "lblStat_remaining_quantity2"
        Me.lblStat_remaining_quantity_head2.Name = "lblStat_remaining_quantity_head2"
        Me.lblStat_run_quantity2.Name = "lblStat_run_quantity2"
        Me.lblStat_run_quantity_head2.Name = "lblStat_run_quantity_head2"
        Me.lblStat_planned_quantity2.Name = "lblStat_planned_quantity2"
        Me.lblStat_planned_quantity_head2.Name = "lblStat_planned_quantity_head2"
        Me.lblStat_part_desc2.Name = "lblStat_part_desc2"
        Me.lblStat_part_desc_head2.Name = "lblStat_part_desc_head2"
        Me.lblStat_part_no2.Name = "lblStat_part_no2"
        Me.lblStat_part_no_head2.Name = "lblStat_part_no_head2"
        Me.lblStat_order_orderno2.Name = "lblStat_order_orderno2"
        Me.lblStat_order_orderno_head2.Name = "lblStat_order_orderno_head2"
        Me.gpbMachine_eff2.Name = "gpbMachine_eff2"
        Me.gpbScrap2.Name = "gpbScrap2"
        Me.lblStat_scrap_quantity2.Name = "lblStat_scrap_quantity2"
        Me.gpbTime_per_piece2.Name = "gpbTime_per_piece2"
        Me.lblStat_plan_c_time2.Name = "lblStat_plan_c_time2"
        Me.lblStat_time_per_piece2.Name = "lblStat_time_per_piece2"
        Me.gpbTAK2.Name = "gpbTAK2"
        Me.lblStat_scrap_quantity_procent3.Name = "lblStat_scrap_quantity_procent3"
        Me.lblStat_scrap_quantity_procent2.Name = "lblStat_scrap_quantity_procent2"
        Me.lblStat_scrap_quantity_procent.Name = "lblStat_scrap_quantity_procent"
        Me.lblStat_start_date.Name = "lblStat_start_date"
        Me.lblStat_start_date_head.Name = "lblStat_start_date_head"
        Me.lblStat_stop_date.Name = "lblStat_stop_date"
        Me.lblStat_stop_date_head.Name = "lblStat_stop_date_head"
        Me.lblStat_stop_date3.Name = "lblStat_stop_date3"
        Me.lblStat_stop_date_head3.Name = "lblStat_stop_date_head3"
        Me.lblStat_start_date3.Name = "lblStat_start_date3"
        Me.lblStat_start_date_head3.Name = "lblStat_start_date_head3"
        Me.lblStat_stop_date2.Name = "lblStat_stop_date2"
        Me.lblStat_stop_date_head2.Name = "lblStat_stop_date_head2"
        Me.lblStat_start_date2.Name = "lblStat_start_date2"
        Me.lblStat_start_date_head2.Name = "lblStat_start_date_head2"
        Me.lblStat_quality.Name = "lblStat_quality"
        Me.lblStat_quality_head.Name = "lblStat_quality_head"
        Me.lblStat_speed.Name = "lblStat_speed"
        Me.lblStat_order_speed_head.Name = "lblStat_order_speed_head"
        Me.lblStat_machine_use.Name = "lblStat_machine_use"
        Me.lblStat_order_mach_eff_head.Name = "lblStat_order_mach_eff_head"
        Me.lblStat_quality3.Name = "lblStat_quality3"
        Me.lblStat_quality_head3.Name = "lblStat_quality_head3"
        Me.lblStat_speed3.Name = "lblStat_speed3"
        Me.lblStat_order_speed_head3.Name = "lblStat_order_speed_head3"
        Me.lblStat_machine_use3.Name = "lblStat_machine_use3"
        Me.lblStat_order_mach_eff_head3.Name = "lblStat_order_mach_eff_head3"
        Me.lblStat_quality2.Name = "lblStat_quality2"
        Me.lblStat_quality_head2.Name = "lblStat_quality_head2"
        Me.lblStat_speed2.Name = "lblStat_speed2"
        Me.lblStat_order_speed_head2.Name = "lblStat_order_speed_head2"
        Me.lblStat_machine_use2.Name = "lblStat_machine_use2"
        Me.lblStat_order_mach_eff_head2.Name = "lblStat_order_mach_eff_head2"
        Me.lblStop_reason_desc_start.Name = "lblStop_reason_desc_start"
        Me.lblStop_reason_description.Name = "lblStop_reason_description"
        Me.lblStop_reason_desc_time.Name = "lblStop_reason_desc_time"
        Me.lblStop_reason_desc_stopp.Name = "lblStop_reason_desc_stopp"
        Me.lblStop_reason_description_caption.Name = "lblStop_reason_description_caption"
        Me.lblStat_order_scrap_head_qty3.Name = "lblStat_order_scrap_head_qty3"
        Me.lblStat_order_scrap_head_qty2.Name = "lblStat_order_scrap_head_qty2"
        Me.picStop_reason_hst_edit1.Name = "picStop_reason_hst_edit1"
        Me.picStop_reason_hst_edit14.Name = "picStop_reason_hst_edit14"
        Me.picStop_reason_hst_edit13.Name = "picStop_reason_hst_edit13"
        Me.picStop_reason_hst_edit12.Name = "picStop_reason_hst_edit12"
        Me.picStop_reason_hst_edit11.Name = "picStop_reason_hst_edit11"
        Me.picStop_reason_hst_edit10.Name = "picStop_reason_hst_edit10"
        Me.picStop_reason_hst_edit9.Name = "picStop_reason_hst_edit9"
        Me.picStop_reason_hst_edit8.Name = "picStop_reason_hst_edit8"
        Me.picStop_reason_hst_edit7.Name = "picStop_reason_hst_edit7"
        Me.picStop_reason_hst_edit6.Name = "picStop_reason_hst_edit6"
        Me.picStop_reason_hst_edit5.Name = "picStop_reason_hst_edit5"
        Me.picStop_reason_hst_edit4.Name = "picStop_reason_hst_edit4"
        Me.picStop_reason_hst_edit3.Name = "picStop_reason_hst_edit3"
        Me.picStop_reason_hst_edit2.Name = "picStop_reason_hst_edit2"
        Me.pict_order.Name = "pict_order"
        Me.picTop.Name = "picTop"
        Me.picLogga.Name = "picLogga"
        Me.time_progress_bar.Name = "time_progress_bar"
        Me.quantity_progress_bar.Name = "quantity_progress_bar"
        Me.tabpStop_text.Name = "tabpStop_text"
        Me.gpbStop_text.Name = "gpbStop_text"
        Me.button_key_1.Name = "button_key_1"
        Me.button_key_a.Name = "button_key_a"
        Me.button_key_aa.Name = "button_key_aa"
        Me.button_key_p.Name = "button_key_p"
        Me.button_key_o.Name = "button_key_o"
        Me.button_key_i.Name = "button_key_i"
        Me.button_key_u.Name = "button_key_u"
        Me.button_key_y.Name = "button_key_y"
        Me.button_key_t.Name = "button_key_t"
        Me.button_key_r.Name = "button_key_r"
        Me.button_key_e.Name = "button_key_e"
        Me.button_key_w.Name = "button_key_w"
        Me.button_key_q.Name = "button_key_q"
        Me.btnStop_text_delete.Name = "btnStop_text_delete"
        Me.lblOrder.Name = "lblOrder"
        Me.button_key_plus.Name = "button_key_plus"
        Me.button_key_0.Name = "button_key_0"
        Me.button_key_9.Name = "button_key_9"
        Me.button_key_8.Name = "button_key_8"
        Me.button_key_7.Name = "button_key_7"
        Me.button_key_6.Name = "button_key_6"
        Me.button_key_5.Name = "button_key_5"
        Me.button_key_4.Name = "button_key_4"
        Me.button_key_3.Name = "button_key_3"
        Me.button_key_2.Name = "button_key_2"
        Me.txtStop_reason_text.Name = "txtStop_reason_text"
        Me.button_key_space.Name = "button_key_space"
        Me.button_key_dot.Name = "button_key_dot"
        Me.button_key_comma.Name = "button_key_comma"
        Me.button_key_m.Name = "button_key_m"
        Me.button_key_n.Name = "button_key_n"
        Me.button_key_b.Name = "button_key_b"
        Me.button_key_v.Name = "button_key_v"
        Me.button_key_c.Name = "button_key_c"
        Me.button_key_x.Name = "button_key_x"
        Me.button_key_z.Name = "button_key_z"
        Me.button_key_oo.Name = "button_key_oo"
        Me.button_key_l.Name = "button_key_l"
        Me.button_key_k.Name = "button_key_k"
        Me.button_key_j.Name = "button_key_j"
        Me.button_key_h.Name = "button_key_h"
        Me.button_key_g.Name = "button_key_g"
        Me.button_key_f.Name = "button_key_f"
        Me.button_key_d.Name = "button_key_d"
        Me.button_key_s.Name = "button_key_s"
        Me.btnStop_text_abort.Name = "btnStop_text_abort"
        Me.btnStop_text_save.Name = "btnStop_text_save"
        Me.button_key_ae.Name = "button_key_ae"
        Me.gpbStop_test_head.Name = "gpbStop_test_head"
        Me.picStop_text.Name = "picStop_text"
        Me.lblStop_text.Name = "lblStop_text"
        Me.button_key_shift.Name = "button_key_shift"
        Me.button_key_special10.Name = "button_key_special10"
        Me.button_key_special9.Name = "button_key_special9"
        Me.button_key_special8.Name = "button_key_special8"
        Me.button_key_special7.Name = "button_key_special7"
        Me.button_key_special6.Name = "button_key_special6"
        Me.button_key_special5.Name = "button_key_special5"
        Me.button_key_special4.Name = "button_key_special4"
        Me.button_key_special3.Name = "button_key_special3"
        Me.button_key_special2.Name = "button_key_special2"
        Me.button_key_special1.Name = "button_key_special1"
        Me.btn_negative.Name = "btn_negative"
        Me.gpbOrder_scrap.Name = "gpbOrder_scrap"
        Me.Lbl_order_scrap.Name = "Lbl_order_scrap"
        Me.btnStat_stop_reason1.Name = "btnStat_stop_reason1"
        Me.btnStat_stop_reason3.Name = "btnStat_stop_reason3"
        Me.btnStat_stop_reason2.Name = "btnStat_stop_reason2"
        Me.picStop_note_edit1.Name = "picStop_note_edit1"
        Me.picStop_note_edit4.Name = "picStop_note_edit4"
        Me.picStop_note_edit3.Name = "picStop_note_edit3"
        Me.picStop_note_edit2.Name = "picStop_note_edit2"
        Me.picStop_note_edit14.Name = "picStop_note_edit14"
        Me.picStop_note_edit13.Name = "picStop_note_edit13"
        Me.picStop_note_edit12.Name = "picStop_note_edit12"
        Me.picStop_note_edit11.Name = "picStop_note_edit11"
        Me.picStop_note_edit10.Name = "picStop_note_edit10"
        Me.picStop_note_edit9.Name = "picStop_note_edit9"
        Me.picStop_note_edit8.Name = "picStop_note_edit8"
        Me.picStop_note_edit7.Name = "picStop_note_edit7"
        Me.picStop_note_edit6.Name = "picStop_note_edit6"
        Me.picStop_note_edit5.Name = "picStop_note_edit5"
        Me.btnScrap_up.Name = "btnScrap_up"
        Me.btnScrap_down.Name = "btnScrap_down"
        Me.notes_menu.Name = "notes_menu"
        Me.activities_sep.Name = "activities_sep"
        Me.tabpNote.Name = "tabpNote"
        Me.gpbNotes_head.Name = "gpbNotes_head"
        Me.picNote.Name = "picNote"
        Me.lblNote_head.Name = "lblNote_head"
        Me.gpbNote.Name = "gpbNote"
        Me.txtNote.Name = "txtNote"
        Me.btnNote_shift.Name = "btnNote_shift"
        Me.btnNote_ae.Name = "btnNote_ae"
        Me.btnNote_space.Name = "btnNote_space"
        Me.btnNote_point.Name = "btnNote_point"
        Me.btnNote_comma.Name = "btnNote_comma"
        Me.btnNote_m.Name = "btnNote_m"
        Me.btnNote_n.Name = "btnNote_n"
        Me.btnNote_b.Name = "btnNote_b"
        Me.btnNote_v.Name = "btnNote_v"
        Me.btnNote_c.Name = "btnNote_c"
        Me.btnNote_x.Name = "btnNote_x"
        Me.btnNote_z.Name = "btnNote_z"
        Me.btnNote_oo.Name = "btnNote_oo"
        Me.btnNote_l.Name = "btnNote_l"
        Me.btnNote_k.Name = "btnNote_k"
        Me.btnNote_j.Name = "btnNote_j"
        Me.btnNote_h.Name = "btnNote_h"
        Me.btnNote_g.Name = "btnNote_g"
        Me.btnNote_f.Name = "btnNote_f"
        Me.btnNote_d.Name = "btnNote_d"
        Me.btnNote_s.Name = "btnNote_s"
        Me.btnNote_a.Name = "btnNote_a"
        Me.btnNote_aa.Name = "btnNote_aa"
        Me.btnNote_p.Name = "btnNote_p"
        Me.btnNote_o.Name = "btnNote_o"
        Me.btnNote_i.Name = "btnNote_i"
        Me.btnNote_u.Name = "btnNote_u"
        Me.btnNote_y.Name = "btnNote_y"
        Me.btnNote_t.Name = "btnNote_t"
        Me.btnNote_r.Name = "btnNote_r"
        Me.btnNote_e.Name = "btnNote_e"
        Me.btnNote_w.Name = "btnNote_w"
        Me.btnNote_q.Name = "btnNote_q"
        Me.btnNote_add.Name = "btnNote_add"
        Me.btnNote_0.Name = "btnNote_0"
        Me.btnNote_9.Name = "btnNote_9"
        Me.btnNote_8.Name = "btnNote_8"
        Me.btnNote_7.Name = "btnNote_7"
        Me.btnNote_6.Name = "btnNote_6"
        Me.btnNote_5.Name = "btnNote_5"
        Me.btnNote_4.Name = "btnNote_4"
        Me.btnNote_3.Name = "btnNote_3"
        Me.btnNote_2.Name = "btnNote_2"
        Me.btnNote_1.Name = "btnNote_1"
        Me.btnNote_cancel.Name = "btnNote_cancel"
        Me.btnNote_save.Name = "btnNote_save"
        Me.btnNote_delete.Name = "btnNote_delete"
        Me.btnEnter.Name = "btnEnter"
        Me.btnNote_backspace.Name = "btnNote_backspace"
        Me.statistics_menu.Name = "statistics_menu"
        Me.statistics_menu_stop_reason.Name = "statistics_menu_stop_reason"
        Me.statistics_menu_stop_reason_sep.Name = "statistics_menu_stop_reason_sep"
        Me.statistics_menu_order.Name = "statistics_menu_order"
        Me.lblPlan_op5.Name = "lblPlan_op5"
        Me.lblPlan_op3.Name = "lblPlan_op3"
        Me.lblPlan_op2.Name = "lblPlan_op2"
        Me.lblPlan_op1.Name = "lblPlan_op1"
        Me.tabpGood_qty.Name = "tabpGood_qty"
        Me.gpbGood_qty_head.Name = "gpbGood_qty_head"
        Me.picGood_qty.Name = "picGood_qty"
        Me.lblGood_qty.Name = "lblGood_qty"
        Me.btnGood_qty_minus.Name = "btnGood_qty_minus"
        Me.btnGood_qty_dot.Name = "btnGood_qty_dot"
        Me.btnGood_qty_cancel.Name = "btnGood_qty_cancel"
        Me.btnGood_qty_save.Name = "btnGood_qty_save"
        Me.btnGood_qty_c.Name = "btnGood_qty_c"
        Me.btnGood_qty_0.Name = "btnGood_qty_0"
        Me.btnGood_qty_3.Name = "btnGood_qty_3"
        Me.tabpFirst_piece.Name = "tabpFirst_piece"
        Me.tabpEnter_start_up_scarp.Name = "tabpEnter_start_up_scarp"
        Me.txtScrap_qty.Name = "txtScrap_qty"
        Me.btnGood_qty_2.Name = "btnGood_qty_2"
        Me.btnGood_qty_1.Name = "btnGood_qty_1"
        Me.btnGood_qty_6.Name = "btnGood_qty_6"
        Me.btnGood_qty_5.Name = "btnGood_qty_5"
        Me.btnGood_qty_4.Name = "btnGood_qty_4"
        Me.btnGood_qty_9.Name = "btnGood_qty_9"
        Me.btnGood_qty_8.Name = "btnGood_qty_8"
        Me.btnGood_qty_7.Name = "btnGood_qty_7"
        Me.lblGood_qty_number.Name = "lblGood_qty_number"
        Me.txtGood_qty_number.Name = "txtGood_qty_number"
        Me.lblScrap_history_good_qty14.Name = "lblScrap_history_good_qty14"
        Me.lblScrap_history_good_qty13.Name = "lblScrap_history_good_qty13"
        Me.lblScrap_history_good_qty12.Name = "lblScrap_history_good_qty12"
        Me.lblScrap_history_good_qty11.Name = "lblScrap_history_good_qty11"
        Me.lblScrap_history_good_qty10.Name = "lblScrap_history_good_qty10"
        Me.lblScrap_history_good_qty9.Name = "lblScrap_history_good_qty9"
        Me.lblScrap_history_good_qty8.Name = "lblScrap_history_good_qty8"
        Me.lblScrap_history_good_qty7.Name = "lblScrap_history_good_qty7"
        Me.lblScrap_history_good_qty6.Name = "lblScrap_history_good_qty6"
        Me.lblScrap_history_good_qty5.Name = "lblScrap_history_good_qty5"
        Me.lblScrap_history_good_qty4.Name = "lblScrap_history_good_qty4"
        Me.lblScrap_history_good_qty3.Name = "lblScrap_history_good_qty3"
        Me.lblScrap_history_good_qty2.Name = "lblScrap_history_good_qty2"
        Me.lblScrap_history_good_qty1.Name = "lblScrap_history_good_qty1"
        Me.lblScrap_history_good_qty.Name = "lblScrap_history_good_qty"
        Me.btnOverview_scroll_last.Name = "btnOverview_scroll_last"
        Me.btnOverview_scroll_first.Name = "btnOverview_scroll_first"
        Me.btnOverview_scroll_down.Name = "btnOverview_scroll_down"
        Me.btnOverview_scroll_up.Name = "btnOverview_scroll_up"
        Me.tabpEnter_start_up_scarp_confirm.Name = "tabpEnter_start_up_scarp_confirm"
        Me.btnStart_up_scrap_confirm.Name = "btnStart_up_scrap_confirm"
        Me.btnStart_up_scrap_cancel.Name = "btnStart_up_scrap_cancel"
        Me.lblStart_up_scrap_confirm.Name = "lblStart_up_scrap_confirm"
        Me.gpbEtner_start_up_scrap.Name = "gpbEtner_start_up_scrap"
        Me.picEnter_start_up_scrap.Name = "picEnter_start_up_scrap"
        Me.lblStart_up_scrap_scrap.Name = "lblStart_up_scrap_scrap"
        Me.gpbEnter_start_up_scrap_confirm_head.Name = "gpbEnter_start_up_scrap_confirm_head"
        Me.picEnter_start_up_scrap_confirm.Name = "picEnter_start_up_scrap_confirm"
        Me.lblStart_up_scrap_confirm_head.Name = "lblStart_up_scrap_confirm_head"
        Me.other_menu.Name = "other_menu"
        Me.other_menu_good_qty.Name = "other_menu_good_qty"
        Me.notes_sep.Name = "notes_sep"
        Me.TabpSF1.Name = "TabpSF1"
        Me.btnSF1_cancel.Name = "btnSF1_cancel"
        Me.btnSF1_save.Name = "btnSF1_save"
        Me.btnSF1_C.Name = "btnSF1_C"
        Me.BtnSF1_0.Name = "BtnSF1_0"
        Me.btnSF1_3.Name = "btnSF1_3"
        Me.btnSF1_2.Name = "btnSF1_2"
        Me.btnSF1_1.Name = "btnSF1_1"
        Me.btnSF1_6.Name = "btnSF1_6"
        Me.btnSF1_5.Name = "btnSF1_5"
        Me.btnSF1_4.Name = "btnSF1_4"
        Me.btnSF1_9.Name = "btnSF1_9"
        Me.btnSF1_8.Name = "btnSF1_8"
        Me.btnSF1_7.Name = "btnSF1_7"
        Me.lblSF1.Name = "lblSF1"
        Me.txt_SF1_qty.Name = "txt_SF1_qty"
        Me.gpbSF1_head.Name = "gpbSF1_head"
        Me.picSF1.Name = "picSF1"
        Me.lblSF1_head.Name = "lblSF1_head"
        Me.SF1_menu.Name = "SF1_menu"
        Me.btnEnter_start_up_scrap_cancel.Name = "btnEnter_start_up_scrap_cancel"
        Me.tabpStopreason_group.Name = "tabpStopreason_group"
        Me.lblStopreason_group_lst_head.Name = "lblStopreason_group_lst_head"
        Me.gpbStop_reason_group_head.Name = "gpbStop_reason_group_head"
        Me.picStop_reason_group.Name = "picStop_reason_group"
        Me.lblStopreason_group_head.Name = "lblStopreason_group_head"
        Me.btnStopreason_group_cancel.Name = "btnStopreason_group_cancel"
        Me.btnStopreason_group_choice.Name = "btnStopreason_group_choice"
        Me.btnStopreason_group_down.Name = "btnStopreason_group_down"
        Me.btnStopreason_group_up.Name = "btnStopreason_group_up"
        Me.lstStopreason_group.Name = "lstStopreason_group"
        Me.tabpLogin.Name = "tabpLogin"
        Me.gpbLogin_head.Name = "gpbLogin_head"
        Me.picLogin.Name = "picLogin"
        Me.lblLogin.Name = "lblLogin"
        Me.gpbLogin.Name = "gpbLogin"
        Me.btnLogin_cancel.Name = "btnLogin_cancel"
        Me.btnLogin_ok.Name = "btnLogin_ok"
        Me.txtLogin_password.Name = "txtLogin_password"
        Me.txtLogin_username.Name = "txtLogin_username"
        Me.lblLogin_password.Name = "lblLogin_password"
        Me.lblLogin_username.Name = "lblLogin_username"
        Me.btnStop_text_minus.Name = "btnStop_text_minus"
        Me.picShow_all_running_orders.Name = "picShow_all_running_orders"
        Me.tabpRunning_orders.Name = "tabpRunning_orders"
        Me.gpbRunning_order_head.Name = "gpbRunning_order_head"
        Me.picRunning_orders.Name = "picRunning_orders"
        Me.lblRunning_orders_head.Name = "lblRunning_orders_head"
        Me.btnRunning_orders_stop_order.Name = "btnRunning_orders_stop_order"
        Me.btnStopreason_group_history.Name = "btnStopreason_group_history"
        Me.SF2_menu.Name = "SF2_menu"
        Me.lblSF2_location.Name = "lblSF2_location"
        Me.lblHead2.Name = "lblHead2"
        Me.lblHead1.Name = "lblHead1"
        Me.gpbProxy_settings.Name = "gpbProxy_settings"
        Me.cbxProxy_settings_on_off.Name = "cbxProxy_settings_on_off"
        Me.lblProxy_settings_on_off.Name = "lblProxy_settings_on_off"
        Me.txtProxy_settings_port.Name = "txtProxy_settings_port"
        Me.lblProxy_settings_port.Name = "lblProxy_settings_port"
        Me.txtProxy_settings_domain.Name = "txtProxy_settings_domain"
        Me.lblProxy_settings_domain.Name = "lblProxy_settings_domain"
        Me.txtProxy_settings_IP_address.Name = "txtProxy_settings_IP_address"
        Me.lblProxy_settings_IP_address.Name = "lblProxy_settings_IP_address"
        Me.txtProxy_settings_password.Name = "txtProxy_settings_password"
        Me.lblProxy_settings_password.Name = "lblProxy_settings_password"
        Me.txtProxy_settings_user.Name = "txtProxy_settings_user"
        Me.lblProxy_settings_user.Name = "lblProxy_settings_user"
        Me.btnProxy_settings_save.Name = "btnProxy_settings_save"
        Me.gpbEnter_first_piece_machine_dep.Name = "gpbEnter_first_piece_machine_dep"
        Me.gpbEnter_first_piece_dep.Name = "gpbEnter_first_piece_dep"
        Me.btnEnter_first_p_machine_stop.Name = "btnEnter_first_p_machine_stop"
        Me.btnEnter_first_p_machine_suo.Name = "btnEnter_first_p_machine_suo"
        Me.btnEnter_first_p_machine_running.Name = "btnEnter_first_p_machine_running"
        Me.gpbEnter_first_piece_machine_id.Name = "gpbEnter_first_piece_machine_id"
        Me.btnEnter_first_p_machine_status.Name = "btnEnter_first_p_machine_status"
        Me.gpbEnter_first_piece.Name = "gpbEnter_first_piece"
        Me.gpbEnter_first_piece_planned.Name = "gpbEnter_first_piece_planned"
        Me.lblEnter_first_p_plan_setup.Name = "lblEnter_first_p_plan_setup"
        Me.gpbEnter_first_piece_used.Name = "gpbEnter_first_piece_used"
        Me.lblEnter_first_p_used_setup.Name = "lblEnter_first_p_used_setup"
        Me.gpbEnter_first_piece_reamin.Name = "gpbEnter_first_piece_reamin"
        Me.lblEnter_first_p_remaining_setup.Name = "lblEnter_first_p_remaining_setup"
        Me.btnDownload_new_version.Name = "btnDownload_new_version"
        Me.tabpCavities.Name = "tabpCavities"
        Me.gpbCavities.Name = "gpbCavities"
        Me.picCavities.Name = "picCavities"
        Me.lblCavitites.Name = "lblCavitites"
        Me.btnCavities_cancel.Name = "btnCavities_cancel"
        Me.btnCavities_save.Name = "btnCavities_save"
        Me.btnCavities_c.Name = "btnCavities_c"
        Me.btnCavities_0.Name = "btnCavities_0"
        Me.btnCavities_3.Name = "btnCavities_3"
        Me.btnCavities_2.Name = "btnCavities_2"
        Me.btnCavities_1.Name = "btnCavities_1"
        Me.btnCavities_6.Name = "btnCavities_6"
        Me.btnCavities_5.Name = "btnCavities_5"
        Me.btnCavities_4.Name = "btnCavities_4"
        Me.btnCavities_9.Name = "btnCavities_9"
        Me.btnCavities_8.Name = "btnCavities_8"
        Me.btnCavities_7.Name = "btnCavities_7"
        Me.lblCavities_head.Name = "lblCavities_head"
        Me.txtCavities.Name = "txtCavities"
        Me.imgOrder_pl_material5.Name = "imgOrder_pl_material5"
        Me.imgOrder_pl_material3.Name = "imgOrder_pl_material3"
        Me.imgOrder_pl_material2.Name = "imgOrder_pl_material2"
        Me.imgOrder_pl_material1.Name = "imgOrder_pl_material1"
        Me.tabpEmployee.Name = "tabpEmployee"
        Me.gpbEmployee_head.Name = "gpbEmployee_head"
        Me.picEmployee.Name = "picEmployee"
        Me.lblEmployee.Name = "lblEmployee"
        Me.gpbEmployee.Name = "gpbEmployee"
        Me.btnEmployee_shift.Name = "btnEmployee_shift"
        Me.btnEmployee_ae.Name = "btnEmployee_ae"
        Me.btnEmployee_cancel.Name = "btnEmployee_cancel"
        Me.btnEmployee_ok.Name = "btnEmployee_ok"
        Me.btnEmployee_space.Name = "btnEmployee_space"
        Me.btnEmployee_m.Name = "btnEmployee_m"
        Me.btnEmployee_n.Name = "btnEmployee_n"
        Me.btnEmployee_b.Name = "btnEmployee_b"
        Me.btnEmployee_v.Name = "btnEmployee_v"
        Me.btnEmployee_c.Name = "btnEmployee_c"
        Me.btnEmployee_x.Name = "btnEmployee_x"
        Me.btnEmployee_z.Name = "btnEmployee_z"
        Me.btnEmployee_oo.Name = "btnEmployee_oo"
        Me.btnEmployee_l.Name = "btnEmployee_l"
        Me.btnEmployee_k.Name = "btnEmployee_k"
        Me.btnEmployee_j.Name = "btnEmployee_j"
        Me.btnEmployee_h.Name = "btnEmployee_h"
        Me.btnEmployee_g.Name = "btnEmployee_g"
        Me.btnEmployee_f.Name = "btnEmployee_f"
        Me.btnEmployee_d.Name = "btnEmployee_d"
        Me.btnEmployee_s.Name = "btnEmployee_s"
        Me.btnEmployee_a.Name = "btnEmployee_a"
        Me.btnEmployee_aa.Name = "btnEmployee_aa"
        Me.btnEmployee_p.Name = "btnEmployee_p"
        Me.btnEmployee_o.Name = "btnEmployee_o"
        Me.btnEmployee_i.Name = "btnEmployee_i"
        Me.btnEmployee_u.Name = "btnEmployee_u"
        Me.btnEmployee_y.Name = "btnEmployee_y"
        Me.btnEmployee_t.Name = "btnEmployee_t"
        Me.btnEmployee_r.Name = "btnEmployee_r"
        Me.btnEmployee_e.Name = "btnEmployee_e"
        Me.btnEmployee_w.Name = "btnEmployee_w"
        Me.btnEmployee_q.Name = "btnEmployee_q"
        Me.btnEmployee_delete.Name = "btnEmployee_delete"
        Me.btnEmployee_0.Name = "btnEmployee_0"
        Me.btnEmployee_9.Name = "btnEmployee_9"
        Me.btnEmployee_8.Name = "btnEmployee_8"
        Me.btnEmployee_7.Name = "btnEmployee_7"
        Me.btnEmployee_6.Name = "btnEmployee_6"
        Me.btnEmployee_5.Name = "btnEmployee_5"
        Me.btnEmployee_4.Name = "btnEmployee_4"
        Me.btnEmployee_3.Name = "btnEmployee_3"
        Me.btnEmployee_2.Name = "btnEmployee_2"
        Me.btnEmployee_1.Name = "btnEmployee_1"
        Me.txtEmployee.Name = "txtEmployee"
        Me.btnEmployee_backspace.Name = "btnEmployee_backspace"
        Me.lblOrder_coming_material_control.Name = "lblOrder_coming_material_control"
        Me.lblOrder_coming_rapp.Name = "lblOrder_coming_rapp"
        Me.lblPlan_rapp5.Name = "lblPlan_rapp5"
        Me.lblScrap_history_work_order_no7.Name = "lblScrap_history_work_order_no7"
        Me.pnlScrap_history6.Name = "pnlScrap_history6"
        Me.lblScrap_history_no6.Name = "lblScrap_history_no6"
        Me.lblScrap_history_reason6.Name = "lblScrap_history_reason6"
        Me.lblScrap_history_time6.Name = "lblScrap_history_time6"
        Me.lblScrap_history_part_no6.Name = "lblScrap_history_part_no6"
        Me.lblScrap_history_work_order_no6.Name = "lblScrap_history_work_order_no6"
        Me.pnlScrap_history5.Name = "pnlScrap_history5"
        Me.lblScrap_history_no5.Name = "lblScrap_history_no5"
        Me.lblScrap_history_reason5.Name = "lblScrap_history_reason5"
        Me.lblScrap_history_time5.Name = "lblScrap_history_time5"
        Me.lblScrap_history_part_no5.Name = "lblScrap_history_part_no5"
        Me.lblScrap_history_work_order_no5.Name = "lblScrap_history_work_order_no5"
        Me.pnlScrap_history4.Name = "pnlScrap_history4"
        Me.lblScrap_history_no4.Name = "lblScrap_history_no4"
        Me.lblScrap_history_reason4.Name = "lblScrap_history_reason4"
        Me.lblScrap_history_time4.Name = "lblScrap_history_time4"
        Me.lblScrap_history_part_no4.Name = "lblScrap_history_part_no4"
        Me.lblScrap_history_work_order_no4.Name = "lblScrap_history_work_order_no4"
        Me.pnlScrap_history3.Name = "pnlScrap_history3"
        Me.lblScrap_history_no3.Name = "lblScrap_history_no3"
        Me.lblScrap_history_reason3.Name = "lblScrap_history_reason3"
        Me.lblScrap_history_time3.Name = "lblScrap_history_time3"
        Me.lblScrap_history_part_no3.Name = "lblScrap_history_part_no3"
        Me.lblScrap_history_work_order_no3.Name = "lblScrap_history_work_order_no3"
        Me.pnlScrap_history2.Name = "pnlScrap_history2"
        Me.lblScrap_history_no2.Name = "lblScrap_history_no2"
        Me.lblScrap_history_reason2.Name = "lblScrap_history_reason2"
        Me.lblScrap_history_time2.Name = "lblScrap_history_time2"
        Me.lblScrap_history_part_no2.Name = "lblScrap_history_part_no2"
        Me.lblScrap_history_work_order_no2.Name = "lblScrap_history_work_order_no2"
        Me.scrap_menu.Name = "scrap_menu"
        Me.btnStop_reason_history.Name = "btnStop_reason_history"
        Me.tabpStop_reason_history.Name = "tabpStop_reason_history"
        Me.gpbStop_reason_history_head.Name = "gpbStop_reason_history_head"
        Me.picStop_reason_history.Name = "picStop_reason_history"
        Me.lblStop_reason_history.Name = "lblStop_reason_history"
        Me.pnlStop_reason9.Name = "pnlStop_reason9"
        Me.lblStop_reason_hst_stop_reason9.Name = "lblStop_reason_hst_stop_reason9"
        Me.lblStop_reason_hst_time9.Name = "lblStop_reason_hst_time9"
        Me.lblStop_reason_hst_stopp9.Name = "lblStop_reason_hst_stopp9"
        Me.lblStop_reason_hst_start9.Name = "lblStop_reason_hst_start9"
        Me.pnlStop_reason8.Name = "pnlStop_reason8"
        Me.lblStop_reason_hst_stop_reason8.Name = "lblStop_reason_hst_stop_reason8"
        Me.lblStop_reason_hst_time8.Name = "lblStop_reason_hst_time8"
        Me.lblStop_reason_hst_stopp8.Name = "lblStop_reason_hst_stopp8"
        Me.lblStop_reason_hst_start8.Name = "lblStop_reason_hst_start8"
        Me.pnlStop_reason7.Name = "pnlStop_reason7"
        Me.lblStop_reason_hst_stop_reason7.Name = "lblStop_reason_hst_stop_reason7"
        Me.lblStop_reason_hst_time7.Name = "lblStop_reason_hst_time7"
        Me.lblStop_reason_hst_stopp7.Name = "lblStop_reason_hst_stopp7"
        Me.lblStop_reason_hst_start7.Name = "lblStop_reason_hst_start7"
        Me.btnFirst_piece_control_ready.Name = "btnFirst_piece_control_ready"
        Me.lblPlan_rapp3.Name = "lblPlan_rapp3"
        Me.lblPlan_rapp2.Name = "lblPlan_rapp2"
        Me.lblPlan_rapp1.Name = "lblPlan_rapp1"
        Me.lblOrder_coming.Name = "lblOrder_coming"
        Me.picStop_note_edit_no14.Name = "picStop_note_edit_no14"
        Me.picStop_note_edit_no13.Name = "picStop_note_edit_no13"
        Me.picStop_note_edit_no12.Name = "picStop_note_edit_no12"
        Me.picStop_note_edit_no11.Name = "picStop_note_edit_no11"
        Me.picStop_note_edit_no10.Name = "picStop_note_edit_no10"
        Me.picStop_note_edit_no9.Name = "picStop_note_edit_no9"
        Me.picStop_note_edit_no8.Name = "picStop_note_edit_no8"
        Me.picStop_note_edit_no7.Name = "picStop_note_edit_no7"
        Me.picStop_note_edit_no6.Name = "picStop_note_edit_no6"
        Me.picStop_note_edit_no5.Name = "picStop_note_edit_no5"
        Me.picStop_note_edit_no4.Name = "picStop_note_edit_no4"
        Me.picStop_note_edit_no3.Name = "picStop_note_edit_no3"
        Me.picStop_note_edit_no2.Name = "picStop_note_edit_no2"
        Me.picStop_note_edit_no1.Name = "picStop_note_edit_no1"
        Me.other_menu_reset_cycle.Name = "other_menu_reset_cycle"
        Me.lblScrap_history_employee1.Name = "lblScrap_history_employee1"
        Me.lblScrap_history_employee.Name = "lblScrap_history_employee"
        Me.lblScrap_history_employee14.Name = "lblScrap_history_employee14"
        Me.lblScrap_history_employee13.Name = "lblScrap_history_employee13"
        Me.lblScrap_history_employee12.Name = "lblScrap_history_employee12"
        Me.lblScrap_history_employee11.Name = "lblScrap_history_employee11"
        Me.lblScrap_history_employee10.Name = "lblScrap_history_employee10"
        Me.lblScrap_history_employee9.Name = "lblScrap_history_employee9"
        Me.lblScrap_history_employee8.Name = "lblScrap_history_employee8"
        Me.lblScrap_history_employee7.Name = "lblScrap_history_employee7"
        Me.lblScrap_history_employee6.Name = "lblScrap_history_employee6"
        Me.lblScrap_history_employee5.Name = "lblScrap_history_employee5"
        Me.lblScrap_history_employee4.Name = "lblScrap_history_employee4"
        Me.lblScrap_history_employee3.Name = "lblScrap_history_employee3"
        Me.lblScrap_history_employee2.Name = "lblScrap_history_employee2"
        Me.btnDelete_start_ini.Name = "btnDelete_start_ini"
        Me.tabpStart_order_location.Name = "tabpStart_order_location"
        Me.gpbStart_order_location_head.Name = "gpbStart_order_location_head"
        Me.picStart_order_location.Name = "picStart_order_location"
        Me.lblStart_order_location.Name = "lblStart_order_location"
        Me.gpbStart_order_location.Name = "gpbStart_order_location"
        Me.lblStart_order_choosen_locations.Name = "lblStart_order_choosen_locations"
        Me.btnStart_order_location15.Name = "btnStart_order_location15"
        Me.btnStart_order_location13.Name = "btnStart_order_location13"
        Me.btnStart_order_location12.Name = "btnStart_order_location12"
        Me.btnStart_order_location14.Name = "btnStart_order_location14"
        Me.btnStart_order_location1.Name = "btnStart_order_location1"
        Me.btnStart_order_location2.Name = "btnStart_order_location2"
        Me.btnStart_order_location3.Name = "btnStart_order_location3"
        Me.btnStart_order_location4.Name = "btnStart_order_location4"
        Me.btnStart_order_location5.Name = "btnStart_order_location5"
        Me.btnStart_order_location6.Name = "btnStart_order_location6"
        Me.btnStart_order_location7.Name = "btnStart_order_location7"
        Me.btnStart_order_location8.Name = "btnStart_order_location8"
        Me.btnStart_order_location9.Name = "btnStart_order_location9"
        Me.btnStart_order_location10.Name = "btnStart_order_location10"
        Me.btnStart_order_location11.Name = "btnStart_order_location11"
        Me.btnStart_order_location_cancel.Name = "btnStart_order_location_cancel"
        Me.btnStart_order_location_ok.Name = "btnStart_order_location_ok"
        Me.tabpOverview_all_running_orders.Name = "tabpOverview_all_running_orders"
        Me.gpbOverview_all_running_orders_head.Name = "gpbOverview_all_running_orders_head"
        Me.picOverview_all_running_orders.Name = "picOverview_all_running_orders"
        Me.lblOverview_all_running_orders.Name = "lblOverview_all_running_orders"
        Me.btnOverview_all_running_orders_last.Name = "btnOverview_all_running_orders_last"
        Me.btnOverview_all_running_orders_first.Name = "btnOverview_all_running_orders_first"
        Me.btnOverview_all_running_orders_one_row_down.Name = "btnOverview_all_running_orders_one_row_down"
        Me.btnOverview_all_running_orders_one_row_up.Name = "btnOverview_all_running_orders_one_row_up"
        Me.other_menu_man_setup_time.Name = "other_menu_man_setup_time"
        Me.btnOverview_all_runnings_orders_cancel.Name = "btnOverview_all_runnings_orders_cancel"
        Me.tabpManuell_setup_time_history.Name = "tabpManuell_setup_time_history"
        Me.pnlManuell_setup_time_hst14.Name = "pnlManuell_setup_time_hst14"
        Me.lblManuell_setup_time_employee14.Name = "lblManuell_setup_time_employee14"
        Me.lblManuell_setup_time_location14.Name = "lblManuell_setup_time_location14"
        Me.lblManuell_setup_time_hst_date14.Name = "lblManuell_setup_time_hst_date14"
        Me.lblManuell_setup_time_hst_part_no14.Name = "lblManuell_setup_time_hst_part_no14"
        Me.lblManuell_setup_time_hst_order_nr14.Name = "lblManuell_setup_time_hst_order_nr14"
        Me.pnlManuell_setup_time_hst13.Name = "pnlManuell_setup_time_hst13"
        Me.lblManuell_setup_time_employee13.Name = "lblManuell_setup_time_employee13"
        Me.lblManuell_setup_time_location13.Name = "lblManuell_setup_time_location13"
        Me.lblManuell_setup_time_hst_date13.Name = "lblManuell_setup_time_hst_date13"
        Me.lblManuell_setup_time_hst_part_no13.Name = "lblManuell_setup_time_hst_part_no13"
        Me.lblManuell_setup_time_hst_order_nr13.Name = "lblManuell_setup_time_hst_order_nr13"
        Me.pnlManuell_setup_time_hst12.Name = "pnlManuell_setup_time_hst12"
        Me.lblManuell_setup_time_employee12.Name = "lblManuell_setup_time_employee12"
        Me.lblManuell_setup_time_location12.Name = "lblManuell_setup_time_location12"
        Me.lblManuell_setup_time_hst_date12.Name = "lblManuell_setup_time_hst_date12"
        Me.lblManuell_setup_time_hst_part_no12.Name = "lblManuell_setup_time_hst_part_no12"
        Me.lblManuell_setup_time_hst_order_nr12.Name = "lblManuell_setup_time_hst_order_nr12"
        Me.pnlManuell_setup_time_hst11.Name = "pnlManuell_setup_time_hst11"
        Me.lblManuell_setup_time_employee11.Name = "lblManuell_setup_time_employee11"
        Me.lblManuell_setup_time_location11.Name = "lblManuell_setup_time_location11"
        Me.lblManuell_setup_time_hst_date11.Name = "lblManuell_setup_time_hst_date11"
        Me.lblManuell_setup_time_hst_part_no11.Name = "lblManuell_setup_time_hst_part_no11"
        Me.lblManuell_setup_time_hst_order_nr11.Name = "lblManuell_setup_time_hst_order_nr11"
        Me.pnlManuell_setup_time_hst10.Name = "pnlManuell_setup_time_hst10"
        Me.lblManuell_setup_time_employee10.Name = "lblManuell_setup_time_employee10"
        Me.lblManuell_setup_time_location10.Name = "lblManuell_setup_time_location10"
        Me.lblManuell_setup_time_hst_date10.Name = "lblManuell_setup_time_hst_date10"
        Me.lblManuell_setup_time_hst_part_no10.Name = "lblManuell_setup_time_hst_part_no10"
        Me.lblManuell_setup_time_hst_order_nr10.Name = "lblManuell_setup_time_hst_order_nr10"
        Me.pnlManuell_setup_time_hst9.Name = "pnlManuell_setup_time_hst9"
        Me.lblManuell_setup_time_employee9.Name = "lblManuell_setup_time_employee9"
        Me.lblManuell_setup_time_location9.Name = "lblManuell_setup_time_location9"
        Me.lblManuell_setup_time_hst_date9.Name = "lblManuell_setup_time_hst_date9"
        Me.lblManuell_setup_time_hst_part_no9.Name = "lblManuell_setup_time_hst_part_no9"
        Me.lblManuell_setup_time_hst_order_nr9.Name = "lblManuell_setup_time_hst_order_nr9"
        Me.pnlManuell_setup_time_hst8.Name = "pnlManuell_setup_time_hst8"
        Me.lblManuell_setup_time_employee8.Name = "lblManuell_setup_time_employee8"
        Me.lblManuell_setup_time_location8.Name = "lblManuell_setup_time_location8"
        Me.lblManuell_setup_time_hst_date8.Name = "lblManuell_setup_time_hst_date8"
        Me.lblManuell_setup_time_hst_part_no8.Name = "lblManuell_setup_time_hst_part_no8"
        Me.lblManuell_setup_time_hst_order_nr8.Name = "lblManuell_setup_time_hst_order_nr8"
        Me.pnlManuell_setup_time_hst7.Name = "pnlManuell_setup_time_hst7"
        Me.lblManuell_setup_time_employee7.Name = "lblManuell_setup_time_employee7"
        Me.lblManuell_setup_time_location7.Name = "lblManuell_setup_time_location7"
        Me.lblManuell_setup_time_hst_date7.Name = "lblManuell_setup_time_hst_date7"
        Me.lblManuell_setup_time_hst_part_no7.Name = "lblManuell_setup_time_hst_part_no7"
        Me.lblManuell_setup_time_hst_order_nr7.Name = "lblManuell_setup_time_hst_order_nr7"
        Me.pnlManuell_setup_time_hst6.Name = "pnlManuell_setup_time_hst6"
        Me.lblManuell_setup_time_employee6.Name = "lblManuell_setup_time_employee6"
        Me.lblManuell_setup_time_location6.Name = "lblManuell_setup_time_location6"
        Me.lblManuell_setup_time_hst_date6.Name = "lblManuell_setup_time_hst_date6"
        Me.lblManuell_setup_time_hst_part_no6.Name = "lblManuell_setup_time_hst_part_no6"
        Me.lblManuell_setup_time_hst_order_nr6.Name = "lblManuell_setup_time_hst_order_nr6"
        Me.pnlManuell_setup_time_hst5.Name = "pnlManuell_setup_time_hst5"
        Me.lblManuell_setup_time_employee5.Name = "lblManuell_setup_time_employee5"
        Me.lblManuell_setup_time_location5.Name = "lblManuell_setup_time_location5"
        Me.lblManuell_setup_time_hst_date5.Name = "lblManuell_setup_time_hst_date5"
        Me.lblManuell_setup_time_hst_part_no5.Name = "lblManuell_setup_time_hst_part_no5"
        Me.lblManuell_setup_time_hst_order_nr5.Name = "lblManuell_setup_time_hst_order_nr5"
        Me.pnlManuell_setup_time_hst4.Name = "pnlManuell_setup_time_hst4"
        Me.lblManuell_setup_time_employee4.Name = "lblManuell_setup_time_employee4"
        Me.lblManuell_setup_time_location4.Name = "lblManuell_setup_time_location4"
        Me.lblManuell_setup_time_hst_date4.Name = "lblManuell_setup_time_hst_date4"
        Me.lblManuell_setup_time_hst_part_no4.Name = "lblManuell_setup_time_hst_part_no4"
        Me.lblManuell_setup_time_hst_order_nr4.Name = "lblManuell_setup_time_hst_order_nr4"
        Me.pnlManuell_setup_time_hst3.Name = "pnlManuell_setup_time_hst3"
        Me.lblManuell_setup_time_employee3.Name = "lblManuell_setup_time_employee3"
        Me.lblManuell_setup_time_location3.Name = "lblManuell_setup_time_location3"
        Me.lblManuell_setup_time_hst_date3.Name = "lblManuell_setup_time_hst_date3"
        Me.lblManuell_setup_time_hst_part_no3.Name = "lblManuell_setup_time_hst_part_no3"
        Me.lblManuell_setup_time_hst_order_nr3.Name = "lblManuell_setup_time_hst_order_nr3"
        Me.pnlManuell_setup_time_hst2.Name = "pnlManuell_setup_time_hst2"
        Me.lblManuell_setup_time_employee2.Name = "lblManuell_setup_time_employee2"
        Me.lblManuell_setup_time_location2.Name = "lblManuell_setup_time_location2"
        Me.lblManuell_setup_time_hst_date2.Name = "lblManuell_setup_time_hst_date2"
        Me.lblManuell_setup_time_hst_part_no2.Name = "lblManuell_setup_time_hst_part_no2"
        Me.lblManuell_setup_time_hst_order_nr2.Name = "lblManuell_setup_time_hst_order_nr2"
        Me.pnlManuell_setup_time_hst1.Name = "pnlManuell_setup_time_hst1"
        Me.lblManuell_setup_time_employee1.Name = "lblManuell_setup_time_employee1"
        Me.lblManuell_setup_time_location1.Name = "lblManuell_setup_time_location1"
        Me.lblManuell_setup_time_hst_date1.Name = "lblManuell_setup_time_hst_date1"
        Me.lblManuell_setup_time_hst_part_no1.Name = "lblManuell_setup_time_hst_part_no1"
        Me.lblManuell_setup_time_hst_order_nr1.Name = "lblManuell_setup_time_hst_order_nr1"
        Me.gpbManuell_setup_time_hst.Name = "gpbManuell_setup_time_hst"
        Me.lblManuell_setup_time_hst_head7.Name = "lblManuell_setup_time_hst_head7"
        Me.lblManuell_setup_time_hst_head6.Name = "lblManuell_setup_time_hst_head6"
        Me.lblManuell_setup_time_hst_head3.Name = "lblManuell_setup_time_hst_head3"
        Me.lblManuell_setup_time_hst_head2.Name = "lblManuell_setup_time_hst_head2"
        Me.lblManuell_setup_time_hst_head1.Name = "lblManuell_setup_time_hst_head1"
        Me.gpbManuell_setup_time_hst_head.Name = "gpbManuell_setup_time_hst_head"
        Me.picManuell_setup_time_hst.Name = "picManuell_setup_time_hst"
        Me.lblManuell_setup_time_hst.Name = "lblManuell_setup_time_hst"
        Me.lblOrder_running_location.Name = "lblOrder_running_location"
        Me.lblRun_location2.Name = "lblRun_location2"
        Me.lblRun_location1.Name = "lblRun_location1"
        Me.lblRun_rapp2.Name = "lblRun_rapp2"
        Me.lblRun_rapp1.Name = "lblRun_rapp1"
        Me.tabpReg_manuell_setup_time.Name = "tabpReg_manuell_setup_time"
        Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head.Name = "gpbReg_manual_setup_timegpblblReg_manual_setup_time_head"
        Me.picReg_manual_setup_time.Name = "picReg_manual_setup_time"
        Me.lblReg_manual_setup_time.Name = "lblReg_manual_setup_time"
        Me.btnReg_manuell_setup_time_cancel.Name = "btnReg_manuell_setup_time_cancel"
        Me.lblReg_manuell_setup_time_head.Name = "lblReg_manuell_setup_time_head"
        Me.txtReg_manuell_setup_time.Name = "txtReg_manuell_setup_time"
        Me.btnReg_manuell_setup_time.Name = "btnReg_manuell_setup_time"
        Me.btnReg_manuell_setup_time_clear.Name = "btnReg_manuell_setup_time_clear"
        Me.btnReg_manuell_setup_time0.Name = "btnReg_manuell_setup_time0"
        Me.btnReg_manuell_setup_time3.Name = "btnReg_manuell_setup_time3"
        Me.btnReg_manuell_setup_time2.Name = "btnReg_manuell_setup_time2"
        Me.btnReg_manuell_setup_time1.Name = "btnReg_manuell_setup_time1"
        Me.btnReg_manuell_setup_time6.Name = "btnReg_manuell_setup_time6"
        Me.btnReg_manuell_setup_time5.Name = "btnReg_manuell_setup_time5"
        Me.btnReg_manuell_setup_time4.Name = "btnReg_manuell_setup_time4"
        Me.btnReg_manuell_setup_time9.Name = "btnReg_manuell_setup_time9"
        Me.btnReg_manuell_setup_time8.Name = "btnReg_manuell_setup_time8"
        Me.btnReg_manuell_setup_time7.Name = "btnReg_manuell_setup_time7"
        Me.btnReg_manuell_setup_time_hst.Name = "btnReg_manuell_setup_time_hst"
        Me.lblManuell_setup_time_hst_head8.Name = "lblManuell_setup_time_hst_head8"
        Me.lblManuell_setup_time_hst_time14.Name = "lblManuell_setup_time_hst_time14"
        Me.lblManuell_setup_time_hst_time13.Name = "lblManuell_setup_time_hst_time13"
        Me.lblManuell_setup_time_hst_time12.Name = "lblManuell_setup_time_hst_time12"
        Me.lblManuell_setup_time_hst_time11.Name = "lblManuell_setup_time_hst_time11"
        Me.lblManuell_setup_time_hst_time10.Name = "lblManuell_setup_time_hst_time10"
        Me.lblManuell_setup_time_hst_time9.Name = "lblManuell_setup_time_hst_time9"
        Me.lblManuell_setup_time_hst_time8.Name = "lblManuell_setup_time_hst_time8"
        Me.lblManuell_setup_time_hst_time7.Name = "lblManuell_setup_time_hst_time7"
        Me.lblManuell_setup_time_hst_time6.Name = "lblManuell_setup_time_hst_time6"
        Me.lblManuell_setup_time_hst_time5.Name = "lblManuell_setup_time_hst_time5"
        Me.lblManuell_setup_time_hst_time4.Name = "lblManuell_setup_time_hst_time4"
        Me.lblManuell_setup_time_hst_time3.Name = "lblManuell_setup_time_hst_time3"
        Me.lblManuell_setup_time_hst_time2.Name = "lblManuell_setup_time_hst_time2"
        Me.lblManuell_setup_time_hst_time1.Name = "lblManuell_setup_time_hst_time1"
        Me.btnReg_manuell_setup_time_dot.Name = "btnReg_manuell_setup_time_dot"
        Me.gpbSettings_download.Name = "gpbSettings_download"
        Me.gpbSettings.Name = "gpbSettings"
        Me.dgveTouch_parameters.Name = "dgveTouch_parameters"
        Me.gpbSettings_startfile.Name = "gpbSettings_startfile"
        Me.gpbSettings_login.Name = "gpbSettings_login"
        Me.lblSF2_time.Name = "lblSF2_time"
        Me.picScrap_history_text14.Name = "picScrap_history_text14"
        Me.picScrap_history_text13.Name = "picScrap_history_text13"
        Me.picScrap_history_text12.Name = "picScrap_history_text12"
        Me.picScrap_history_text11.Name = "picScrap_history_text11"
        Me.picScrap_history_text10.Name = "picScrap_history_text10"
        Me.picScrap_history_text9.Name = "picScrap_history_text9"
        Me.picScrap_history_text8.Name = "picScrap_history_text8"
        Me.picScrap_history_text7.Name = "picScrap_history_text7"
        Me.picScrap_history_text4.Name = "picScrap_history_text4"
        Me.picScrap_history_text3.Name = "picScrap_history_text3"
        Me.picScrap_history_text1.Name = "picScrap_history_text1"
        Me.tabpMachine_stopped.Name = "tabpMachine_stopped"
        Me.lblMachine_stopped_total_stop_time.Name = "lblMachine_stopped_total_stop_time"
        Me.tabpMachine_running_no_order.Name = "tabpMachine_running_no_order"
        Me.picScrap.Name = "picScrap"
        Me.picScrap_history_text_edit14.Name = "picScrap_history_text_edit14"
        Me.picScrap_history_text_edit13.Name = "picScrap_history_text_edit13"
        Me.picScrap_history_text_edit12.Name = "picScrap_history_text_edit12"
        Me.picScrap_history_text_edit11.Name = "picScrap_history_text_edit11"
        Me.picScrap_history_text_edit10.Name = "picScrap_history_text_edit10"
        Me.picScrap_history_text_edit9.Name = "picScrap_history_text_edit9"
        Me.picScrap_history_text_edit8.Name = "picScrap_history_text_edit8"
        Me.picScrap_history_text_edit7.Name = "picScrap_history_text_edit7"
        Me.picScrap_history_text_edit6.Name = "picScrap_history_text_edit6"
        Me.picScrap_history_text_edit5.Name = "picScrap_history_text_edit5"
        Me.picScrap_history_text_edit4.Name = "picScrap_history_text_edit4"
        Me.picScrap_history_text_edit3.Name = "picScrap_history_text_edit3"
        Me.picScrap_history_text_edit2.Name = "picScrap_history_text_edit2"
        Me.picScrap_history_text_edit1.Name = "picScrap_history_text_edit1"
        Me.lblFirst_piece_chosen_setup_code.Name = "lblFirst_piece_chosen_setup_code"
        Me.other_menu_continue_first_piece.Name = "other_menu_continue_first_piece"
        Me.lblRun_op2.Name = "lblRun_op2"
        Me.lblRun_op1.Name = "lblRun_op1"
        Me.Button1.Name = "Button1"
        Me.btnScrap_history_cancel.Name = "btnScrap_history_cancel"
        Me.tabpFollow_up.Name = "tabpFollow_up"
        Me.chFollow_up.Name = "chFollow_up"
        Me.gpbFollow_up_head.Name = "gpbFollow_up_head"
        Me.picFollow_up.Name = "picFollow_up"
        Me.lblFollow_up_head.Name = "lblFollow_up_head"
        Me.btnFollow_up_print.Name = "btnFollow_up_print"
        Me.btnFollow_up_this_week.Name = "btnFollow_up_this_week"
        Me.statistics_menu_order_sep.Name = "statistics_menu_order_sep"
        Me.statistics_menu_follow_up.Name = "statistics_menu_follow_up"
        Me.btnFollow_up_last_week.Name = "btnFollow_up_last_week"
        Me.btnFollow_up_this_month.Name = "btnFollow_up_this_month"
        Me.btnFollow_up_last_month.Name = "btnFollow_up_last_month"
        Me.btnStart_order_parts.Name = "btnStart_order_parts"
        Me.tabpStart_order_by_parts.Name = "tabpStart_order_by_parts"
        Me.gpbStart_order_by_parts.Name = "gpbStart_order_by_parts"
        Me.picStart_order_by_parts.Name = "picStart_order_by_parts"
        Me.lblStart_order_by_parts.Name = "lblStart_order_by_parts"
        Me.btnStart_order_by_parts_get_part.Name = "btnStart_order_by_parts_get_part"
        Me.lblStart_order_by_parts_part_no.Name = "lblStart_order_by_parts_part_no"
        Me.txtStart_order_by_parts_part_no.Name = "txtStart_order_by_parts_part_no"
        Me.lblStart_order_by_parts_quantity.Name = "lblStart_order_by_parts_quantity"
        Me.txtStart_order_by_parts_quantity.Name = "txtStart_order_by_parts_quantity"
        Me.lblStart_order_by_parts_quantity_per_cycle.Name = "lblStart_order_by_parts_quantity_per_cycle"
        Me.txtStart_order_by_parts_quantity_per_cycle.Name = "txtStart_order_by_parts_quantity_per_cycle"
        Me.lblStart_order_by_parts_op_no.Name = "lblStart_order_by_parts_op_no"
        Me.lblStart_order_by_parts_planned_unit_time.Name = "lblStart_order_by_parts_planned_unit_time"
        Me.lblStart_order_by_parts_planned_setup_time.Name = "lblStart_order_by_parts_planned_setup_time"
        Me.lblStart_order_by_parts_op_name.Name = "lblStart_order_by_parts_op_name"
        Me.lblStart_order_by_parts_part_description.Name = "lblStart_order_by_parts_part_description"
        Me.lblStart_order_by_parts_planned_speed.Name = "lblStart_order_by_parts_planned_speed"
        Me.btnStart_order_by_parts_dot.Name = "btnStart_order_by_parts_dot"
        Me.btnStart_order_by_parts_0.Name = "btnStart_order_by_parts_0"
        Me.btnStart_order_by_parts_3.Name = "btnStart_order_by_parts_3"
        Me.btnStart_order_by_parts_2.Name = "btnStart_order_by_parts_2"
        Me.btnStart_order_by_parts_1.Name = "btnStart_order_by_parts_1"
        Me.btnStart_order_by_parts_6.Name = "btnStart_order_by_parts_6"
        Me.btnStart_order_by_parts_5.Name = "btnStart_order_by_parts_5"
        Me.btnStart_order_by_parts_4.Name = "btnStart_order_by_parts_4"
        Me.btnStart_order_by_parts_9.Name = "btnStart_order_by_parts_9"
        Me.btnStart_order_by_parts_8.Name = "btnStart_order_by_parts_8"
        Me.btnStart_order_by_parts_7.Name = "btnStart_order_by_parts_7"
        Me.lblStart_order_by_parts_part_description_text.Name = "lblStart_order_by_parts_part_description_text"
        Me.lblStart_order_by_parts_planned_speed_text.Name = "lblStart_order_by_parts_planned_speed_text"
        Me.lblStart_order_by_parts_planned_unit_time_text.Name = "lblStart_order_by_parts_planned_unit_time_text"
        Me.lblStart_order_by_parts_planned_setup_time_text.Name = "lblStart_order_by_parts_planned_setup_time_text"
        Me.lblStart_order_by_parts_op_name_text.Name = "lblStart_order_by_parts_op_name_text"
        Me.lblStart_order_by_parts_op_no_text.Name = "lblStart_order_by_parts_op_no_text"
        Me.btnStart_order_by_parts_cancel.Name = "btnStart_order_by_parts_cancel"
        Me.btnStart_order_by_parts_clear.Name = "btnStart_order_by_parts_clear"
        Me.btnStart_order_by_parts_start.Name = "btnStart_order_by_parts_start"
        Me.lblStart_order_by_parts_capacity_factor_text.Name = "lblStart_order_by_parts_capacity_factor_text"
        Me.lblStart_order_by_parts_capacity_factor.Name = "lblStart_order_by_parts_capacity_factor"
        Me.btnStat_stop_reason_print.Name = "btnStat_stop_reason_print"
        Me.btnStat_stop_reason_last_week.Name = "btnStat_stop_reason_last_week"
        Me.scrap_menu_sep.Name = "scrap_menu_sep"
        Me.consumption_tool_menu.Name = "consumption_tool_menu"
        Me.btnStat_stop_reason_last_month.Name = "btnStat_stop_reason_last_month"
        Me.btnStat_stop_reason_this_month.Name = "btnStat_stop_reason_this_month"
        Me.btnStat_stop_reason_this_week.Name = "btnStat_stop_reason_this_week"
        Me.material_menu.Name = "material_menu"
        Me.material_sep.Name = "material_sep"
        Me.tabpMaterial.Name = "tabpMaterial"
        Me.gpbMaterial_head.Name = "gpbMaterial_head"
        Me.picMaterial.Name = "picMaterial"
        Me.lblMaterial_head.Name = "lblMaterial_head"
        Me.gpbMaterial.Name = "gpbMaterial"
        Me.dgvMateriel.Name = "dgvMateriel"
        Me.btnGet_material.Name = "btnGet_material"
        Me.good_qty_menu.Name = "good_qty_menu"
        Me.good_qty_sep.Name = "good_qty_sep"
        Me.statistics_menu_OEE_10_week_sep.Name = "statistics_menu_OEE_10_week_sep"
        Me.statistics_menu_OEE_10_week.Name = "statistics_menu_OEE_10_week"
        Me.tabpOEE.Name = "tabpOEE"
        Me.btnOEE_print.Name = "btnOEE_print"
        Me.btnOEE_5w.Name = "btnOEE_5w"
        Me.chOEE.Name = "chOEE"
        Me.gpbOEE_head.Name = "gpbOEE_head"
        Me.picOEE.Name = "picOEE"
        Me.lblOEE.Name = "lblOEE"
        Me.btnOEE_50w.Name = "btnOEE_50w"
        Me.btnOEE_30w.Name = "btnOEE_30w"
        Me.btnOEE_20w.Name = "btnOEE_20w"
        Me.btnOEE_10w.Name = "btnOEE_10w"
        Me.document_menu.Name = "document_menu"
        Me.document_sep.Name = "document_sep"
        Me.lblConsumption_tool_10_search_head.Name = "lblConsumption_tool_10_search_head"
        Me.tabpDocument.Name = "tabpDocument"
        Me.gpbDocument_viewer_head.Name = "gpbDocument_viewer_head"
        Me.picDocument_viewer.Name = "picDocument_viewer"
        Me.lblDocument_viewer_head.Name = "lblDocument_viewer_head"
        Me.gpbDocument_viewer.Name = "gpbDocument_viewer"
        Me.lblDocument_viewer.Name = "lblDocument_viewer"
        Me.btnDocument_viewer_cancel.Name = "btnDocument_viewer_cancel"
        Me.btnDocument_viewer.Name = "btnDocument_viewer"
        Me.lblPlan_rapp4.Name = "lblPlan_rapp4"
        Me.imgOrder_pl_material4.Name = "imgOrder_pl_material4"
        Me.lblPlan_op4.Name = "lblPlan_op4"
        Me.p_planqty_4.Name = "p_planqty_4"
        Me.p_porder_4.Name = "p_porder_4"
        Me.p_partno_4.Name = "p_partno_4"
        Me.lblPlan_goods4.Name = "lblPlan_goods4"
        Me.p_plan_start_4.Name = "p_plan_start_4"
        Me.pnlManual_machine.Name = "pnlManual_machine"
        Me.btnManual_machine_stop_time.Name = "btnManual_machine_stop_time"
        Me.btnManual_machine_run_time.Name = "btnManual_machine_run_time"
        Me.btnManual_machine_add.Name = "btnManual_machine_add"
        Me.tabpBatch.Name = "tabpBatch"
        Me.gpbBatch.Name = "gpbBatch"
        Me.btnBatch_save.Name = "btnBatch_save"
        Me.btnBatch_cancel.Name = "btnBatch_cancel"
        Me.btnBatch_dot.Name = "btnBatch_dot"
        Me.btnBatch_minus.Name = "btnBatch_minus"
        Me.btnBatch_divide.Name = "btnBatch_divide"
        Me.lblBatch_batch_no.Name = "lblBatch_batch_no"
        Me.btnBatch_backspace.Name = "btnBatch_backspace"
        Me.btnBatch_ae.Name = "btnBatch_ae"
        Me.btnBatch_space.Name = "btnBatch_space"
        Me.btnBatch_m.Name = "btnBatch_m"
        Me.btnBatch_n.Name = "btnBatch_n"
        Me.btnBatch_b.Name = "btnBatch_b"
        Me.btnBatch_v.Name = "btnBatch_v"
        Me.btnBatch_c.Name = "btnBatch_c"
        Me.btnBatch_x.Name = "btnBatch_x"
        Me.btnBatch_z.Name = "btnBatch_z"
        Me.btnBatch_oo.Name = "btnBatch_oo"
        Me.btnBatch_l.Name = "btnBatch_l"
        Me.btnBatch_k.Name = "btnBatch_k"
        Me.btnBatch_j.Name = "btnBatch_j"
        Me.btnBatch_h.Name = "btnBatch_h"
        Me.btnBatch_g.Name = "btnBatch_g"
        Me.btnBatch_f.Name = "btnBatch_f"
        Me.btnBatch_d.Name = "btnBatch_d"
        Me.btnBatch_s.Name = "btnBatch_s"
        Me.btnBatch_a.Name = "btnBatch_a"
        Me.btnBatch_aa.Name = "btnBatch_aa"
        Me.btnBatch_p.Name = "btnBatch_p"
        Me.btnBatch_o.Name = "btnBatch_o"
        Me.btnBatch_i.Name = "btnBatch_i"
        Me.btnBatch_u.Name = "btnBatch_u"
        Me.btnBatch_y.Name = "btnBatch_y"
        Me.btnBatch_t.Name = "btnBatch_t"
        Me.btnBatch_r.Name = "btnBatch_r"
        Me.btnBatch_e.Name = "btnBatch_e"
        Me.btnBatch_w.Name = "btnBatch_w"
        Me.btnBatch_q.Name = "btnBatch_q"
        Me.btnBatch_clear.Name = "btnBatch_clear"
        Me.btnBatch_0.Name = "btnBatch_0"
        Me.btnBatch_9.Name = "btnBatch_9"
        Me.btnBatch_8.Name = "btnBatch_8"
        Me.btnBatch_7.Name = "btnBatch_7"
        Me.btnBatch_6.Name = "btnBatch_6"
        Me.btnBatch_5.Name = "btnBatch_5"
        Me.btnBatch_4.Name = "btnBatch_4"
        Me.btnBatch_3.Name = "btnBatch_3"
        Me.btnBatch_2.Name = "btnBatch_2"
        Me.btnBatch_1.Name = "btnBatch_1"
        Me.txtBatch_batch_no.Name = "txtBatch_batch_no"
        Me.gpbBatch_head.Name = "gpbBatch_head"
        Me.picBatch.Name = "picBatch"
        Me.lblBatch_head.Name = "lblBatch_head"
        Me.lblBatch_batch_qty.Name = "lblBatch_batch_qty"
        Me.txtBatch_batch_qty.Name = "txtBatch_batch_qty"
        Me.lblBatch_batch_supplier.Name = "lblBatch_batch_supplier"
        Me.txtBatch_batch_supplier.Name = "txtBatch_batch_supplier"
        Me.btnBatch_shift.Name = "btnBatch_shift"
        Me.batch_menu.Name = "batch_menu"
        Me.batch_sep.Name = "batch_sep"
        Me.tabpWarning.Name = "tabpWarning"
        Me.gpbWarning_head.Name = "gpbWarning_head"
        Me.machine_list_menu.Name = "machine_list_menu"
        Me.picWarning.Name = "picWarning"
        Me.lblWarning_head.Name = "lblWarning_head"
        Me.btnWarning.Name = "btnWarning"
        Me.Label1.Name = "Label1"
        Me.print_menu.Name = "print_menu"
        Me.print_menu_card.Name = "print_menu_card"
        Me.print_menu_pallet_flag.Name = "print_menu_pallet_flag"
        Me.tabpPallet.Name = "tabpPallet"
        Me.gpbPallet_flag_head.Name = "gpbPallet_flag_head"
        Me.picPallet_flag.Name = "picPallet_flag"
        Me.lblPallet_flag_head.Name = "lblPallet_flag_head"
        Me.gpbPallet_flag.Name = "gpbPallet_flag"
        Me.btnPallet_flag_minus.Name = "btnPallet_flag_minus"
        Me.btnPallet_flag_dot.Name = "btnPallet_flag_dot"
        Me.btnPallet_flag_cancel.Name = "btnPallet_flag_cancel"
        Me.btnPallet_flag_print.Name = "btnPallet_flag_print"
        Me.btnPallet_flag_clear.Name = "btnPallet_flag_clear"
        Me.btnPallet_flag_0.Name = "btnPallet_flag_0"
        Me.btnPallet_flag_3.Name = "btnPallet_flag_3"
        Me.btnPallet_flag_2.Name = "btnPallet_flag_2"
        Me.btnPallet_flag_1.Name = "btnPallet_flag_1"
        Me.btnPallet_flag_6.Name = "btnPallet_flag_6"
        Me.btnPallet_flag_5.Name = "btnPallet_flag_5"
        Me.btnPallet_flag_4.Name = "btnPallet_flag_4"
        Me.btnPallet_flag_9.Name = "btnPallet_flag_9"
        Me.btnPallet_flag_8.Name = "btnPallet_flag_8"
        Me.btnPallet_flag_7.Name = "btnPallet_flag_7"
        Me.lblPallet_flag_good_qty.Name = "lblPallet_flag_good_qty"
        Me.lblPallet_flag_scrap_qty.Name = "lblPallet_flag_scrap_qty"
        Me.lblPallet_flag_prod_qty.Name = "lblPallet_flag_prod_qty"
        Me.txtPallet_flag_scrap_qty.Name = "txtPallet_flag_scrap_qty"
        Me.txtPallet_flag_good_qty.Name = "txtPallet_flag_good_qty"
        Me.txtPallet_flag_prod_qty.Name = "txtPallet_flag_prod_qty"
        Me.Button2.Name = "Button2"
        Me.btnPallet_flag_reprint.Name = "btnPallet_flag_reprint"
        Me.lblBatch_no.Name = "lblBatch_no"
        Me.tabpFunctions.Name = "tabpFunctions"
        Me.gpbFunctions_head.Name = "gpbFunctions_head"
        Me.picFunctions.Name = "picFunctions"
        Me.lblFunctions_head.Name = "lblFunctions_head"
        Me.btnFunctions_down.Name = "btnFunctions_down"
        Me.lblFunctions.Name = "lblFunctions"
        Me.btnFunctions_cancel.Name = "btnFunctions_cancel"
        Me.btnFunctions_save.Name = "btnFunctions_save"
        Me.btnFunctions_up.Name = "btnFunctions_up"
        Me.lstFunctions.Name = "lstFunctions"
        Me.lblBatch_lev.Name = "lblBatch_lev"
        Me.lblBatch_qty.Name = "lblBatch_qty"
        Me.lblBatch_rest_qty.Name = "lblBatch_rest_qty"
        Me.tabpSF6.Name = "tabpSF6"
        Me.gpbSF6_head.Name = "gpbSF6_head"
        Me.picSF6.Name = "picSF6"
        Me.lblSF6_head.Name = "lblSF6_head"
        Me.gpbSF6.Name = "gpbSF6"
        Me.btnSF6_dot.Name = "btnSF6_dot"
        Me.btnSF6_cancel.Name = "btnSF6_cancel"
        Me.lblSF6.Name = "lblSF6"
        Me.txtSF6_meter.Name = "txtSF6_meter"
        Me.btnSF6_save.Name = "btnSF6_save"
        Me.btnSF6_clear.Name = "btnSF6_clear"
        Me.btnSF6_0.Name = "btnSF6_0"
        Me.btnSF6_3.Name = "btnSF6_3"
        Me.btnSF6_2.Name = "btnSF6_2"
        Me.btnSF6_1.Name = "btnSF6_1"
        Me.btnSF6_6.Name = "btnSF6_6"
        Me.btnSF6_5.Name = "btnSF6_5"
        Me.btnSF6_4.Name = "btnSF6_4"
        Me.btnSF6_9.Name = "btnSF6_9"
        Me.btnSF6_8.Name = "btnSF6_8"
        Me.btnSF6_7.Name = "btnSF6_7"
        Me.tabpSF7.Name = "tabpSF7"
        Me.GroupBox1.Name = "GroupBox1"
        Me.picSF7.Name = "picSF7"
        Me.lblSF7_head.Name = "lblSF7_head"
        Me.GroupBox2.Name = "GroupBox2"
        Me.lblSF7.Name = "lblSF7"
        Me.dgvSF7.Name = "dgvSF7"
        Me.txtSF7.Name = "txtSF7"
        Me.btnSF7_cancel.Name = "btnSF7_cancel"
        Me.btnStart_order_by_code.Name = "btnStart_order_by_code"
        Me.lblSF7_report_no.Name = "lblSF7_report_no"
        Me.cbxProxy_settings_expect100continue.Name = "cbxProxy_settings_expect100continue"
        Me.lblProxy_settings_expect100continue.Name = "lblProxy_settings_expect100continue"
        Me.btnRunning_orders_stop_all_order.Name = "btnRunning_orders_stop_all_order"
        Me.btnSF7_ready.Name = "btnSF7_ready"
        Me.tabpInformation.Name = "tabpInformation"
        Me.gpbInformation_head.Name = "gpbInformation_head"
        Me.picInformation.Name = "picInformation"
        Me.lblInformation_head.Name = "lblInformation_head"
        Me.lblInformation.Name = "lblInformation"
        Me.btnInformation_ok.Name = "btnInformation_ok"
        Me.my_day_menu.Name = "my_day_menu"
        Me.my_day_sep.Name = "my_day_sep"
        Me.print_menu_operation_card.Name = "print_menu_operation_card"
        Me.btnOp_card_print.Name = "btnOp_card_print"
        Me.lblSF2_details.Name = "lblSF2_details"
        Me.btnOrder_function.Name = "btnOrder_function"
        Me.pnlStop_reason6.Name = "pnlStop_reason6"
        Me.lblStop_reason_hst_stop_reason6.Name = "lblStop_reason_hst_stop_reason6"
        Me.lblStop_reason_hst_time6.Name = "lblStop_reason_hst_time6"
        Me.lblStop_reason_hst_stopp6.Name = "lblStop_reason_hst_stopp6"
        Me.lblStop_reason_hst_start6.Name = "lblStop_reason_hst_start6"
        Me.pnlStop_reason5.Name = "pnlStop_reason5"
        Me.lblStop_reason_hst_stop_reason5.Name = "lblStop_reason_hst_stop_reason5"
        Me.lblStop_reason_hst_time5.Name = "lblStop_reason_hst_time5"
        Me.lblStop_reason_hst_stopp5.Name = "lblStop_reason_hst_stopp5"
        Me.lblStop_reason_hst_start5.Name = "lblStop_reason_hst_start5"
        Me.pnlStop_reason4.Name = "pnlStop_reason4"
        Me.lblStop_reason_hst_stop_reason4.Name = "lblStop_reason_hst_stop_reason4"
        Me.lblStop_reason_hst_time4.Name = "lblStop_reason_hst_time4"
        Me.lblStop_reason_hst_stopp4.Name = "lblStop_reason_hst_stopp4"
        Me.lblStop_reason_hst_start4.Name = "lblStop_reason_hst_start4"
        Me.pnlStop_reason3.Name = "pnlStop_reason3"
        Me.lblStop_reason_hst_stop_reason3.Name = "lblStop_reason_hst_stop_reason3"
        Me.lblStop_reason_hst_time3.Name = "lblStop_reason_hst_time3"
        Me.lblStop_reason_hst_stopp3.Name = "lblStop_reason_hst_stopp3"
        Me.lblStop_reason_hst_start3.Name = "lblStop_reason_hst_start3"
        Me.pnlStop_reason2.Name = "pnlStop_reason2"
        Me.lblStop_reason_hst_stop_reason2.Name = "lblStop_reason_hst_stop_reason2"
        Me.lblStop_reason_hst_time2.Name = "lblStop_reason_hst_time2"
        Me.lblStop_reason_hst_stopp2.Name = "lblStop_reason_hst_stopp2"
        Me.lblStop_reason_hst_start2.Name = "lblStop_reason_hst_start2"
        Me.pnlStop_reason1.Name = "pnlStop_reason1"
        Me.lblStop_reason_hst_stop_reason1.Name = "lblStop_reason_hst_stop_reason1"
        Me.lblStop_reason_hst_time1.Name = "lblStop_reason_hst_time1"
        Me.lblStop_reason_hst_stopp1.Name = "lblStop_reason_hst_stopp1"
        Me.lblStop_reason_hst_start1.Name = "lblStop_reason_hst_start1"
        Me.gpbStop_reason_history.Name = "gpbStop_reason_history"
        Me.lblStop_hst_reason.Name = "lblStop_hst_reason"
        Me.lblStop_hst_time3.Name = "lblStop_hst_time3"
        Me.lblStop_hst_time2.Name = "lblStop_hst_time2"
        Me.lblStop_hst_time1.Name = "lblStop_hst_time1"
        Me.tabpAutoScrap.Name = "tabpAutoScrap"
        Me.GroupBox4.Name = "GroupBox4"
        Me.PictureBox2.Name = "PictureBox2"
        Me.lblAuto_scrap_head.Name = "lblAuto_scrap_head"
        Me.GroupBox3.Name = "GroupBox3"
        Me.btnAuto_scrap_dot.Name = "btnAuto_scrap_dot"
        Me.btnAuto_scrap_cancel.Name = "btnAuto_scrap_cancel"
        Me.lblAuto_scrap_prod_meter.Name = "lblAuto_scrap_prod_meter"
        Me.txtAuto_scrap_prod_meter.Name = "txtAuto_scrap_prod_meter"
        Me.btnAuto_scrap_save.Name = "btnAuto_scrap_save"
        Me.btnAuto_scrap_clear.Name = "btnAuto_scrap_clear"
        Me.btnAuto_scrap_0.Name = "btnAuto_scrap_0"
        Me.btnAuto_scrap_3.Name = "btnAuto_scrap_3"
        Me.btnAuto_scrap_2.Name = "btnAuto_scrap_2"
        Me.btnAuto_scrap_1.Name = "btnAuto_scrap_1"
        Me.btnAuto_scrap_6.Name = "btnAuto_scrap_6"
        Me.btnAuto_scrap_5.Name = "btnAuto_scrap_5"
        Me.btnAuto_scrap_4.Name = "btnAuto_scrap_4"
        Me.btnAuto_scrap_9.Name = "btnAuto_scrap_9"
        Me.btnAuto_scrap_8.Name = "btnAuto_scrap_8"
        Me.btnAuto_scrap_7.Name = "btnAuto_scrap_7"
        Me.lblAuto_scrap_estimated_meter.Name = "lblAuto_scrap_estimated_meter"
        Me.txtAuto_scrap_estimated_meter.Name = "txtAuto_scrap_estimated_meter"
        Me.lblAuto_scrap_rolled_meter.Name = "lblAuto_scrap_rolled_meter"
        Me.txtAuto_scrap_rolled_meter.Name = "txtAuto_scrap_rolled_meter"
        Me.btnScrap_auto.Name = "btnScrap_auto"
        Me.lblPallet_flag_machine_responsible.Name = "lblPallet_flag_machine_responsible"
        Me.txtPallet_flag_good_machine_responsible.Name = "txtPallet_flag_good_machine_responsible"
        Me.btnBatch_history.Name = "btnBatch_history"
        Me.print_menu_label.Name = "print_menu_label"
        Me.friend_menu.Name = "friend_menu"
        Me.friend_sep.Name = "friend_sep"
        Me.other_menu_show_order.Name = "other_menu_show_order"
        Me.other_menu_quality.Name = "other_menu_quality"
        Me.lblStat_order_scrap_head_qty_no3.Name = "lblStat_order_scrap_head_qty_no3"
        Me.lblStat_order_scrap_head_qty_no2.Name = "lblStat_order_scrap_head_qty_no2"
        Me.lblStat_order_scrap_head_qty_no.Name = "lblStat_order_scrap_head_qty_no"
        Me.lblStat_order_scrap_head_sep.Name = "lblStat_order_scrap_head_sep"
        Me.lblStat_order_scrap_head_sep3.Name = "lblStat_order_scrap_head_sep3"
        Me.lblStat_order_scrap_head_sep2.Name = "lblStat_order_scrap_head_sep2"
        Me.btnScrap_save_prev_op_card_no.Name = "btnScrap_save_prev_op_card_no"
        Me.lblScrap_good_qty_text.Name = "lblScrap_good_qty_text"
        Me.lblScrap_good_qty.Name = "lblScrap_good_qty"
        Me.btnShowOrgScrapReasons.Name = "btnShowOrgScrapReasons"
        Me.btnShowAllScrapReasons.Name = "btnShowAllScrapReasons"
        Me.other_menu_own_qty_is_0.Name = "other_menu_own_qty_is_0"
        Me.other_menu_Product_question.Name = "other_menu_Product_question"
        Me.btnInfo.Name = "btnInfo"
        Me.other_sep.Name = "other_sep"
        Me.article_question_menu.Name = "article_question_menu"
        Me.article_question_sep.Name = "article_question_sep"
        Me.btnPrintAllDocuments.Name = "btnPrintAllDocuments"
        Me.btnPrintMarkedDocument.Name = "btnPrintMarkedDocument"
        Me.lblNoOfCopies.Name = "lblNoOfCopies"
        Me.txtNoOfCopies.Name = "txtNoOfCopies"
        Me.barCode_verification_menu.Name = "barCode_verification_menu"
        Me.barCode_verification_menu_sep.Name = "barCode_verification_menu_sep"
        Me.txtToolX.Name = "txtToolX"
        Me.lblMachineTopLeft.Name = "lblMachineTopLeft"
        Me.gpbCVT.Name = "gpbCVT"
        Me.lblcvt.Name = "lblcvt"
        Me.txtDebugInfo.Name = "txtDebugInfo"
        Me.other_menu_scrap_5.Name = "other_menu_scrap_5"
        Me.other_menu_scrap_10.Name = "other_menu_scrap_10"
        Me.btnOp_card_print_all.Name = "btnOp_card_print_all"
        Me.pb_SortOrderDefault.Name = "pb_SortOrderDefault"
        Me.other_menu_loadlabel.Name = "other_menu_loadlabel"
        Me.man_at_machine.Name = "man_at_machine"
        Me.man_at_machine_menu_sep.Name = "man_at_machine_menu_sep"
        Me.tabpMan_at_machine.Name = "tabpMan_at_machine"
        Me.btnManAtMachine_sign_out.Name = "btnManAtMachine_sign_out"
        Me.btnManAtMachine_sign_in.Name = "btnManAtMachine_sign_in"
        Me.lstManAtMachine_signed_in.Name = "lstManAtMachine_signed_in"
        Me.GroupBox5.Name = "GroupBox5"
        Me.PictureBox1.Name = "PictureBox1"
        Me.lblCurrently_signed_in_at_machine_header.Name = "lblCurrently_signed_in_at_machine_header"
        Me.gpbMan_at_machine.Name = "gpbMan_at_machine"
        Me.lblFirst_name_last_name.Name = "lblFirst_name_last_name"
        Me.lblEmployee_id.Name = "lblEmployee_id"
        Me.txtMan_at_machine_id.Name = "txtMan_at_machine_id"
        Me.btnMan_at_machine_key_0.Name = "btnMan_at_machine_key_0"
        Me.btnMan_at_machine_key_3.Name = "btnMan_at_machine_key_3"
        Me.btnMan_at_machine_key_2.Name = "btnMan_at_machine_key_2"
        Me.btnMan_at_machine_key_1.Name = "btnMan_at_machine_key_1"
        Me.btnMan_at_machine_key_6.Name = "btnMan_at_machine_key_6"
        Me.btnMan_at_machine_key_5.Name = "btnMan_at_machine_key_5"
        Me.btnMan_at_machine_key_4.Name = "btnMan_at_machine_key_4"
        Me.btnMan_at_machine_key_9.Name = "btnMan_at_machine_key_9"
        Me.btnMan_at_machine_key_8.Name = "btnMan_at_machine_key_8"
        Me.btnMan_at_machine_key_7.Name = "btnMan_at_machine_key_7"
        Me.btnMan_at_machine_key_C.Name = "btnMan_at_machine_key_C"
        Me.lblStop_reason_hst_machine2.Name = "lblStop_reason_hst_machine2"
        Me.lblStop_reason_hst_machine1.Name = "lblStop_reason_hst_machine1"
        Me.lblStop_hst_machine.Name = "lblStop_hst_machine"
        Me.lblStop_reason_hst_machine14.Name = "lblStop_reason_hst_machine14"
        Me.lblStop_reason_hst_machine13.Name = "lblStop_reason_hst_machine13"
        Me.lblStop_reason_hst_machine12.Name = "lblStop_reason_hst_machine12"
        Me.lblStop_reason_hst_machine11.Name = "lblStop_reason_hst_machine11"
        Me.lblStop_reason_hst_machine10.Name = "lblStop_reason_hst_machine10"
        Me.lblStop_reason_hst_machine9.Name = "lblStop_reason_hst_machine9"
        Me.lblStop_reason_hst_machine8.Name = "lblStop_reason_hst_machine8"
        Me.lblStop_reason_hst_machine7.Name = "lblStop_reason_hst_machine7"
        Me.lblStop_reason_hst_machine6.Name = "lblStop_reason_hst_machine6"
        Me.lblStop_reason_hst_machine5.Name = "lblStop_reason_hst_machine5"
        Me.lblStop_reason_hst_machine4.Name = "lblStop_reason_hst_machine4"
        Me.lblStop_reason_hst_machine3.Name = "lblStop_reason_hst_machine3"
        Me.error_frequency.Name = "error_frequency"
        Me.error_frequency_sep.Name = "error_frequency_sep"
        Me.tabpError_frequency.Name = "tabpError_frequency"
        Me.GroupBox6.Name = "GroupBox6"
        Me.PictureBox3.Name = "PictureBox3"
        Me.lblDeviation_frequency_header.Name = "lblDeviation_frequency_header"
        Me.btnError_frequency_cancel.Name = "btnError_frequency_cancel"
        Me.btnError_frequency_save.Name = "btnError_frequency_save"
        Me.lblDeviation_info.Name = "lblDeviation_info"
        Me.lstError_frequency_deviations.Name = "lstError_frequency_deviations"
        Me.other_menu_choose_production_variant.Name = "other_menu_choose_production_variant"
        Me.functions_sep.Name = "functions_sep"
        Me.tabpManage_pickinglist.Name = "tabpManage_pickinglist"
        Me.dgvManage_pickinglist_pickinglist.Name = "dgvManage_pickinglist_pickinglist"
        Me.GroupBox7.Name = "GroupBox7"
        Me.PictureBox4.Name = "PictureBox4"
        Me.lblManage_pickinglist_header.Name = "lblManage_pickinglist_header"
        Me.btnManage_picking_list_back.Name = "btnManage_picking_list_back"
        Me.btnManage_picking_list_delete_order.Name = "btnManage_picking_list_delete_order"
        Me.btnMaterial_show_order.Name = "btnMaterial_show_order"
        Me.btnMaterial_order_return_material.Name = "btnMaterial_order_return_material"
        Me.statistics_menu_deviation_statistics.Name = "statistics_menu_deviation_statistics"
        Me.statistics_menu_deviation_statistics_sep.Name = "statistics_menu_deviation_statistics_sep"
        Me.functions_menu.Name = "functions_menu"
        Me.btnFunctions_show_manage_picking_list.Name = "btnFunctions_show_manage_picking_list"
        Me.Label5.Name = "Label5"
        Me.lblPallet_flag_print_Status.Name = "lblPallet_flag_print_Status"
        Me.lblError_frequency_status.Name = "lblError_frequency_status"
        Me.dgvManage_pickinglist_error_log.Name = "dgvManage_pickinglist_error_log"
        Me.GroupBox9.Name = "GroupBox9"
        Me.gbpMonitor_orders.Name = "gbpMonitor_orders"
        Me.GroupBox8.Name = "GroupBox8"
        Me.PictureBox5.Name = "PictureBox5"
        Me.Label6.Name = "Label6"
        Me.btnManage_picking_list_delete_error.Name = "btnManage_picking_list_delete_error"
        Me.picRefresh_all_running_orders.Name = "picRefresh_all_running_orders"
        Me.statistics_menu_OPE_statistics.Name = "statistics_menu_OPE_statistics"
        Me.statistics_menu_OPE_statistics_sep.Name = "statistics_menu_OPE_statistics_sep"
        Me.btnShow_pallet_flag_reporting.Name = "btnShow_pallet_flag_reporting"
        Me.statistics_menu_follow_up_sep.Name = "statistics_menu_follow_up_sep"
        Me.lblDeviation_quantity.Name = "lblDeviation_quantity"
        Me.txtError_frequency_qty.Name = "txtError_frequency_qty"
        Me.btnError_frequency_key_7.Name = "btnError_frequency_key_7"
        Me.btnError_frequency_key_C.Name = "btnError_frequency_key_C"
        Me.btnError_frequency_key_0.Name = "btnError_frequency_key_0"
        Me.btnError_frequency_key_3.Name = "btnError_frequency_key_3"
        Me.btnError_frequency_key_2.Name = "btnError_frequency_key_2"
        Me.btnError_frequency_key_1.Name = "btnError_frequency_key_1"
        Me.btnError_frequency_key_6.Name = "btnError_frequency_key_6"
        Me.btnError_frequency_key_5.Name = "btnError_frequency_key_5"
        Me.btnError_frequency_key_4.Name = "btnError_frequency_key_4"
        Me.btnError_frequency_key_9.Name = "btnError_frequency_key_9"
        Me.btnError_frequency_key_8.Name = "btnError_frequency_key_8"
        Me.scrap_history_scroll_last.Name = "scrap_history_scroll_last"
        Me.scrap_history_scroll_first.Name = "scrap_history_scroll_first"
        Me.scrap_history_scroll_down.Name = "scrap_history_scroll_down"
        Me.scrap_history_scroll_up.Name = "scrap_history_scroll_up"
        Me.btnStop_reason_hst_last.Name = "btnStop_reason_hst_last"
        Me.btnStop_reason_hst_first.Name = "btnStop_reason_hst_first"
        Me.btnStop_reason_hst_down.Name = "btnStop_reason_hst_down"
        Me.btnStop_reason_hst_up.Name = "btnStop_reason_hst_up"
        Me.tabpShow_info_grid.Name = "tabpShow_info_grid"
        Me.dgvShow_info.Name = "dgvShow_info"
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox11.Name = "GroupBox11"
        Me.PictureBox6.Name = "PictureBox6"
        Me.Label8.Name = "Label8"
        Me.picShow_info_grid.Name = "picShow_info_grid"
        Me.lblShow_info_header.Name = "lblShow_info_header"
        Me.btnShow_info_cancel.Name = "btnShow_info_cancel"
        Me.print_menu_consumption_tool_report.Name = "print_menu_consumption_tool_report"
        Me.btnShow_info_only_used.Name = "btnShow_info_only_used"
        Me.btnStart_order_by_op_id.Name = "btnStart_order_by_op_id"
        Me.gpbStart_order_by_part_info.Name = "gpbStart_order_by_part_info"
        Me.other_menu_SF34_outcome.Name = "other_menu_SF34_outcome"
        Me.gpbOPE_info.Name = "gpbOPE_info"
        Me.gpbOPE_order_stop_reason.Name = "gpbOPE_order_stop_reason"
        Me.lblOPE_last_stop_reason.Name = "lblOPE_last_stop_reason"
        Me.gpbOPE_previous_week.Name = "gpbOPE_previous_week"
        Me.lblOPE_previous_week.Name = "lblOPE_previous_week"
        Me.gpbOPE_yesterday.Name = "gpbOPE_yesterday"
        Me.lblOPE_yesterday.Name = "lblOPE_yesterday"
        Me.gpbOPE_previous_shift.Name = "gpbOPE_previous_shift"
        Me.lblOPE_previous_shift.Name = "lblOPE_previous_shift"
        Me.gpbOPE_this_week.Name = "gpbOPE_this_week"
        Me.lblOPE_this_week.Name = "lblOPE_this_week"
        Me.gpbOPE_today.Name = "gpbOPE_today"
        Me.lblOPE_this_day.Name = "lblOPE_this_day"
        Me.gpbOPE_this_shift.Name = "gpbOPE_this_shift"
        Me.lblOPE_this_shift.Name = "lblOPE_this_shift"
        Me.lblScrap_shift2.Name = "lblScrap_shift2"
        Me.lblScrap_shift1.Name = "lblScrap_shift1"
        Me.other_menu_scrap_to_previous.Name = "other_menu_scrap_to_previous"
        Me.other_menu_manage_cavities.Name = "other_menu_manage_cavities"
        Me.gpbReal_time_per_piece.Name = "gpbReal_time_per_piece"
        Me.lblReal_time_per_piece.Name = "lblReal_time_per_piece"
        Me.gpbReal_time_per_piece3.Name = "gpbReal_time_per_piece3"
        Me.lblReal_time_per_piece3.Name = "lblReal_time_per_piece3"
        Me.gpbReal_time_per_piece2.Name = "gpbReal_time_per_piece2"
        Me.lblReal_time_per_piece2.Name = "lblReal_time_per_piece2"
        Me.lblStat_cavities3.Name = "lblStat_cavities3"
        Me.lblStat_cavities_head3.Name = "lblStat_cavities_head3"
        Me.lblStat_cavities2.Name = "lblStat_cavities2"
        Me.lblStat_cavities_head2.Name = "lblStat_cavities_head2"
        Me.lblStat_cavities.Name = "lblStat_cavities"
        Me.lblStat_cavities_head.Name = "lblStat_cavities_head"
        Me.gbpProd_header_1.Name = "gbpProd_header_1"
        Me.dgv_prod_header_1.Name = "dgv_prod_header_1"
        Me.gbpProd_header_1_stop_reason.Name = "gbpProd_header_1_stop_reason"
        Me.lblProd_header_1_stop_reason.Name = "lblProd_header_1_stop_reason"
        Me.txtProd_header_1.Name = "txtProd_header_1"
        Me.other_menu_show_operation_text.Name = "other_menu_show_operation_text"
        Me.btnStop_reason_history_split_stop_reason.Name = "btnStop_reason_history_split_stop_reason"
        Me.statistics_menu_scrap.Name = "statistics_menu_scrap"
        Me.btnGood_qty_history.Name = "btnGood_qty_history"
        Me.btnStock_balance_change_plus.Name = "btnStock_balance_change_plus"
        Me.btnStock_balance_change_minus.Name = "btnStock_balance_change_minus"
        Me.btnStock_scrap.Name = "btnStock_scrap"
        Me.Button3.Name = "Button3"
        Me.lblSF50.Name = "lblSF50"
        Me.btnScrap_by_batch.Name = "btnScrap_by_batch"
        Me.btnStat_process_logg3.Name = "btnStat_process_logg3"
        Me.btnStat_process_logg2.Name = "btnStat_process_logg2"
        Me.btnStat_process_logg1.Name = "btnStat_process_logg1"
        Me.btn100_analysis_3.Name = "btn100_analysis_3"
        Me.btn100_analysis_2.Name = "btn100_analysis_2"
        Me.btn100_analysis_1.Name = "btn100_analysis_1"
        Me.btnSF7_keyboard.Name = "btnSF7_keyboard"
        Me.btnSet_ADAM_output.Name = "btnSet_ADAM_output"
        Me.other_menu_show_order_info.Name = "other_menu_show_order_info"
        Me.gpbStatistics_historical_order.Name = "gpbStatistics_historical_order"
        Me.btnStat_order_historical.Name = "btnStat_order_historical"
        Me.dgvStatistics_historical_orders.Name = "dgvStatistics_historical_orders"
        Me.btn100_analysis_from_grid.Name = "btn100_analysis_from_grid"
        Me.btnStat_process_logg_from_grid.Name = "btnStat_process_logg_from_grid"
        Me.btnStat_stop_reason_from_grid.Name = "btnStat_stop_reason_from_grid"
        Me.btnStatistics_order_scroll_last_row.Name = "btnStatistics_order_scroll_last_row"
        Me.btnStatistics_order_scroll_first_row.Name = "btnStatistics_order_scroll_first_row"
        Me.btnStatistics_order_scroll_down_row.Name = "btnStatistics_order_scroll_down_row"
        Me.btnStatistics_order_scroll_up_row.Name = "btnStatistics_order_scroll_up_row"
        Me.btnStatistics_order_scroll_last_cell.Name = "btnStatistics_order_scroll_last_cell"
        Me.btnStatistics_order_scroll_right_cell.Name = "btnStatistics_order_scroll_right_cell"
        Me.btnStatistics_order_scroll_left_cell.Name = "btnStatistics_order_scroll_left_cell"
        Me.btnStatistics_order_scroll_first_cell.Name = "btnStatistics_order_scroll_first_cell"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.statistics_menu_processdata.Name = "statistics_menu_processdata"
        Me.tabpProcess_values.Name = "tabpProcess_values"
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox13.Name = "GroupBox13"
        Me.PictureBox7.Name = "PictureBox7"
        Me.Label9.Name = "Label9"
        Me.PictureBox8.Name = "PictureBox8"
        Me.lblProcess_values_heading.Name = "lblProcess_values_heading"
        Me.gbpProcess_values.Name = "gbpProcess_values"
        Me.gbpProcess_values_general_info.Name = "gbpProcess_values_general_info"
        Me.lblProcess_values_part_description_value.Name = "lblProcess_values_part_description_value"
        Me.lblProcess_values_part_description.Name = "lblProcess_values_part_description"
        Me.lblProcess_values_part_no_value.Name = "lblProcess_values_part_no_value"
        Me.lblProcess_values_part_no.Name = "lblProcess_values_part_no"
        Me.gbpProcess_values_chart_4.Name = "gbpProcess_values_chart_4"
        Me.gbpProcess_values_chart_3.Name = "gbpProcess_values_chart_3"
        Me.gbpProcess_values_chart_2.Name = "gbpProcess_values_chart_2"
        Me.gbpProcess_values_chart_1.Name = "gbpProcess_values_chart_1"
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.lblProcess_values_calc_order_ready_value.Name = "lblProcess_values_calc_order_ready_value"
        Me.lblProcess_values_calc_order_ready.Name = "lblProcess_values_calc_order_ready"
        Me.lblProcess_values_good_qty.Name = "lblProcess_values_good_qty"
        Me.lblProcess_values_remaining_qty_value.Name = "lblProcess_values_remaining_qty_value"
        Me.lblProcess_values_rem_time_value.Name = "lblProcess_values_rem_time_value"
        Me.lblProcess_values_remaining_qty.Name = "lblProcess_values_remaining_qty"
        Me.lblProcess_values_good_qty_value.Name = "lblProcess_values_good_qty_value"
        Me.lblProcess_values_rem_time.Name = "lblProcess_values_rem_time"
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.gbpProcess_values_chart_4_info.Name = "gbpProcess_values_chart_4_info"
        Me.lblProcess_values_chart_4_info_cp_header.Name = "lblProcess_values_chart_4_info_cp_header"
        Me.lblProcess_values_chart_4_info_cpk_value.Name = "lblProcess_values_chart_4_info_cpk_value"
        Me.lblProcess_values_chart_4_info_cpk_header.Name = "lblProcess_values_chart_4_info_cpk_header"
        Me.lblProcess_values_chart_4_info_cp_value.Name = "lblProcess_values_chart_4_info_cp_value"
        Me.lblProcess_values_chart_4_info_min_value.Name = "lblProcess_values_chart_4_info_min_value"
        Me.lblProcess_values_chart_4_info_min_header.Name = "lblProcess_values_chart_4_info_min_header"
        Me.lblProcess_values_chart_4_info_max_value.Name = "lblProcess_values_chart_4_info_max_value"
        Me.Label31.Name = "Label31"
        Me.chProcess_values_chart_4.Name = "chProcess_values_chart_4"
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.gbpProcess_values_chart_3_info.Name = "gbpProcess_values_chart_3_info"
        Me.lblProcess_values_chart_3_info_cp_header.Name = "lblProcess_values_chart_3_info_cp_header"
        Me.lblProcess_values_chart_3_info_cpk_value.Name = "lblProcess_values_chart_3_info_cpk_value"
        Me.lblProcess_values_chart_3_info_cpk_header.Name = "lblProcess_values_chart_3_info_cpk_header"
        Me.lblProcess_values_chart_3_info_cp_value.Name = "lblProcess_values_chart_3_info_cp_value"
        Me.lblProcess_values_chart_3_info_min_value.Name = "lblProcess_values_chart_3_info_min_value"
        Me.lblProcess_values_chart_3_info_min_header.Name = "lblProcess_values_chart_3_info_min_header"
        Me.lblProcess_values_chart_3_info_max_value.Name = "lblProcess_values_chart_3_info_max_value"
        Me.Label24.Name = "Label24"
        Me.chProcess_values_chart_3.Name = "chProcess_values_chart_3"
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.gbpProcess_values_chart_2_info.Name = "gbpProcess_values_chart_2_info"
        Me.lblProcess_values_chart_2_info_cp_header.Name = "lblProcess_values_chart_2_info_cp_header"
        Me.lblProcess_values_chart_2_info_cpk_value.Name = "lblProcess_values_chart_2_info_cpk_value"
        Me.lblProcess_values_chart_2_info_cpk_header.Name = "lblProcess_values_chart_2_info_cpk_header"
        Me.lblProcess_values_chart_2_info_cp_value.Name = "lblProcess_values_chart_2_info_cp_value"
        Me.lblProcess_values_chart_2_info_min_value.Name = "lblProcess_values_chart_2_info_min_value"
        Me.lblProcess_values_chart_2_info_min_header.Name = "lblProcess_values_chart_2_info_min_header"
        Me.lblProcess_values_chart_2_info_max_value.Name = "lblProcess_values_chart_2_info_max_value"
        Me.Label17.Name = "Label17"
        Me.chProcess_values_chart_2.Name = "chProcess_values_chart_2"
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.chProcess_values_chart_1.Name = "chProcess_values_chart_1"
        Me.gbpProcess_values_chart_1_info.Name = "gbpProcess_values_chart_1_info"
        Me.lblProcess_values_chart_1_info_cpk_value.Name = "lblProcess_values_chart_1_info_cpk_value"
        Me.lblProcess_values_chart_1_info_cpk_header.Name = "lblProcess_values_chart_1_info_cpk_header"
        Me.lblProcess_values_chart_1_info_cp_value.Name = "lblProcess_values_chart_1_info_cp_value"
        Me.lblProcess_values_chart_1_info_cp_header.Name = "lblProcess_values_chart_1_info_cp_header"
        Me.lblProcess_values_chart_1_info_min_value.Name = "lblProcess_values_chart_1_info_min_value"
        Me.lblProcess_values_chart_1_info_min_header.Name = "lblProcess_values_chart_1_info_min_header"
        Me.lblProcess_values_chart_1_info_max_value.Name = "lblProcess_values_chart_1_info_max_value"
        Me.lblProcess_values_chart_1_info_max_header.Name = "lblProcess_values_chart_1_info_max_header"
        Me.tsbtnProcess_values.Name = "tsbtnProcess_values"
        Me.tsbtnProcess_values_sep.Name = "tsbtnProcess_values_sep"
        Me.lblProcess_values_chart_4_info_average_value.Name = "lblProcess_values_chart_4_info_average_value"
        Me.lblProcess_values_chart_4_info_average_header.Name = "lblProcess_values_chart_4_info_average_header"
        Me.lblProcess_values_chart_3_info_average_value.Name = "lblProcess_values_chart_3_info_average_value"
        Me.lblProcess_values_chart_3_info_average_header.Name = "lblProcess_values_chart_3_info_average_header"
        Me.lblProcess_values_chart_2_info_average_value.Name = "lblProcess_values_chart_2_info_average_value"
        Me.lblProcess_values_chart_2_info_average_header.Name = "lblProcess_values_chart_2_info_average_header"
        Me.lblProcess_values_chart_1_info_average_value.Name = "lblProcess_values_chart_1_info_average_value"
        Me.lblProcess_values_chart_1_info_average_header.Name = "lblProcess_values_chart_1_info_average_header"
        Me.btnProcess_values_settings.Name = "btnProcess_values_settings"
        Me.lblProcess_values_chart_4_info_lower_bound_value.Name = "lblProcess_values_chart_4_info_lower_bound_value"
        Me.lblProcess_values_chart_4_info_lower_bound_header.Name = "lblProcess_values_chart_4_info_lower_bound_header"
        Me.lblProcess_values_chart_4_info_upper_bound_value.Name = "lblProcess_values_chart_4_info_upper_bound_value"
        Me.lblProcess_values_chart_4_info_upper_bound_header.Name = "lblProcess_values_chart_4_info_upper_bound_header"
        Me.lblProcess_values_chart_3_info_lower_bound_value.Name = "lblProcess_values_chart_3_info_lower_bound_value"
        Me.lblProcess_values_chart_3_info_lower_bound_header.Name = "lblProcess_values_chart_3_info_lower_bound_header"
        Me.lblProcess_values_chart_3_info_upper_bound_value.Name = "lblProcess_values_chart_3_info_upper_bound_value"
        Me.lblProcess_values_chart_3_info_upper_bound_header.Name = "lblProcess_values_chart_3_info_upper_bound_header"
        Me.lblProcess_values_chart_2_info_lower_bound_value.Name = "lblProcess_values_chart_2_info_lower_bound_value"
        Me.lblProcess_values_chart_2_info_lower_bound_header.Name = "lblProcess_values_chart_2_info_lower_bound_header"
        Me.lblProcess_values_chart_2_info_upper_bound_value.Name = "lblProcess_values_chart_2_info_upper_bound_value"
        Me.lblProcess_values_chart_2_info_upper_bound_header.Name = "lblProcess_values_chart_2_info_upper_bound_header"
        Me.lblProcess_values_chart_1_info_lower_bound_value.Name = "lblProcess_values_chart_1_info_lower_bound_value"
        Me.lblProcess_values_chart_1_info_lower_bound_header.Name = "lblProcess_values_chart_1_info_lower_bound_header"
        Me.lblProcess_values_chart_1_info_upper_bound_value.Name = "lblProcess_values_chart_1_info_upper_bound_value"
        Me.lblProcess_values_chart_1_info_upper_bound_header.Name = "lblProcess_values_chart_1_info_upper_bound_header"
        Me.tsbtnMachine_counter.Name = "tsbtnMachine_counter"
        Me.tsbtnMachine_counter_sep.Name = "tsbtnMachine_counter_sep"
        Me.gbpLegend_documents.Name = "gbpLegend_documents"
        Me.lblLegend_documents_part_revision.Name = "lblLegend_documents_part_revision"
        Me.lblLegend_documents_part_general.Name = "lblLegend_documents_part_general"
        Me.lblLegend_documents_op.Name = "lblLegend_documents_op"
        Me.lblLegend_documents_to.Name = "lblLegend_documents_to"
        Me.gbpSF71.Name = "gbpSF71"
        Me.txtSF71.Name = "txtSF71"
        Me.tsbtnShow_live_process_data.Name = "tsbtnShow_live_process_data"
        Me.tsbtnShow_live_process_data_sep.Name = "tsbtnShow_live_process_data_sep"
        Me.txtExternal_input.Name = "txtExternal_input"
        Me.btnPush_over_test.Name = "btnPush_over_test"
        Me.btnStart_order_by_search.Name = "btnStart_order_by_search"
        Me.tsbtnRegulate_process_values.Name = "tsbtnRegulate_process_values"
        Me.tsbtnRegulate_process_values_sep.Name = "tsbtnRegulate_process_values_sep"
        Me.dgvAll_running_orders.Name = "dgvAll_running_orders"
        Me.tsmiOverview_all_orders.Name = "tsmiOverview_all_orders"
        Me.btnOverview_all_running_orders_stop_all_orders.Name = "btnOverview_all_running_orders_stop_all_orders"
        Me.btnOverview_all_running_orders_stop_chosen_order.Name = "btnOverview_all_running_orders_stop_chosen_order"
        Me.gbpPDFViewer.Name = "gbpPDFViewer"
        Me.dxpPDF_viewer.Name = "dxpPDF_viewer"
        Me.lblStart_order_by_parts_wo.Name = "lblStart_order_by_parts_wo"
        Me.txtStart_order_by_parts_workorder.Name = "txtStart_order_by_parts_workorder"
        Me.btnStart_order_by_part_keyboard.Name = "btnStart_order_by_part_keyboard"
        Me.btnStop_reason_edit.Name = "btnStop_reason_edit"
        Me.btnStop_reason_edit_text.Name = "btnStop_reason_edit_text"
        Me.gpbDashboard.Name = "gpbDashboard"
        Me.lblDashboard_difference_qty_value.Name = "lblDashboard_difference_qty_value"
        Me.lblDashboard_difference_qty_header.Name = "lblDashboard_difference_qty_header"
        Me.lblDashboard_target_value_value.Name = "lblDashboard_target_value_value"
        Me.lblDashboard_target_value_header.Name = "lblDashboard_target_value_header"
        Me.lblDashboard_good_qty_header.Name = "lblDashboard_good_qty_header"
        Me.lblDashboard_good_qty_value.Name = "lblDashboard_good_qty_value"
        Me.lblDashboard_difference_time_value.Name = "lblDashboard_difference_time_value"
        Me.lblDashboard_difference_time_header.Name = "lblDashboard_difference_time_header"
        Me.pbDashboard_hide_me.Name = "pbDashboard_hide_me"
        Me.pbDashboard_trafficlight.Name = "pbDashboard_trafficlight"
        Me.pbSF88_show_dashboard.Name = "pbSF88_show_dashboard"
        Me.lblDashboard_last_update.Name = "lblDashboard_last_update"
        Me.gbpSF88_control.Name = "gbpSF88_control"
        Me.tsbtnInternal_activities.Name = "tsbtnInternal_activities"
        Me.tsbtnInternal_activities_sep.Name = "tsbtnInternal_activities_sep"
        Me.tsbtnSlidedisplay.Name = "tsbtnSlidedisplay"
        Me.tsbtnSlidedisplay_sep.Name = "tsbtnSlidedisplay_sep"
        Me.tabpInfo_page.Name = "tabpInfo_page"
        Me.lblLast_update.Name = "lblLast_update"
        Me.tlpeTouch_smartslide.Name = "tlpeTouch_smartslide"
        Me.lblSmart_slide_loading_data.Name = "lblSmart_slide_loading_data"
        Me.tsbtnInfo_page.Name = "tsbtnInfo_page"
        Me.tsbtnInfo_page_sep.Name = "tsbtnInfo_page_sep"
        Me.lblAlt_stopreason_group_lst_head.Name = "lblAlt_stopreason_group_lst_head"
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.tlpScrap_history_row_1.Name = "tlpScrap_history_row_1"
        Me.tlpScrap_history_row_4.Name = "tlpScrap_history_row_4"
        Me.tlpScrap_history_row_2.Name = "tlpScrap_history_row_2"
        Me.tlpScrap_history_row_14.Name = "tlpScrap_history_row_14"
        Me.tlpScrap_history_row_13.Name = "tlpScrap_history_row_13"
        Me.tlpScrap_history_row_12.Name = "tlpScrap_history_row_12"
        Me.tlpScrap_history_row_11.Name = "tlpScrap_history_row_11"
        Me.tlpScrap_history_row_10.Name = "tlpScrap_history_row_10"
        Me.tlpScrap_history_row_9.Name = "tlpScrap_history_row_9"
        Me.tlpScrap_history_row_8.Name = "tlpScrap_history_row_8"
        Me.tlpScrap_history_row_7.Name = "tlpScrap_history_row_7"
        Me.tlpScrap_history_row_6.Name = "tlpScrap_history_row_6"
        Me.tlpScrap_history_row_5.Name = "tlpScrap_history_row_5"
        Me.tlpScrap_history_row_3.Name = "tlpScrap_history_row_3"
        Me.tblpScrap_history_heading.Name = "tblpScrap_history_heading"
        Me.tlpStopreason_history_row_9.Name = "tlpStopreason_history_row_9"
        Me.tlpStopreason_history_row_8.Name = "tlpStopreason_history_row_8"
        Me.tlpStopreason_history_row_7.Name = "tlpStopreason_history_row_7"
        Me.tlpStopreason_history_row_6.Name = "tlpStopreason_history_row_6"
        Me.tlpStopreason_history_row_5.Name = "tlpStopreason_history_row_5"
        Me.tlpStopreason_history_row_4.Name = "tlpStopreason_history_row_4"
        Me.tlpStopreason_history_row_3.Name = "tlpStopreason_history_row_3"
        Me.tlpStopreason_history_row_2.Name = "tlpStopreason_history_row_2"
        Me.tlpStopreason_history_row_1.Name = "tlpStopreason_history_row_1"
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.tlpStopreason_history_row_14.Name = "tlpStopreason_history_row_14"
        Me.tlpStopreason_history_row_13.Name = "tlpStopreason_history_row_13"
        Me.tlpStopreason_history_row_12.Name = "tlpStopreason_history_row_12"
        Me.tlpStopreason_history_row_11.Name = "tlpStopreason_history_row_11"
        Me.tlpStopreason_history_row_10.Name = "tlpStopreason_history_row_10"
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.tlpOverview_row_11.Name = "tlpOverview_row_11"
        Me.tlpOverview_row_10.Name = "tlpOverview_row_10"
        Me.tlpOverview_row_9.Name = "tlpOverview_row_9"
        Me.tlpOverview_row_8.Name = "tlpOverview_row_8"
        Me.tlpOverview_row_7.Name = "tlpOverview_row_7"
        Me.tlpOverview_row_6.Name = "tlpOverview_row_6"
        Me.tlpOverview_row_5.Name = "tlpOverview_row_5"
        Me.tlpOverview_row_4.Name = "tlpOverview_row_4"
        Me.tlpOverview_row_3.Name = "tlpOverview_row_3"
        Me.tlpOverview_row_2.Name = "tlpOverview_row_2"
        Me.tlpOverview_row_1.Name = "tlpOverview_row_1"
        Me.tlpOverview_row_12.Name = "tlpOverview_row_12"
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.tlpMaterial.Name = "tlpMaterial"
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.tlpPlanned_order_heading.Name = "tlpPlanned_order_heading"
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.tlpPlanned_order_row_5.Name = "tlpPlanned_order_row_5"
        Me.tlpPlanned_order_row_4.Name = "tlpPlanned_order_row_4"
        Me.tlpPlanned_order_row_3.Name = "tlpPlanned_order_row_3"
        Me.tlpPlanned_order_row_2.Name = "tlpPlanned_order_row_2"
        Me.tlpPlanned_order_row_1.Name = "tlpPlanned_order_row_1"
        Me.tlpRunning_order_header.Name = "tlpRunning_order_header"
        Me.tlpRunning_orders_row_2.Name = "tlpRunning_orders_row_2"
        Me.tlpRunning_orders_row_1.Name = "tlpRunning_orders_row_1"
        Me.tlpProduction_order_header_2.Name = "tlpProduction_order_header_2"
        Me.tlpProduction_order_header_1.Name = "tlpProduction_order_header_1"
        Me.tsbtnSF98.Name = "tsbtnSF98"
        Me.tsbtnSF98_sep.Name = "tsbtnSF98_sep"
        Me.tabpSF99_planned_orders.Name = "tabpSF99_planned_orders"
        Me.btnSF99_report_scrap.Name = "btnSF99_report_scrap"
        Me.btnSF99_column_settings.Name = "btnSF99_column_settings"
        Me.gpbSF99_planned_orders_header.Name = "gpbSF99_planned_orders_header"
        Me.GroupBox15.Name = "GroupBox15"
        Me.PictureBox9.Name = "PictureBox9"
        Me.Label2.Name = "Label2"
        Me.pbSF99_planned_order_header_pic.Name = "pbSF99_planned_order_header_pic"
        Me.lblSF99_planned_orders_header.Name = "lblSF99_planned_orders_header"
        Me.btnSF99_reload_planned_orders.Name = "btnSF99_reload_planned_orders"
        Me.btnSF99_scroll_bottom.Name = "btnSF99_scroll_bottom"
        Me.pnlStop_reason10.Name = "pnlStop_reason10"
        Me.lblStop_reason_hst_stop_reason10.Name = "lblStop_reason_hst_stop_reason10"
        Me.lblStop_reason_hst_time10.Name = "lblStop_reason_hst_time10"
        Me.lblStop_reason_hst_stopp10.Name = "lblStop_reason_hst_stopp10"
        Me.lblStop_reason_hst_start10.Name = "lblStop_reason_hst_start10"
        Me.tabpChange_printer.Name = "tabpChange_printer"
        Me.gpbPrint_list_head.Name = "gpbPrint_list_head"
        Me.picChange_printer.Name = "picChange_printer"
        Me.lblChange_printer.Name = "lblChange_printer"
        Me.lstPrinters.Name = "lstPrinters"
        Me.btnChange_printer_tab_green.Name = "btnChange_printer_tab_green"
        Me.btnChange_printer.Name = "btnChange_printer"
        Me.tabpStatistics_stop_reason.Name = "tabpStatistics_stop_reason"
        Me.chStop_reason.Name = "chStop_reason"
        Me.gpbStatistics_stop_reason_head.Name = "gpbStatistics_stop_reason_head"
        Me.picStatistics_stop_reason.Name = "picStatistics_stop_reason"
        Me.lblStat_stop_reason.Name = "lblStat_stop_reason"
        Me.pnlScrap_history14.Name = "pnlScrap_history14"
        Me.lblScrap_history_no14.Name = "lblScrap_history_no14"
        Me.lblScrap_history_reason14.Name = "lblScrap_history_reason14"
        Me.lblScrap_history_time14.Name = "lblScrap_history_time14"
        Me.lblScrap_history_part_no14.Name = "lblScrap_history_part_no14"
        Me.lblScrap_history_work_order_no14.Name = "lblScrap_history_work_order_no14"
        Me.pnlScrap_history13.Name = "pnlScrap_history13"
        Me.lblScrap_history_no13.Name = "lblScrap_history_no13"
        Me.lblScrap_history_reason13.Name = "lblScrap_history_reason13"
        Me.lblScrap_history_time13.Name = "lblScrap_history_time13"
        Me.lblScrap_history_part_no13.Name = "lblScrap_history_part_no13"
        Me.lblScrap_history_work_order_no13.Name = "lblScrap_history_work_order_no13"
        Me.pnlScrap_history12.Name = "pnlScrap_history12"
        Me.lblScrap_history_no12.Name = "lblScrap_history_no12"
        Me.lblScrap_history_reason12.Name = "lblScrap_history_reason12"
        Me.lblScrap_history_time12.Name = "lblScrap_history_time12"
        Me.lblScrap_history_part_no12.Name = "lblScrap_history_part_no12"
        Me.lblScrap_history_work_order_no12.Name = "lblScrap_history_work_order_no12"
        Me.pnlScrap_history11.Name = "pnlScrap_history11"
        Me.lblScrap_history_no11.Name = "lblScrap_history_no11"
        Me.lblScrap_history_reason11.Name = "lblScrap_history_reason11"
        Me.lblScrap_history_time11.Name = "lblScrap_history_time11"
        Me.lblScrap_history_part_no11.Name = "lblScrap_history_part_no11"
        Me.lblScrap_history_work_order_no11.Name = "lblScrap_history_work_order_no11"
        Me.pnlStop_reason12.Name = "pnlStop_reason12"
        Me.pnlStop_reason13.Name = "pnlStop_reason13"
        Me.lblStop_reason_hst_stop_reason13.Name = "lblStop_reason_hst_stop_reason13"
        Me.lblStop_reason_hst_time13.Name = "lblStop_reason_hst_time13"
        Me.lblStop_reason_hst_stopp13.Name = "lblStop_reason_hst_stopp13"
        Me.lblStop_reason_hst_start13.Name = "lblStop_reason_hst_start13"
        Me.lblStop_reason_hst_stop_reason12.Name = "lblStop_reason_hst_stop_reason12"
        Me.lblStop_reason_hst_time12.Name = "lblStop_reason_hst_time12"
        Me.lblStop_reason_hst_stopp12.Name = "lblStop_reason_hst_stopp12"
        Me.lblStop_reason_hst_start12.Name = "lblStop_reason_hst_start12"
        Me.btnSF99_scroll_down.Name = "btnSF99_scroll_down"
        Me.btnSF99_scroll_top.Name = "btnSF99_scroll_top"
        Me.btnSF99_scroll_up.Name = "btnSF99_scroll_up"
        Me.btnSF99_font_size.Name = "btnSF99_font_size"
        Me.btnSF99_rightmost_cell.Name = "btnSF99_rightmost_cell"
        Me.btnSF99_single_step_right.Name = "btnSF99_single_step_right"
        Me.btnSF99_single_step_left.Name = "btnSF99_single_step_left"
        Me.btnSF99_leftmost_cell.Name = "btnSF99_leftmost_cell"
        Me.tsmiSF99_planned_orders.Name = "tsmiSF99_planned_orders"
        Me.tsmiSF99_planned_orders_sep.Name = "tsmiSF99_planned_orders_sep"
        Me.other_menu_show_wo_text.Name = "other_menu_show_wo_text"
        Me.tsbtnCreate_activity.Name = "tsbtnCreate_activity"
        Me.tsbtnCreate_activity_sep.Name = "tsbtnCreate_activity_sep"
        Me.txtPallet_flag_good_qty_3.Name = "txtPallet_flag_good_qty_3"
        Me.txtPallet_flag_good_qty_2.Name = "txtPallet_flag_good_qty_2"
        Me.txtPallet_flag_scrap_qty_3.Name = "txtPallet_flag_scrap_qty_3"
        Me.txtPallet_flag_scrap_qty_2.Name = "txtPallet_flag_scrap_qty_2"
        Me.txtPallet_flag_prod_qty_3.Name = "txtPallet_flag_prod_qty_3"
        Me.txtPallet_flag_prod_qty_2.Name = "txtPallet_flag_prod_qty_2"
        Me.btnOrder_material.Name = "btnOrder_material"
        Me.tabpSF114.Name = "tabpSF114"
        Me.tsbtnSF114.Name = "tsbtnSF114"
        Me.tsbtnSF114_sep.Name = "tsbtnSF114_sep"
        Me.gpbSF114_block_info.Name = "gpbSF114_block_info"
        Me.gpbSF114_alarms.Name = "gpbSF114_alarms"
        Me.lblSF114_current_alarm.Name = "lblSF114_current_alarm"
        Me.lblSF114_previous_alarm_header.Name = "lblSF114_previous_alarm_header"
        Me.lblSF114_current_alarm_header.Name = "lblSF114_current_alarm_header"
        Me.gpbSF114_running_orders.Name = "gpbSF114_running_orders"
        Me.lblSF114_percent_ready.Name = "lblSF114_percent_ready"
        Me.pgbSF114_percent_ready.Name = "pgbSF114_percent_ready"
        Me.lblSF114_running_orders_marker.Name = "lblSF114_running_orders_marker"
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.lblSF114_real_cycle_time_header.Name = "lblSF114_real_cycle_time_header"
        Me.lblSF114_real_cycle_time_header_value.Name = "lblSF114_real_cycle_time_header_value"
        Me.lblSF114_cycle_time_guideline_value_header.Name = "lblSF114_cycle_time_guideline_value_header"
        Me.lblSF114_cycle_time_guideline_value_value.Name = "lblSF114_cycle_time_guideline_value_value"
        Me.lblSF114_scrap_header.Name = "lblSF114_scrap_header"
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.lblSF114_block_heading.Name = "lblSF114_block_heading"
        Me.lblSF114_machine_heading.Name = "lblSF114_machine_heading"
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.lblSF114_scrap_machine_target_percent_value.Name = "lblSF114_scrap_machine_target_percent_value"
        Me.lblSF114_scrap_machine_1_hour_value.Name = "lblSF114_scrap_machine_1_hour_value"
        Me.lblSF114_scrap_machine_8_hour_value.Name = "lblSF114_scrap_machine_8_hour_value"
        Me.lblSF114_scrap_machine_24_hour_value.Name = "lblSF114_scrap_machine_24_hour_value"
        Me.lblSF114_scrap_block_24_hour_value.Name = "lblSF114_scrap_block_24_hour_value"
        Me.lblSF114_scrap_block_target_percent_value.Name = "lblSF114_scrap_block_target_percent_value"
        Me.lblSF114_scrap_block_8_hour_value.Name = "lblSF114_scrap_block_8_hour_value"
        Me.lblSF114_scrap_block_1_hour_value.Name = "lblSF114_scrap_block_1_hour_value"
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.lblSF114_scrap_block_24_hour_header.Name = "lblSF114_scrap_block_24_hour_header"
        Me.lblSF114_scrap_machine_24_hour_header.Name = "lblSF114_scrap_machine_24_hour_header"
        Me.lblSF114_scrap_block_8_hour_header.Name = "lblSF114_scrap_block_8_hour_header"
        Me.lblSF114_scrap_machine_target_percent_header.Name = "lblSF114_scrap_machine_target_percent_header"
        Me.lblSF114_scrap_block_1_hour_header.Name = "lblSF114_scrap_block_1_hour_header"
        Me.lblSF114_scrap_machine_8_hour_header.Name = "lblSF114_scrap_machine_8_hour_header"
        Me.lblSF114_scrap_block_target_percent_header.Name = "lblSF114_scrap_block_target_percent_header"
        Me.lblSF114_scrap_machine_1_hour_header.Name = "lblSF114_scrap_machine_1_hour_header"
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.lblSF114_oee_target_machine_percent_value.Name = "lblSF114_oee_target_machine_percent_value"
        Me.lblSF114_oee_machine_1_hour_value.Name = "lblSF114_oee_machine_1_hour_value"
        Me.lblSF114_oee_machine_8_hour_value.Name = "lblSF114_oee_machine_8_hour_value"
        Me.lblSF114_oee_machine_24_hour_value.Name = "lblSF114_oee_machine_24_hour_value"
        Me.lblSF114_oee_block_24_hour_value.Name = "lblSF114_oee_block_24_hour_value"
        Me.lblSF114_oee_target_block_percent_value.Name = "lblSF114_oee_target_block_percent_value"
        Me.lblSF114_oee_block_8_hour_value.Name = "lblSF114_oee_block_8_hour_value"
        Me.lblSF114_oee_block_1_hour_value.Name = "lblSF114_oee_block_1_hour_value"
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.lblSF114_oee_block_24_hour_header.Name = "lblSF114_oee_block_24_hour_header"
        Me.lblSF114_oee_machine_24_hour_header.Name = "lblSF114_oee_machine_24_hour_header"
        Me.lblSF114_oee_block_8_hour_header.Name = "lblSF114_oee_block_8_hour_header"
        Me.lblSF114_oee_machine_target_percent_header.Name = "lblSF114_oee_machine_target_percent_header"
        Me.lblSF114_oee_block_1_hour_header.Name = "lblSF114_oee_block_1_hour_header"
        Me.lblSF114_oee_machine_8_hour_header.Name = "lblSF114_oee_machine_8_hour_header"
        Me.lblSF114_oee_target_block_percent_header.Name = "lblSF114_oee_target_block_percent_header"
        Me.lblSF114_oee_machine_1_hour_header.Name = "lblSF114_oee_machine_1_hour_header"
        Me.gpbSF114_header.Name = "gpbSF114_header"
        Me.PictureBox10.Name = "PictureBox10"
        Me.lblSF114_main_header.Name = "lblSF114_main_header"
        Me.tlpSF114_alarms.Name = "tlpSF114_alarms"
        Me.tsbtnSF120.Name = "tsbtnSF120"
        Me.tsbtn120_sep.Name = "tsbtn120_sep"
        Me.tsbtnSF121.Name = "tsbtnSF121"
        Me.tsbtnSF121_sep.Name = "tsbtnSF121_sep"
        Me.lblSF114_calculated_ready_value.Name = "lblSF114_calculated_ready_value"
        Me.lblSF114_calculated_ready_heading.Name = "lblSF114_calculated_ready_heading"
        Me.lblSF114_planned_ready_value.Name = "lblSF114_planned_ready_value"
        Me.lblSF114_planned_ready_heading.Name = "lblSF114_planned_ready_heading"
        Me.tsbtnSF123.Name = "tsbtnSF123"
        Me.tsbtnSF123_sep.Name = "tsbtnSF123_sep"
        Me.tlpReport_scrap_save_and_save_previous.Name = "tlpReport_scrap_save_and_save_previous"
        Me.btnStopreason_group_helptext.Name = "btnStopreason_group_helptext"
        Me.gpbSF129.Name = "gpbSF129"
        Me.lblSF129_text.Name = "lblSF129_text"
        Me.btnSF129_hide.Name = "btnSF129_hide"
        Me.btnSF129_config.Name = "btnSF129_config"
        Me.tsbtnSF132.Name = "tsbtnSF132"
        Me.tsbtnSF132_sep.Name = "tsbtnSF132_sep"
        Me.tsbtn133.Name = "tsbtn133"
        Me.tsbtnSF133_sep.Name = "tsbtnSF133_sep"
        Me.vwSF137.Name = "vwSF137"
        Me.tsbtnSF138_1.Name = "tsbtnSF138_1"
        Me.tsbtnSF138_1_sep.Name = "tsbtnSF138_1_sep"
        Me.tsbtnSF138_2.Name = "tsbtnSF138_2"
        Me.tsbtnSF138_2_sep.Name = "tsbtnSF138_2_sep"
        Me.tsbtnSF138_3.Name = "tsbtnSF138_3"
        Me.tsbtnSF138_3_sep.Name = "tsbtnSF138_3_sep"
        Me.tsbtnSF138_4.Name = "tsbtnSF138_4"
        Me.tsbtnSF138_4_sep.Name = "tsbtnSF138_4_sep"
        Me.tsbtnSF138_5.Name = "tsbtnSF138_5"
        Me.tsbtnSF138_5_sep.Name = "tsbtnSF138_5_sep"
        Me.btnPallet_flag_dates.Name = "btnPallet_flag_dates"
        Me.tsbtnActivity_list.Name = "tsbtnActivity_list"
        Me.tsbtnActivity_list_sep.Name = "tsbtnActivity_list_sep"
        Me.tsbtnSF144.Name = "tsbtnSF144"
        Me.tsbtnShow_tool_list.Name = "tsbtnShow_tool_list"
        Me.txtLogin_alternative_webservice.Name = "txtLogin_alternative_webservice"
        Me.lblLogin_alternative_webservice.Name = "lblLogin_alternative_webservice"
        Me.gpbRunning_orders.Name = "gpbRunning_orders"
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.tabpHistorical_orders.Name = "tabpHistorical_orders"
        Me.btnCancel_rem_qty.Name = "btnCancel_rem_qty"
        Me.tlpHistorical_orders.Name = "tlpHistorical_orders"
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox16.Name = "GroupBox16"
        Me.PictureBox11.Name = "PictureBox11"
        Me.Label3.Name = "Label3"
        Me.PictureBox12.Name = "PictureBox12"
        Me.lblHistorical_orders_header.Name = "lblHistorical_orders_header"
        Me.lblReport_scrap_wo.Name = "lblReport_scrap_wo"
        Me.btnMaterial_cancel_rem_qty.Name = "btnMaterial_cancel_rem_qty"
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.tlpSF129.Name = "tlpSF129"
        Me.chkExtended_logging_enabled.Name = "chkExtended_logging_enabled"
        Me.tsbtnProcess_data_live.Name = "tsbtnProcess_data_live"
        Me.tsbtnProcess_data_live_sep.Name = "tsbtnProcess_data_live_sep"
        Me.lblPlan_finished_SF152_5.Name = "lblPlan_finished_SF152_5"
        Me.lblPlan_finished_SF152_4.Name = "lblPlan_finished_SF152_4"
        Me.lblPlan_finished_SF152_3.Name = "lblPlan_finished_SF152_3"
        Me.lblPlan_finished_SF152_2.Name = "lblPlan_finished_SF152_2"
        Me.lblPlan_finished_SF152_1.Name = "lblPlan_finished_SF152_1"
        Me.btnLogin_save_backup_serverlist.Name = "btnLogin_save_backup_serverlist"
        Me.lblLogin_backup_ws_servers.Name = "lblLogin_backup_ws_servers"
        Me.txtLogin_backup_ws_servers.Name = "txtLogin_backup_ws_servers"
        Me.other_menu_SF153_machine.Name = "other_menu_SF153_machine"
        Me.other_menu_SF153_part.Name = "other_menu_SF153_part"
        Me.btnSF8_test.Name = "btnSF8_test"
        Me.tlpStopreason_history_bottom.Name = "tlpStopreason_history_bottom"
        Me.btnStopreason_hst_24h.Name = "btnStopreason_hst_24h"
        Me.btnStopreason_hst_shift_minus_one.Name = "btnStopreason_hst_shift_minus_one"
        Me.btnStopreason_hst_current_shift.Name = "btnStopreason_hst_current_shift"
        Me.chkbtnStat_stop_reason_pareto.Name = "chkbtnStat_stop_reason_pareto"
        Me.other_menu_SF17.Name = "other_menu_SF17"
        Me.other_menu_SF176_exceptions_calendar.Name = "other_menu_SF176_exceptions_calendar"
        Me.other_menu_SF175.Name = "other_menu_SF175"
        Me.picScrap_history_text6.Name = "picScrap_history_text6"
        Me.picScrap_history_text5.Name = "picScrap_history_text5"
        Me.picScrap_history_text2.Name = "picScrap_history_text2"
        Me.GroupBox17.Name = "GroupBox17"
        Me.txtStart_orders_by_parts_SF180_cycle_factor.Name = "txtStart_orders_by_parts_SF180_cycle_factor"
        Me.lblStart_orders_by_parts_SF180_cycle_factor.Name = "lblStart_orders_by_parts_SF180_cycle_factor"
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.pbSF174_2.Name = "pbSF174_2"
        Me.pbSF174_1.Name = "pbSF174_1"
        Me.other_menu_SF184.Name = "other_menu_SF184"
        Me.btnCacnel_cancellation.Name = "btnCacnel_cancellation"
        Me.pbSF196_running_man.Name = "pbSF196_running_man"
        Me.pbSF196_checked_flag.Name = "pbSF196_checked_flag"
        Me.btnChange_printer_tab_red.Name = "btnChange_printer_tab_red"
        Me.tsbtnResume_setup.Name = "tsbtnResume_setup"
        Me.tsbtnResume_setup_sep.Name = "tsbtnResume_setup_sep"
        Me.btnStart_order_by_search_RO.Name = "btnStart_order_by_search_RO"
        Me.tlpRunning_orders_head.Name = "tlpRunning_orders_head"
        Me.gbpRO_TAK.Name = "gbpRO_TAK"
        Me.gbpRO_SUO.Name = "gbpRO_SUO"
        Me.gbpRunning_orders_stop_reason.Name = "gbpRunning_orders_stop_reason"
        Me.tsbtnSF213.Name = "tsbtnSF213"
        Me.tsbtnSF213_sep.Name = "tsbtnSF213_sep"
        Me.btnRO_setup.Name = "btnRO_setup"
        Me.gpbRO_resource_status.Name = "gpbRO_resource_status"
        Me.gpbRO_status_machine_grouping.Name = "gpbRO_status_machine_grouping"
        Me.btnRO_resource_status_stopped.Name = "btnRO_resource_status_stopped"
        Me.btnRO_resource_status_uncoded_stops.Name = "btnRO_resource_status_uncoded_stops"
        Me.btnRO_resource_status_running.Name = "btnRO_resource_status_running"
        Me.gpbRO_resource.Name = "gpbRO_resource"
        Me.btnRO_resource_status_current_machine.Name = "btnRO_resource_status_current_machine"
        Me.lblRO_last_stop_reason.Name = "lblRO_last_stop_reason"
        Me.lblRO_SuO.Name = "lblRO_SuO"
        Me.lblRO_TAK.Name = "lblRO_TAK"
        Me.btnSF217_add_qty.Name = "btnSF217_add_qty"
        Me.btnSF217_subtract_qty.Name = "btnSF217_subtract_qty"
        Me.tsbtnPerformance_deviations.Name = "tsbtnPerformance_deviations"
        Me.tsbtnPerformance_deviations_sep.Name = "tsbtnPerformance_deviations_sep"
        Me.lblLegend_documents_man_doc.Name = "lblLegend_documents_man_doc"
        Me.btnSF220.Name = "btnSF220"
        Me.btnPallet_flag_change_printer.Name = "btnPallet_flag_change_printer"
        Me.tsbtnQuick_reports.Name = "tsbtnQuick_reports"
        Me.tsddbtnMachine_note.Name = "tsddbtnMachine_note"
        Me.tsmiMachine_note1.Name = "tsmiMachine_note1"
        Me.tsmiMachine_note2.Name = "tsmiMachine_note2"
        Me.tsmiMachine_note3.Name = "tsmiMachine_note3"
        Me.tsmiMachine_note4.Name = "tsmiMachine_note4"
        Me.tsmiMachine_note5.Name = "tsmiMachine_note5"
        Me.tsddbtnMachine_note_sep.Name = "tsddbtnMachine_note_sep"
        Me.tlpSF238.Name = "tlpSF238"
        Me.tsbtnSF241.Name = "tsbtnSF241"
        Me.tsbtnSF241_sep.Name = "tsbtnSF241_sep"
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.lblWS_status.Name = "lblWS_status"
        Me.btnPrint_SF90_pallet_flag.Name = "btnPrint_SF90_pallet_flag"
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.btnHide_short_stops.Name = "btnHide_short_stops"
        Me.chkGold_part.Name = "chkGold_part"
        Me.btnSF247_pallet_flag.Name = "btnSF247_pallet_flag"
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.tsbtnSF259_material_receipt.Name = "tsbtnSF259_material_receipt"
        Me.tsbtnSF259_material_receipt_sep.Name = "tsbtnSF259_material_receipt_sep"
        Me.tsbtnLanguage.Name = "tsbtnLanguage"
        Me.btnStopreason_group_choice_and_text.Name = "btnStopreason_group_choice_and_text"
        Me.tabpAlternative_startpage.Name = "tabpAlternative_startpage"
        Me.tsbtnSF270.Name = "tsbtnSF270"
        Me.tsbtnSF270_sep.Name = "tsbtnSF270_sep"
        Me.tsmiChange_manning.Name = "tsmiChange_manning"
        Me.tsmiChange_manning_sep.Name = "tsmiChange_manning_sep"
        Me.tsbtnSF275.Name = "tsbtnSF275"
        Me.tsbtnSF275_sep.Name = "tsbtnSF275_sep"
        Me.tsbtnSF283.Name = "tsbtnSF283"
        Me.tsbtnSF283_sep.Name = "tsbtnSF283_sep"
        Me.tsbtnSF285_pallet_flag.Name = "tsbtnSF285_pallet_flag"
        Me.tsbtnSF285_pallet_flag_sep.Name = "tsbtnSF285_pallet_flag_sep"
        Me.tsmiSF291.Name = "tsmiSF291"
        Me.print_menu_Reprint_pallet_flag.Name = "print_menu_Reprint_pallet_flag"
        Me.lblLegend_documents_pg_doc.Name = "lblLegend_documents_pg_doc"
        Me.tsbtnSF307.Name = "tsbtnSF307"
        Me.tsbtnSF307_sep.Name = "tsbtnSF307_sep"
        Me.tabpMachine_list.Name = "tabpMachine_list"
        Me.gpbMachine_list.Name = "gpbMachine_list"
        Me.picMachine_list.Name = "picMachine_list"
        Me.lblMachine_list.Name = "lblMachine_list"
        Me.btnMachine_Abort.Name = "btnMachine_Abort"
        Me.btnSave_machine.Name = "btnSave_machine"
        Me.lblMachine_list_info.Name = "lblMachine_list_info"
        Me.lstMachines.Name = "lstMachines"
        Me.lblPO_config_info.Name = "lblPO_config_info"
        Me.lblSF322_po_planned_setup_time_row_5.Name = "lblSF322_po_planned_setup_time_row_5"
        Me.lblSF322_po_planned_setup_time_row_4.Name = "lblSF322_po_planned_setup_time_row_4"
        Me.lblSF322_po_planned_setup_time_row_3.Name = "lblSF322_po_planned_setup_time_row_3"
        Me.lblSF322_po_planned_setup_time_row_2.Name = "lblSF322_po_planned_setup_time_row_2"
        Me.lblSF322_po_planned_setup_time_row_1.Name = "lblSF322_po_planned_setup_time_row_1"
        Me.lblRO_config_info.Name = "lblRO_config_info"
        Me.lblSF322_ro_consumed_setup_time_row_2.Name = "lblSF322_ro_consumed_setup_time_row_2"
        Me.lblSF322_ro_consumed_setup_time_row_1.Name = "lblSF322_ro_consumed_setup_time_row_1"
        Me.tsbtnSF336.Name = "tsbtnSF336"
        Me.tsbtnSF336_sep.Name = "tsbtnSF336_sep"
        Me.btnIA_blocking_first_piece_approval.Name = "btnIA_blocking_first_piece_approval"
        Me.tlpFirst_piece_control.Name = "tlpFirst_piece_control"
        Me.pbHD1.Name = "pbHD1"
        Me.pbHD12.Name = "pbHD12"
        Me.pbHD11.Name = "pbHD11"
        Me.pbHD10.Name = "pbHD10"
        Me.pbHD9.Name = "pbHD9"
        Me.pbHD8.Name = "pbHD8"
        Me.pbHD7.Name = "pbHD7"
        Me.pbHD6.Name = "pbHD6"
        Me.pbHD5.Name = "pbHD5"
        Me.pbHD4.Name = "pbHD4"
        Me.pbHD3.Name = "pbHD3"
        Me.pbHD2.Name = "pbHD2"
        Me.p_ZTHD_3.Name = "p_ZTHD_3"
        Me.p_ZTHD_2.Name = "p_ZTHD_2"
        Me.p_ZTHD_1.Name = "p_ZTHD_1"
        Me.p_ZTHD_5.Name = "p_ZTHD_5"
        Me.p_ZTHD_4.Name = "p_ZTHD_4"
        Me.tsmiSF374.Name = "tsmiSF374"
        Me.tsmiSF367_pallet_flag.Name = "tsmiSF367_pallet_flag"
        Me.tsmiSF429.Name = "tsmiSF429"
        Me.print_menu_show_operation.Name = "print_menu_show_operation"
        Me.tabeTouch.Name = "tabeTouch"
        Me.tabpOrder.Name = "tabpOrder"
        Me.tabpSettings.Name = "tabpSettings"
        Me.gpbOrder_running_torder.Name = "gpbOrder_running_torder"
        Me.gpbOrder_coming_torders.Name = "gpbOrder_coming_torders"
        Me.btnLogin.Name = "btnLogin"
        Me.lblOrder_running_torder.Name = "lblOrder_running_torder"
        Me.lblOrder_running_part.Name = "lblOrder_running_part"
        Me.lblOrder_running_plan.Name = "lblOrder_running_plan"
        Me.lblOrder_running_prod.Name = "lblOrder_running_prod"
        Me.lblOrder_running_scrap.Name = "lblOrder_running_scrap"
        Me.lblOrder_running_rest.Name = "lblOrder_running_rest"
        Me.lblOrder_coming_plan.Name = "lblOrder_coming_plan"
        Me.lblOrder_coming_part.Name = "lblOrder_coming_part"
        Me.lblOrder_coming_torder.Name = "lblOrder_coming_torder"
        Me.lblOrder_coming_plan_start.Name = "lblOrder_coming_plan_start"
        Me.gbpOrder_machine_status.Name = "gbpOrder_machine_status"
        Me.gpbOrder_stop_reason.Name = "gpbOrder_stop_reason"
        Me.last_stop_reason.Name = "last_stop_reason"
        Me.gpbOrder_number_today.Name = "gpbOrder_number_today"
        Me.gpbOrder_Muo.Name = "gpbOrder_Muo"
        Me.ro_Panel1.Name = "ro_Panel1"
        Me.ro_panel2.Name = "ro_panel2"
        Me.po_panel5.Name = "po_panel5"
        Me.po_Panel4.Name = "po_Panel4"
        Me.po_Panel3.Name = "po_Panel3"
        Me.po_Panel2.Name = "po_Panel2"
        Me.po_panel1.Name = "po_panel1"
        Me.p_today.Name = "p_today"
        Me.p_plan_start_1.Name = "p_plan_start_1"
        Me.p_plan_start_3.Name = "p_plan_start_3"
        Me.p_plan_start_5.Name = "p_plan_start_5"
        Me.lblOrder_coming_goods.Name = "lblOrder_coming_goods"
        Me.lblPlan_goods1.Name = "lblPlan_goods1"
        Me.lblPlan_goods5.Name = "lblPlan_goods5"
        Me.order_down.Name = "order_down"
        Me.order_up.Name = "order_up"
        Me.p_porder_1.Name = "p_porder_1"
        Me.p_partno_1.Name = "p_partno_1"
        Me.p_planqty_1.Name = "p_planqty_1"
        Me.p_porder_2.Name = "p_porder_2"
        Me.p_partno_2.Name = "p_partno_2"
        Me.p_planqty_2.Name = "p_planqty_2"
        Me.p_plan_start_2.Name = "p_plan_start_2"
        Me.lblPlan_goods2.Name = "lblPlan_goods2"
        Me.p_planqty_3.Name = "p_planqty_3"
        Me.p_porder_3.Name = "p_porder_3"
        Me.p_partno_3.Name = "p_partno_3"
        Me.lblPlan_goods3.Name = "lblPlan_goods3"
        Me.p_planqty_5.Name = "p_planqty_5"
        Me.p_porder_5.Name = "p_porder_5"
        Me.p_partno_5.Name = "p_partno_5"
        Me.r_remainingqty_1.Name = "r_remainingqty_1"
        Me.r_scrapqty_1.Name = "r_scrapqty_1"
        Me.r_runqty_1.Name = "r_runqty_1"
        Me.r_planqty_1.Name = "r_planqty_1"
        Me.r_porder_1.Name = "r_porder_1"
        Me.r_partno_1.Name = "r_partno_1"
        Me.r_remainingqty_2.Name = "r_remainingqty_2"
        Me.r_scrapqty_2.Name = "r_scrapqty_2"
        Me.r_runqty_2.Name = "r_runqty_2"
        Me.r_planqty_2.Name = "r_planqty_2"
        Me.r_partno_2.Name = "r_partno_2"
        Me.r_porder_2.Name = "r_porder_2"
        Me.start_torder.Name = "start_torder"
        Me.stop_torder.Name = "stop_torder"
        Me.lbl_m_order.Name = "lbl_m_order"
        Me.lblRun_goods1.Name = "lblRun_goods1"
        Me.lblRun_goods2.Name = "lblRun_goods2"
        Me.pnlStop_reason11.Name = "pnlStop_reason11"
        Me.lblStop_reason_hst_stop_reason11.Name = "lblStop_reason_hst_stop_reason11"
        Me.lblStop_reason_hst_time11.Name = "lblStop_reason_hst_time11"
        Me.lblStop_reason_hst_stopp11.Name = "lblStop_reason_hst_stopp11"
        Me.lblStop_reason_hst_start11.Name = "lblStop_reason_hst_start11"
        Me.pnlStop_reason14.Name = "pnlStop_reason14"
        Me.lblStop_reason_hst_stop_reason14.Name = "lblStop_reason_hst_stop_reason14"
        Me.lblStop_reason_hst_time14.Name = "lblStop_reason_hst_time14"
        Me.lblStop_reason_hst_stopp14.Name = "lblStop_reason_hst_stopp14"
        Me.lblStop_reason_hst_start14.Name = "lblStop_reason_hst_start14"
        Me.btnStat_stop_reason_today.Name = "btnStat_stop_reason_today"
        Me.btnStat_stop_reason_365.Name = "btnStat_stop_reason_365"
        Me.btnStat_stop_reason_90.Name = "btnStat_stop_reason_90"
        Me.btnStat_stop_reason_30.Name = "btnStat_stop_reason_30"
        Me.btnStat_stop_reason_7d.Name = "btnStat_stop_reason_7d"
        Me.btnStat_stop_reason_24h.Name = "btnStat_stop_reason_24h"
        Me.btnStat_stop_reason_60.Name = "btnStat_stop_reason_60"
        Me.btnStat_stop_reason_order.Name = "btnStat_stop_reason_order"
        Me.gpbOrder_machine_eff.Name = "gpbOrder_machine_eff"
        Me.gbpDepartment.Name = "gbpDepartment"
        Me.gbpMachine_id.Name = "gbpMachine_id"
        Me.btnMachine_s.Name = "btnMachine_s"
        Me.btnMachine_suo.Name = "btnMachine_suo"
        Me.btnMachine_running.Name = "btnMachine_running"
        Me.m_status_sign.Name = "m_status_sign"
        Me.gpbOrder_ready.Name = "gpbOrder_ready"
        Me.lbl_calc_order_ready.Name = "lbl_calc_order_ready"
        Me.gpbOrder_rest_time.Name = "gpbOrder_rest_time"
        Me.lbl_rem_time_order.Name = "lbl_rem_time_order"
        Me.gpbOrder_suo.Name = "gpbOrder_suo"
        Me.lblSuo.Name = "lblSuo"
        Me.gpbOrder_stop_today.Name = "gpbOrder_stop_today"
        Me.lbl_stop_today.Name = "lbl_stop_today"
        Me.gpbOrder_prod_order.Name = "gpbOrder_prod_order"
        Me.lbl_prod_qty_order.Name = "lbl_prod_qty_order"
        Me.gpbOrder_real_ctime.Name = "gpbOrder_real_ctime"
        Me.tabpPrint.Name = "tabpPrint"
        Me.lbl_real_cycle.Name = "lbl_real_cycle"
        Me.gpbOrder_plan_ctime.Name = "gpbOrder_plan_ctime"
        Me.lblPlan_ctime.Name = "lblPlan_ctime"
        Me.statistics_sep.Name = "statistics_sep"
        Me.overview_menu.Name = "overview_menu"
        Me.overview_sep.Name = "overview_sep"
        Me.activities_menu.Name = "activities_menu"
        Me.tabpOverview.Name = "tabpOverview"
        Me.gpbOverview_head.Name = "gpbOverview_head"
        Me.picOverview.Name = "picOverview"
        Me.lblOverview.Name = "lblOverview"
        Me.tabpActivities.Name = "tabpActivities"
        Me.gpbActivities_head.Name = "gpbActivities_head"
        Me.picActivities.Name = "picActivities"
        Me.lblActivities.Name = "lblActivities"
        Me.btnOverview_select_machine.Name = "btnOverview_select_machine"
        Me.btnOverview_3.Name = "btnOverview_3"
        Me.btnOverview_1.Name = "btnOverview_1"
        Me.btnOverview_cat.Name = "btnOverview_cat"
        Me.btnOverview_zone.Name = "btnOverview_zone"
        Me.btnOverview_2.Name = "btnOverview_2"
        Me.btnOverview_new.Name = "btnOverview_new"
        Me.btnOverview_dep.Name = "btnOverview_dep"
        Me.btnActivities_5.Name = "btnActivities_5"
        Me.btnActivities_4.Name = "btnActivities_4"
        Me.btnActivities_1.Name = "btnActivities_1"
        Me.btnAct_cat.Name = "btnAct_cat"
        Me.btnAct_zone.Name = "btnAct_zone"
        Me.btnActivities_3.Name = "btnActivities_3"
        Me.btnActivities_2.Name = "btnActivities_2"
        Me.btnAct_dep.Name = "btnAct_dep"
        Me.tabpStatistics_order.Name = "tabpStatistics_order"
        Me.gpbStatistics_order_head.Name = "gpbStatistics_order_head"
        Me.picStatistics_order.Name = "picStatistics_order"
        Me.lbl_statistics_order.Name = "lbl_statistics_order"
        Me.gpbStat.Name = "gpbStat"
        Me.gpbTAK.Name = "gpbTAK"
        Me.gpbMachine_eff.Name = "gpbMachine_eff"
        Me.gpbScrap.Name = "gpbScrap"
        Me.gpbTime_per_piece.Name = "gpbTime_per_piece"
        Me.lblStat_order_orderno.Name = "lblStat_order_orderno"
        Me.lblStat_order_orderno_head.Name = "lblStat_order_orderno_head"
        Me.lblStat_part_no.Name = "lblStat_part_no"
        Me.lblStat_part_no_head.Name = "lblStat_part_no_head"
        Me.gpbOrder_prod_no_procent.Name = "gpbOrder_prod_no_procent"
        Me.gpbOrder_used_time.Name = "gpbOrder_used_time"
        Me.gpbOrder_TAK_today.Name = "gpbOrder_TAK_today"
        Me.chMachine_today_tak_report.Name = "chMachine_today_tak_report"
        Me.dep_head_panel.Name = "dep_head_panel"
        Me.lblOverview_head5.Name = "lblOverview_head5"
        Me.lblOverview_head6.Name = "lblOverview_head6"
        Me.lblOverview_head4.Name = "lblOverview_head4"
        Me.lblOverview_head3.Name = "lblOverview_head3"
        Me.lblOverview_head2.Name = "lblOverview_head2"
        Me.lblOverview_head1.Name = "lblOverview_head1"
        Me.dep_ov_panel1.Name = "dep_ov_panel1"
        Me.lblStop_time1.Name = "lblStop_time1"
        Me.lblC_time1.Name = "lblC_time1"
        Me.imgStatus1.Name = "imgStatus1"
        Me.imgC_time1.Name = "imgC_time1"
        Me.lblStop_reason1.Name = "lblStop_reason1"
        Me.cycles1.Name = "cycles1"
        Me.lblMachine_percent1.Name = "lblMachine_percent1"
        Me.percent_bar1.Name = "percent_bar1"
        Me.lblMachine1.Name = "lblMachine1"
        Me.dep_ov_panel12.Name = "dep_ov_panel12"
        Me.lblStop_time12.Name = "lblStop_time12"
        Me.lblC_time12.Name = "lblC_time12"
        Me.imgStatus12.Name = "imgStatus12"
        Me.imgC_time12.Name = "imgC_time12"
        Me.lblStop_reason12.Name = "lblStop_reason12"
        Me.lblMachine_percent12.Name = "lblMachine_percent12"
        Me.percent_bar12.Name = "percent_bar12"
        Me.lblMachine12.Name = "lblMachine12"
        Me.dep_ov_panel11.Name = "dep_ov_panel11"
        Me.lblStop_time11.Name = "lblStop_time11"
        Me.lblC_time11.Name = "lblC_time11"
        Me.imgStatus11.Name = "imgStatus11"
        Me.imgC_time11.Name = "imgC_time11"
        Me.lblStop_reason11.Name = "lblStop_reason11"
        Me.lblMachine_percent11.Name = "lblMachine_percent11"
        Me.percent_bar11.Name = "percent_bar11"
        Me.lblMachine11.Name = "lblMachine11"
        Me.dep_ov_panel10.Name = "dep_ov_panel10"
        Me.lblStop_time10.Name = "lblStop_time10"
        Me.lblC_time10.Name = "lblC_time10"
        Me.imgStatus10.Name = "imgStatus10"
        Me.imgC_time10.Name = "imgC_time10"
        Me.lblStop_reason10.Name = "lblStop_reason10"
        Me.lblMachine_percent10.Name = "lblMachine_percent10"
        Me.percent_bar10.Name = "percent_bar10"
        Me.lblMachine10.Name = "lblMachine10"
        Me.dep_ov_panel9.Name = "dep_ov_panel9"
        Me.lblStop_time9.Name = "lblStop_time9"
        Me.lblC_time9.Name = "lblC_time9"
        Me.imgStatus9.Name = "imgStatus9"
        Me.imgC_time9.Name = "imgC_time9"
        Me.lblStop_reason9.Name = "lblStop_reason9"
        Me.lblMachine_percent9.Name = "lblMachine_percent9"
        Me.percent_bar9.Name = "percent_bar9"
        Me.lblMachine9.Name = "lblMachine9"
        Me.dep_ov_panel8.Name = "dep_ov_panel8"
        Me.lblStop_time8.Name = "lblStop_time8"
        Me.lblC_time8.Name = "lblC_time8"
        Me.imgStatus8.Name = "imgStatus8"
        Me.imgC_time8.Name = "imgC_time8"
        Me.lblStop_reason8.Name = "lblStop_reason8"
        Me.lblMachine_percent8.Name = "lblMachine_percent8"
        Me.percent_bar8.Name = "percent_bar8"
        Me.lblMachine8.Name = "lblMachine8"
        Me.dep_ov_panel7.Name = "dep_ov_panel7"
        Me.lblStop_time7.Name = "lblStop_time7"
        Me.lblC_time7.Name = "lblC_time7"
        Me.imgStatus7.Name = "imgStatus7"
        Me.imgC_time7.Name = "imgC_time7"
        Me.lblStop_reason7.Name = "lblStop_reason7"
        Me.lblMachine_percent7.Name = "lblMachine_percent7"
        Me.percent_bar7.Name = "percent_bar7"
        Me.lblMachine7.Name = "lblMachine7"
        Me.dep_ov_panel6.Name = "dep_ov_panel6"
        Me.lblStop_time6.Name = "lblStop_time6"
        Me.lblC_time6.Name = "lblC_time6"
        Me.imgStatus6.Name = "imgStatus6"
        Me.imgC_time6.Name = "imgC_time6"
        Me.lblStop_reason6.Name = "lblStop_reason6"
        Me.lblMachine_percent6.Name = "lblMachine_percent6"
        Me.percent_bar6.Name = "percent_bar6"
        Me.lblMachine6.Name = "lblMachine6"
        Me.dep_ov_panel5.Name = "dep_ov_panel5"
        Me.lblStop_time5.Name = "lblStop_time5"
        Me.lblC_time5.Name = "lblC_time5"
        Me.imgStatus5.Name = "imgStatus5"
        Me.imgC_time5.Name = "imgC_time5"
        Me.lblStop_reason5.Name = "lblStop_reason5"
        Me.lblMachine_percent5.Name = "lblMachine_percent5"
        Me.percent_bar5.Name = "percent_bar5"
        Me.lblMachine5.Name = "lblMachine5"
        Me.dep_ov_panel4.Name = "dep_ov_panel4"
        Me.lblStop_time4.Name = "lblStop_time4"
        Me.lblC_time4.Name = "lblC_time4"
        Me.imgStatus4.Name = "imgStatus4"
        Me.imgC_time4.Name = "imgC_time4"
        Me.lblStop_reason4.Name = "lblStop_reason4"
        Me.lblMachine_percent4.Name = "lblMachine_percent4"
        Me.percent_bar4.Name = "percent_bar4"
        Me.lblMachine4.Name = "lblMachine4"
        Me.dep_ov_panel3.Name = "dep_ov_panel3"
        Me.lblStop_time3.Name = "lblStop_time3"
        Me.lblprod_qty.Name = "lblprod_qty"
        Me.lblC_time3.Name = "lblC_time3"
        Me.imgStatus3.Name = "imgStatus3"
        Me.imgC_time3.Name = "imgC_time3"
        Me.lblStop_reason3.Name = "lblStop_reason3"
        Me.lblMachine_percent3.Name = "lblMachine_percent3"
        Me.percent_bar3.Name = "percent_bar3"
        Me.lblMachine3.Name = "lblMachine3"
        Me.dep_ov_panel2.Name = "dep_ov_panel2"
        Me.lblStop_time2.Name = "lblStop_time2"
        Me.lblC_time2.Name = "lblC_time2"
        Me.imgStatus2.Name = "imgStatus2"
        Me.imgC_time2.Name = "imgC_time2"
        Me.lblStop_reason2.Name = "lblStop_reason2"
        Me.lblMachine_percent2.Name = "lblMachine_percent2"
        Me.percent_bar2.Name = "percent_bar2"
        Me.lblMachine2.Name = "lblMachine2"
        Me.pnlActivites_head.Name = "pnlActivites_head"
        Me.lblActivities_head5.Name = "lblActivities_head5"
        Me.lblActivities_head6.Name = "lblActivities_head6"
        Me.lblActivities_head4.Name = "lblActivities_head4"
        Me.lblActivities_head3.Name = "lblActivities_head3"
        Me.lblActivities_head1.Name = "lblActivities_head1"
        Me.lblActivities_head2.Name = "lblActivities_head2"
        Me.act_panel1.Name = "act_panel1"
        Me.lblAct_rest_quantity1.Name = "lblAct_rest_quantity1"
        Me.lblAct_planned_quantity1.Name = "lblAct_planned_quantity1"
        Me.imgAct_status1.Name = "imgAct_status1"
        Me.lblAct_rest_time1.Name = "lblAct_rest_time1"
        Me.lblAct_machine1.Name = "lblAct_machine1"
        Me.lblAct_time1.Name = "lblAct_time1"
        Me.lblAct_TO_article1.Name = "lblAct_TO_article1"
        Me.lblActivities_head7.Name = "lblActivities_head7"
        Me.act_panel2.Name = "act_panel2"
        Me.lblAct_TO_article2.Name = "lblAct_TO_article2"
        Me.lblAct_time2.Name = "lblAct_time2"
        Me.imgAct_status2.Name = "imgAct_status2"
        Me.lblAct_rest_quantity2.Name = "lblAct_rest_quantity2"
        Me.lblAct_planned_quantity2.Name = "lblAct_planned_quantity2"
        Me.lblAct_rest_time2.Name = "lblAct_rest_time2"
        Me.lblAct_machine2.Name = "lblAct_machine2"
        Me.act_panel3.Name = "act_panel3"
        Me.lblAct_TO_article3.Name = "lblAct_TO_article3"
        Me.lblAct_time3.Name = "lblAct_time3"
        Me.imgAct_status3.Name = "imgAct_status3"
        Me.lblAct_rest_quantity3.Name = "lblAct_rest_quantity3"
        Me.lblAct_planned_quantity3.Name = "lblAct_planned_quantity3"
        Me.lblAct_rest_time3.Name = "lblAct_rest_time3"
        Me.lblAct_machine3.Name = "lblAct_machine3"
        Me.act_panel4.Name = "act_panel4"
        Me.lblAct_TO_article4.Name = "lblAct_TO_article4"
        Me.lblAct_time4.Name = "lblAct_time4"
        Me.imgAct_status4.Name = "imgAct_status4"
        Me.lblAct_rest_quantity4.Name = "lblAct_rest_quantity4"
        Me.lblAct_planned_quantity4.Name = "lblAct_planned_quantity4"
        Me.lblAct_rest_time4.Name = "lblAct_rest_time4"
        Me.lblAct_machine4.Name = "lblAct_machine4"
        Me.act_panel5.Name = "act_panel5"
        Me.lblAct_TO_article5.Name = "lblAct_TO_article5"
        Me.lblAct_time5.Name = "lblAct_time5"
        Me.imgAct_status5.Name = "imgAct_status5"
        Me.lblAct_rest_quantity5.Name = "lblAct_rest_quantity5"
        Me.lblAct_planned_quantity5.Name = "lblAct_planned_quantity5"
        Me.stop_reason_sep.Name = "stop_reason_sep"
        Me.print_sep.Name = "print_sep"
        Me.consumption_tool_sep.Name = "consumption_tool_sep"
        Me.lblTime_for_check.Name = "lblTime_for_check"
        Me.lblStart_up_scrap_prod_qty3.Name = "lblStart_up_scrap_prod_qty3"
        Me.lblStart_up_scrap_prod_qty2.Name = "lblStart_up_scrap_prod_qty2"
        Me.lblStart_up_scrap_prod_qty.Name = "lblStart_up_scrap_prod_qty"
        Me.lblStart_up_scrap_first_ready.Name = "lblStart_up_scrap_first_ready"
        Me.lblMachine_stopped_warning_text.Name = "lblMachine_stopped_warning_text"
        Me.lblMachine_stopped_time.Name = "lblMachine_stopped_time"
        Me.lblMachine_stopped_stoptime.Name = "lblMachine_stopped_stoptime"
        Me.lblMachine_stop_time_no_order.Name = "lblMachine_stop_time_no_order"
        Me.lblMachine_ro_mess.Name = "lblMachine_ro_mess"
        Me.lblFirst_piece_time.Name = "lblFirst_piece_time"
        Me.lblCheck_for_new_file_update.Name = "lblCheck_for_new_file_update"
        Me.lblCheck_for_new_file.Name = "lblCheck_for_new_file"
        Me.btnSave_scrap.Name = "btnSave_scrap"
        Me.btnMachine_stopped_accept_stop.Name = "btnMachine_stopped_accept_stop"
        Me.btnFirst_piece_control_cancel.Name = "btnFirst_piece_control_cancel"
        Me.btnAccept.Name = "btnAccept"
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.p_order_menu.Name = "p_order_menu"
        Me.stop_reason_menu.Name = "stop_reason_menu"
        Me.machine_list_sep.Name = "machine_list_sep"
        Me.tabpReport_scrap.Name = "tabpReport_scrap"
        Me.tabpReport_stop_reason.Name = "tabpReport_stop_reason"
        Me.tabpCheck_for_new_file.Name = "tabpCheck_for_new_file"
        Me.lstSelect_stop_reason.Name = "lstSelect_stop_reason"
        Me.btnStop_reason_up.Name = "btnStop_reason_up"
        Me.btnStop_reason_down.Name = "btnStop_reason_down"
        Me.btnStopreason_save.Name = "btnStopreason_save"
        Me.btnStopreason_abort.Name = "btnStopreason_abort"
        Me.lstScrap_reason.Name = "lstScrap_reason"
        Me.lblScrap_list.Name = "lblScrap_list"
        Me.scrap_qty.Name = "scrap_qty"
        Me.lblScrap_qty.Name = "lblScrap_qty"
        Me.Bdot.Name = "Bdot"
        Me.btnScrap_abort.Name = "btnScrap_abort"
        Me.btnScrap_save.Name = "btnScrap_save"
        Me.BC.Name = "BC"
        Me.B0.Name = "B0"
        Me.B3.Name = "B3"
        Me.B2.Name = "B2"
        Me.B1.Name = "B1"
        Me.B6.Name = "B6"
        Me.B5.Name = "B5"
        Me.tabpScrap_history.AutoScroll = True
        Me.tabpScrap_history.Controls.Add(Me.PictureBox20)
        Me.tabpScrap_history.Controls.Add(Me.PictureBox21)
        Me.tabpScrap_history.Controls.Add(Me.pivScrap_history)
        Me.tabpScrap_history.Controls.Add(Me.picScrap_history)
        Me.tabpScrap_history.Controls.Add(Me.lblScrap_hst)
        Me.tabpScrap_history.Controls.Add(Me.btnScrap_history)
        Me.tabpScrap_history.Controls.Add(Me.gbxScrap_history)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history1)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history2)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history3)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history4)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history5)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history6)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history7)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history8)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history9)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history10)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history11)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history12)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history13)
        Me.tabpScrap_history.Controls.Add(Me.pnlScrap_history14)
        Me.tabpScrap_history.Controls.Add(Me.picScrap)
        Me.tabpScrap_history.Controls.Add(Me.GroupBox17)
        Me.PictureBox20.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox20.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox21.Location = New System.Drawing.Point(44, 6)
        Me.PictureBox21.Size = New System.Drawing.Size(32, 32)
        Me.pivScrap_history.Location = New System.Drawing.Point(6, 44)
        Me.pivScrap_history.Size = New System.Drawing.Size(852, 322)
        Me.picScrap_history.Location = New System.Drawing.Point(6, 372)
        Me.picScrap_history.Size = New System.Drawing.Size(32, 32)
        Me.lblScrap_hst.Location = New System.Drawing.Point(44, 372)
        Me.lblScrap_hst.Size = New System.Drawing.Size(120, 24)
        Me.btnScrap_history.Location = New System.Drawing.Point(170, 372)
        Me.btnScrap_history.Size = New System.Drawing.Size(120, 48)
        Me.gbxScrap_history.Location = New System.Drawing.Point(296, 372)
        Me.gbxScrap_history.Size = New System.Drawing.Size(120, 44)
        Me.pnlScrap_history1.Location = New System.Drawing.Point(6, 426)
        Me.pnlScrap_history1.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history2.Location = New System.Drawing.Point(6, 482)
        Me.pnlScrap_history2.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history3.Location = New System.Drawing.Point(6, 538)
        Me.pnlScrap_history3.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history4.Location = New System.Drawing.Point(6, 594)
        Me.pnlScrap_history4.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history5.Location = New System.Drawing.Point(6, 650)
        Me.pnlScrap_history5.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history6.Location = New System.Drawing.Point(6, 706)
        Me.pnlScrap_history6.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history7.Location = New System.Drawing.Point(6, 762)
        Me.pnlScrap_history7.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history8.Location = New System.Drawing.Point(6, 818)
        Me.pnlScrap_history8.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history9.Location = New System.Drawing.Point(6, 874)
        Me.pnlScrap_history9.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history10.Location = New System.Drawing.Point(6, 930)
        Me.pnlScrap_history10.Size = New System.Drawing.Size(634, 50)
        Me.pnlScrap_history11.Location = New System.Drawing.Point(6, 986)
        Me.pnlScrap_history11.Size = New System.Drawing.Size(24, 24)
        Me.pnlScrap_history12.Location = New System.Drawing.Point(36, 986)
        Me.pnlScrap_history12.Size = New System.Drawing.Size(24, 24)
        Me.pnlScrap_history13.Location = New System.Drawing.Point(66, 986)
        Me.pnlScrap_history13.Size = New System.Drawing.Size(24, 24)
        Me.pnlScrap_history14.Location = New System.Drawing.Point(96, 986)
        Me.pnlScrap_history14.Size = New System.Drawing.Size(24, 24)
        Me.picScrap.Location = New System.Drawing.Point(126, 986)
        Me.picScrap.Size = New System.Drawing.Size(32, 32)
        Me.GroupBox17.Location = New System.Drawing.Point(164, 986)
        Me.GroupBox17.Size = New System.Drawing.Size(120, 44)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_no)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_reason)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_time)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_part_no)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_work_order_no)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_good_qty)
        Me.pivScrap_history.Controls.Add(Me.lblScrap_history_employee)
        Me.pivScrap_history.Controls.Add(Me.btnScrap_history_cancel)
        Me.pivScrap_history.Controls.Add(Me.scrap_history_scroll_last)
        Me.pivScrap_history.Controls.Add(Me.scrap_history_scroll_first)
        Me.pivScrap_history.Controls.Add(Me.scrap_history_scroll_down)
        Me.pivScrap_history.Controls.Add(Me.scrap_history_scroll_up)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_1)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_2)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_3)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_4)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_5)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_6)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_7)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_8)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_9)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_10)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_11)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_12)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_13)
        Me.pivScrap_history.Controls.Add(Me.tlpScrap_history_row_14)
        Me.lblScrap_history_no.Location = New System.Drawing.Point(6, 20)
        Me.lblScrap_history_no.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_history_reason.Location = New System.Drawing.Point(132, 20)
        Me.lblScrap_history_reason.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_history_time.Location = New System.Drawing.Point(258, 20)
        Me.lblScrap_history_time.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_history_part_no.Location = New System.Drawing.Point(384, 20)
        Me.lblScrap_history_part_no.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_history_work_order_no.Location = New System.Drawing.Point(510, 20)
        Me.lblScrap_history_work_order_no.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_history_good_qty.Location = New System.Drawing.Point(636, 20)
        Me.lblScrap_history_good_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_history_employee.Location = New System.Drawing.Point(6, 50)
        Me.lblScrap_history_employee.Size = New System.Drawing.Size(120, 24)
        Me.btnScrap_history_cancel.Location = New System.Drawing.Point(132, 50)
        Me.btnScrap_history_cancel.Size = New System.Drawing.Size(90, 48)
        Me.scrap_history_scroll_last.Location = New System.Drawing.Point(228, 50)
        Me.scrap_history_scroll_last.Size = New System.Drawing.Size(104, 48)
        Me.scrap_history_scroll_last.Text = "Scroll last"
        Me.scrap_history_scroll_first.Location = New System.Drawing.Point(338, 50)
        Me.scrap_history_scroll_first.Size = New System.Drawing.Size(112, 48)
        Me.scrap_history_scroll_first.Text = "Scroll first"
        Me.scrap_history_scroll_down.Location = New System.Drawing.Point(456, 50)
        Me.scrap_history_scroll_down.Size = New System.Drawing.Size(104, 48)
        Me.scrap_history_scroll_down.Text = "Scroll down"
        Me.scrap_history_scroll_up.Location = New System.Drawing.Point(566, 50)
        Me.scrap_history_scroll_up.Size = New System.Drawing.Size(90, 48)
        Me.scrap_history_scroll_up.Text = "Scroll up"
        Me.tlpScrap_history_row_1.Location = New System.Drawing.Point(662, 50)
        Me.tlpScrap_history_row_1.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_2.Location = New System.Drawing.Point(708, 50)
        Me.tlpScrap_history_row_2.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_3.Location = New System.Drawing.Point(754, 50)
        Me.tlpScrap_history_row_3.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_4.Location = New System.Drawing.Point(800, 50)
        Me.tlpScrap_history_row_4.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_5.Location = New System.Drawing.Point(6, 104)
        Me.tlpScrap_history_row_5.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_6.Location = New System.Drawing.Point(52, 104)
        Me.tlpScrap_history_row_6.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_7.Location = New System.Drawing.Point(98, 104)
        Me.tlpScrap_history_row_7.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_8.Location = New System.Drawing.Point(144, 104)
        Me.tlpScrap_history_row_8.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_9.Location = New System.Drawing.Point(190, 104)
        Me.tlpScrap_history_row_9.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_10.Location = New System.Drawing.Point(236, 104)
        Me.tlpScrap_history_row_10.Size = New System.Drawing.Size(40, 30)
        Me.tlpScrap_history_row_11.Location = New System.Drawing.Point(6, 140)
        Me.tlpScrap_history_row_11.Size = New System.Drawing.Size(622, 38)
        Me.tlpScrap_history_row_12.Location = New System.Drawing.Point(6, 184)
        Me.tlpScrap_history_row_12.Size = New System.Drawing.Size(622, 38)
        Me.tlpScrap_history_row_13.Location = New System.Drawing.Point(6, 228)
        Me.tlpScrap_history_row_13.Size = New System.Drawing.Size(622, 38)
        Me.tlpScrap_history_row_14.Location = New System.Drawing.Point(6, 272)
        Me.tlpScrap_history_row_14.Size = New System.Drawing.Size(622, 38)
        Me.tlpScrap_history_row_1.ColumnCount = 3
        Me.tlpScrap_history_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_1.RowCount = 1
        Me.tlpScrap_history_row_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_2.ColumnCount = 3
        Me.tlpScrap_history_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_2.RowCount = 1
        Me.tlpScrap_history_row_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_3.ColumnCount = 3
        Me.tlpScrap_history_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_3.RowCount = 1
        Me.tlpScrap_history_row_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_4.ColumnCount = 3
        Me.tlpScrap_history_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_4.RowCount = 1
        Me.tlpScrap_history_row_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_5.ColumnCount = 3
        Me.tlpScrap_history_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_5.RowCount = 1
        Me.tlpScrap_history_row_5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_6.ColumnCount = 3
        Me.tlpScrap_history_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_6.RowCount = 1
        Me.tlpScrap_history_row_6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_7.ColumnCount = 3
        Me.tlpScrap_history_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_7.RowCount = 1
        Me.tlpScrap_history_row_7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_8.ColumnCount = 3
        Me.tlpScrap_history_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_8.RowCount = 1
        Me.tlpScrap_history_row_8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_9.ColumnCount = 3
        Me.tlpScrap_history_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_9.RowCount = 1
        Me.tlpScrap_history_row_9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_10.ColumnCount = 3
        Me.tlpScrap_history_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_10.RowCount = 1
        Me.tlpScrap_history_row_10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_no11, 0, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_reason11, 1, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_time11, 2, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_part_no11, 3, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_work_order_no11, 4, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_good_qty11, 5, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.lblScrap_history_employee11, 6, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.picScrap_history_text11, 7, 0)
        Me.tlpScrap_history_row_11.Controls.Add(Me.picScrap_history_text_edit11, 8, 0)
        Me.tlpScrap_history_row_11.ColumnCount = 9
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_11.RowCount = 1
        Me.tlpScrap_history_row_11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblScrap_history_no11.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason11.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time11.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no11.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no11.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty11.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee11.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text11.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit11.Size = New System.Drawing.Size(32, 32)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_no12, 0, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_reason12, 1, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_time12, 2, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_part_no12, 3, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_work_order_no12, 4, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_good_qty12, 5, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.lblScrap_history_employee12, 6, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.picScrap_history_text12, 7, 0)
        Me.tlpScrap_history_row_12.Controls.Add(Me.picScrap_history_text_edit12, 8, 0)
        Me.tlpScrap_history_row_12.ColumnCount = 9
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_12.RowCount = 1
        Me.tlpScrap_history_row_12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblScrap_history_no12.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason12.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time12.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no12.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no12.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty12.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee12.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text12.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit12.Size = New System.Drawing.Size(32, 32)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_no13, 0, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_reason13, 1, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_time13, 2, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_part_no13, 3, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_work_order_no13, 4, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_good_qty13, 5, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.lblScrap_history_employee13, 6, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.picScrap_history_text13, 7, 0)
        Me.tlpScrap_history_row_13.Controls.Add(Me.picScrap_history_text_edit13, 8, 0)
        Me.tlpScrap_history_row_13.ColumnCount = 9
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_13.RowCount = 1
        Me.tlpScrap_history_row_13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblScrap_history_no13.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason13.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time13.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no13.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no13.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty13.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee13.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text13.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit13.Size = New System.Drawing.Size(32, 32)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_no14, 0, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_reason14, 1, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_time14, 2, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_part_no14, 3, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_work_order_no14, 4, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_good_qty14, 5, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.lblScrap_history_employee14, 6, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.picScrap_history_text14, 7, 0)
        Me.tlpScrap_history_row_14.Controls.Add(Me.picScrap_history_text_edit14, 8, 0)
        Me.tlpScrap_history_row_14.ColumnCount = 9
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpScrap_history_row_14.RowCount = 1
        Me.tlpScrap_history_row_14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblScrap_history_no14.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason14.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time14.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no14.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no14.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty14.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee14.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text14.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit14.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_no1)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_reason1)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_time1)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_part_no1)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_work_order_no1)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_good_qty1)
        Me.pnlScrap_history1.Controls.Add(Me.lblScrap_history_employee1)
        Me.pnlScrap_history1.Controls.Add(Me.picScrap_history_text1)
        Me.pnlScrap_history1.Controls.Add(Me.picScrap_history_text_edit1)
        Me.lblScrap_history_no1.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no1.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason1.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason1.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time1.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time1.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no1.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no1.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no1.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no1.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty1.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty1.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee1.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee1.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text1.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text1.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit1.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit1.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_no2)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_reason2)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_time2)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_part_no2)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_work_order_no2)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_good_qty2)
        Me.pnlScrap_history2.Controls.Add(Me.lblScrap_history_employee2)
        Me.pnlScrap_history2.Controls.Add(Me.picScrap_history_text2)
        Me.pnlScrap_history2.Controls.Add(Me.picScrap_history_text_edit2)
        Me.lblScrap_history_no2.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no2.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason2.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason2.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time2.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no2.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no2.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no2.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no2.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty2.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty2.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee2.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee2.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text2.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text2.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit2.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit2.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_no3)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_reason3)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_time3)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_part_no3)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_work_order_no3)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_good_qty3)
        Me.pnlScrap_history3.Controls.Add(Me.lblScrap_history_employee3)
        Me.pnlScrap_history3.Controls.Add(Me.picScrap_history_text3)
        Me.pnlScrap_history3.Controls.Add(Me.picScrap_history_text_edit3)
        Me.lblScrap_history_no3.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no3.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason3.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason3.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time3.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no3.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no3.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no3.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no3.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty3.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty3.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee3.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee3.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text3.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text3.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit3.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit3.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_no4)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_reason4)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_time4)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_part_no4)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_work_order_no4)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_good_qty4)
        Me.pnlScrap_history4.Controls.Add(Me.lblScrap_history_employee4)
        Me.pnlScrap_history4.Controls.Add(Me.picScrap_history_text4)
        Me.pnlScrap_history4.Controls.Add(Me.picScrap_history_text_edit4)
        Me.lblScrap_history_no4.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no4.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason4.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason4.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time4.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time4.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no4.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no4.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no4.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no4.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty4.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty4.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee4.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee4.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text4.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text4.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit4.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit4.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_no5)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_reason5)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_time5)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_part_no5)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_work_order_no5)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_good_qty5)
        Me.pnlScrap_history5.Controls.Add(Me.lblScrap_history_employee5)
        Me.pnlScrap_history5.Controls.Add(Me.picScrap_history_text5)
        Me.pnlScrap_history5.Controls.Add(Me.picScrap_history_text_edit5)
        Me.lblScrap_history_no5.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no5.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason5.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason5.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time5.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time5.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no5.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no5.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no5.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no5.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty5.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty5.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee5.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee5.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text5.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text5.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit5.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit5.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_no6)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_reason6)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_time6)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_part_no6)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_work_order_no6)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_good_qty6)
        Me.pnlScrap_history6.Controls.Add(Me.lblScrap_history_employee6)
        Me.pnlScrap_history6.Controls.Add(Me.picScrap_history_text6)
        Me.pnlScrap_history6.Controls.Add(Me.picScrap_history_text_edit6)
        Me.lblScrap_history_no6.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no6.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason6.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason6.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time6.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time6.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no6.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no6.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no6.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no6.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty6.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty6.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee6.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee6.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text6.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text6.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit6.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit6.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_no7)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_reason7)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_time7)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_part_no7)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_work_order_no7)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_good_qty7)
        Me.pnlScrap_history7.Controls.Add(Me.lblScrap_history_employee7)
        Me.pnlScrap_history7.Controls.Add(Me.picScrap_history_text7)
        Me.pnlScrap_history7.Controls.Add(Me.picScrap_history_text_edit7)
        Me.lblScrap_history_no7.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no7.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason7.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason7.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time7.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time7.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no7.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no7.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no7.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no7.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty7.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty7.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee7.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee7.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text7.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text7.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit7.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit7.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_no8)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_reason8)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_time8)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_part_no8)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_work_order_no8)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_good_qty8)
        Me.pnlScrap_history8.Controls.Add(Me.lblScrap_history_employee8)
        Me.pnlScrap_history8.Controls.Add(Me.picScrap_history_text8)
        Me.pnlScrap_history8.Controls.Add(Me.picScrap_history_text_edit8)
        Me.lblScrap_history_no8.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no8.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason8.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason8.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time8.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time8.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no8.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no8.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no8.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no8.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty8.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty8.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee8.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee8.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text8.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text8.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit8.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit8.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_no9)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_reason9)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_time9)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_part_no9)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_work_order_no9)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_good_qty9)
        Me.pnlScrap_history9.Controls.Add(Me.lblScrap_history_employee9)
        Me.pnlScrap_history9.Controls.Add(Me.picScrap_history_text9)
        Me.pnlScrap_history9.Controls.Add(Me.picScrap_history_text_edit9)
        Me.lblScrap_history_no9.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no9.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason9.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason9.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time9.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time9.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no9.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no9.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no9.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no9.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty9.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty9.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee9.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee9.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text9.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text9.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit9.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit9.Size = New System.Drawing.Size(32, 32)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_no10)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_reason10)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_time10)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_part_no10)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_work_order_no10)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_good_qty10)
        Me.pnlScrap_history10.Controls.Add(Me.lblScrap_history_employee10)
        Me.pnlScrap_history10.Controls.Add(Me.picScrap_history_text10)
        Me.pnlScrap_history10.Controls.Add(Me.picScrap_history_text_edit10)
        Me.lblScrap_history_no10.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap_history_no10.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_reason10.Location = New System.Drawing.Point(84, 6)
        Me.lblScrap_history_reason10.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_time10.Location = New System.Drawing.Point(162, 6)
        Me.lblScrap_history_time10.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_part_no10.Location = New System.Drawing.Point(240, 6)
        Me.lblScrap_history_part_no10.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_work_order_no10.Location = New System.Drawing.Point(318, 6)
        Me.lblScrap_history_work_order_no10.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_good_qty10.Location = New System.Drawing.Point(396, 6)
        Me.lblScrap_history_good_qty10.Size = New System.Drawing.Size(72, 24)
        Me.lblScrap_history_employee10.Location = New System.Drawing.Point(474, 6)
        Me.lblScrap_history_employee10.Size = New System.Drawing.Size(72, 24)
        Me.picScrap_history_text10.Location = New System.Drawing.Point(552, 6)
        Me.picScrap_history_text10.Size = New System.Drawing.Size(32, 32)
        Me.picScrap_history_text_edit10.Location = New System.Drawing.Point(590, 6)
        Me.picScrap_history_text_edit10.Size = New System.Drawing.Size(32, 32)
        Me.tabpStop_text.AutoScroll = True
        Me.tabpStop_text.Controls.Add(Me.pict_order)
        Me.tabpStop_text.Controls.Add(Me.gpbStop_text)
        Me.tabpStop_text.Controls.Add(Me.button_key_0)
        Me.tabpStop_text.Controls.Add(Me.button_key_1)
        Me.tabpStop_text.Controls.Add(Me.button_key_2)
        Me.tabpStop_text.Controls.Add(Me.button_key_3)
        Me.tabpStop_text.Controls.Add(Me.button_key_4)
        Me.tabpStop_text.Controls.Add(Me.button_key_5)
        Me.tabpStop_text.Controls.Add(Me.button_key_6)
        Me.tabpStop_text.Controls.Add(Me.button_key_7)
        Me.tabpStop_text.Controls.Add(Me.button_key_8)
        Me.tabpStop_text.Controls.Add(Me.button_key_9)
        Me.tabpStop_text.Controls.Add(Me.button_key_a)
        Me.tabpStop_text.Controls.Add(Me.button_key_aa)
        Me.tabpStop_text.Controls.Add(Me.button_key_p)
        Me.tabpStop_text.Controls.Add(Me.button_key_o)
        Me.tabpStop_text.Controls.Add(Me.button_key_i)
        Me.tabpStop_text.Controls.Add(Me.button_key_u)
        Me.tabpStop_text.Controls.Add(Me.button_key_y)
        Me.tabpStop_text.Controls.Add(Me.button_key_t)
        Me.tabpStop_text.Controls.Add(Me.button_key_r)
        Me.tabpStop_text.Controls.Add(Me.button_key_e)
        Me.tabpStop_text.Controls.Add(Me.button_key_w)
        Me.tabpStop_text.Controls.Add(Me.button_key_q)
        Me.tabpStop_text.Controls.Add(Me.button_key_plus)
        Me.tabpStop_text.Controls.Add(Me.txtStop_reason_text)
        Me.tabpStop_text.Controls.Add(Me.button_key_space)
        Me.tabpStop_text.Controls.Add(Me.button_key_dot)
        Me.tabpStop_text.Controls.Add(Me.button_key_comma)
        Me.tabpStop_text.Controls.Add(Me.button_key_m)
        Me.tabpStop_text.Controls.Add(Me.button_key_n)
        Me.tabpStop_text.Controls.Add(Me.button_key_b)
        Me.tabpStop_text.Controls.Add(Me.button_key_v)
        Me.tabpStop_text.Controls.Add(Me.button_key_c)
        Me.tabpStop_text.Controls.Add(Me.button_key_x)
        Me.tabpStop_text.Controls.Add(Me.button_key_z)
        Me.tabpStop_text.Controls.Add(Me.button_key_oo)
        Me.tabpStop_text.Controls.Add(Me.button_key_l)
        Me.tabpStop_text.Controls.Add(Me.button_key_k)
        Me.tabpStop_text.Controls.Add(Me.button_key_j)
        Me.tabpStop_text.Controls.Add(Me.button_key_h)
        Me.tabpStop_text.Controls.Add(Me.button_key_g)
        Me.tabpStop_text.Controls.Add(Me.button_key_f)
        Me.tabpStop_text.Controls.Add(Me.button_key_d)
        Me.tabpStop_text.Controls.Add(Me.button_key_s)
        Me.tabpStop_text.Controls.Add(Me.button_key_ae)
        Me.tabpStop_text.Controls.Add(Me.gpbStop_test_head)
        Me.tabpStop_text.Controls.Add(Me.button_key_shift)
        Me.tabpStop_text.Controls.Add(Me.button_key_special1)
        Me.tabpStop_text.Controls.Add(Me.button_key_special2)
        Me.tabpStop_text.Controls.Add(Me.button_key_special3)
        Me.tabpStop_text.Controls.Add(Me.button_key_special4)
        Me.tabpStop_text.Controls.Add(Me.button_key_special5)
        Me.tabpStop_text.Controls.Add(Me.button_key_special6)
        Me.tabpStop_text.Controls.Add(Me.button_key_special7)
        Me.tabpStop_text.Controls.Add(Me.button_key_special8)
        Me.tabpStop_text.Controls.Add(Me.button_key_special9)
        Me.tabpStop_text.Controls.Add(Me.button_key_special10)
        Me.tabpStop_text.Controls.Add(Me.btn_negative)
        Me.tabpStop_text.Controls.Add(Me.last_stop_reason)
        Me.pict_order.Location = New System.Drawing.Point(6, 6)
        Me.pict_order.Size = New System.Drawing.Size(32, 32)
        Me.gpbStop_text.Location = New System.Drawing.Point(44, 6)
        Me.gpbStop_text.Size = New System.Drawing.Size(396, 80)
        Me.button_key_0.Location = New System.Drawing.Point(510, 92)
        Me.button_key_0.Size = New System.Drawing.Size(52, 44)
        Me.button_key_0.Text = "0"
        Me.button_key_1.Location = New System.Drawing.Point(6, 92)
        Me.button_key_1.Size = New System.Drawing.Size(52, 44)
        Me.button_key_1.Text = "1"
        Me.button_key_2.Location = New System.Drawing.Point(62, 92)
        Me.button_key_2.Size = New System.Drawing.Size(52, 44)
        Me.button_key_2.Text = "2"
        Me.button_key_3.Location = New System.Drawing.Point(118, 92)
        Me.button_key_3.Size = New System.Drawing.Size(52, 44)
        Me.button_key_3.Text = "3"
        Me.button_key_4.Location = New System.Drawing.Point(174, 92)
        Me.button_key_4.Size = New System.Drawing.Size(52, 44)
        Me.button_key_4.Text = "4"
        Me.button_key_5.Location = New System.Drawing.Point(230, 92)
        Me.button_key_5.Size = New System.Drawing.Size(52, 44)
        Me.button_key_5.Text = "5"
        Me.button_key_6.Location = New System.Drawing.Point(286, 92)
        Me.button_key_6.Size = New System.Drawing.Size(52, 44)
        Me.button_key_6.Text = "6"
        Me.button_key_7.Location = New System.Drawing.Point(342, 92)
        Me.button_key_7.Size = New System.Drawing.Size(52, 44)
        Me.button_key_7.Text = "7"
        Me.button_key_8.Location = New System.Drawing.Point(398, 92)
        Me.button_key_8.Size = New System.Drawing.Size(52, 44)
        Me.button_key_8.Text = "8"
        Me.button_key_9.Location = New System.Drawing.Point(454, 92)
        Me.button_key_9.Size = New System.Drawing.Size(52, 44)
        Me.button_key_9.Text = "9"
        Me.button_key_a.Location = New System.Drawing.Point(6, 188)
        Me.button_key_a.Size = New System.Drawing.Size(52, 44)
        Me.button_key_aa.Location = New System.Drawing.Point(566, 140)
        Me.button_key_aa.Size = New System.Drawing.Size(52, 44)
        Me.button_key_p.Location = New System.Drawing.Point(510, 140)
        Me.button_key_p.Size = New System.Drawing.Size(52, 44)
        Me.button_key_o.Location = New System.Drawing.Point(454, 140)
        Me.button_key_o.Size = New System.Drawing.Size(52, 44)
        Me.button_key_i.Location = New System.Drawing.Point(398, 140)
        Me.button_key_i.Size = New System.Drawing.Size(52, 44)
        Me.button_key_u.Location = New System.Drawing.Point(342, 140)
        Me.button_key_u.Size = New System.Drawing.Size(52, 44)
        Me.button_key_y.Location = New System.Drawing.Point(286, 140)
        Me.button_key_y.Size = New System.Drawing.Size(52, 44)
        Me.button_key_t.Location = New System.Drawing.Point(230, 140)
        Me.button_key_t.Size = New System.Drawing.Size(52, 44)
        Me.button_key_r.Location = New System.Drawing.Point(174, 140)
        Me.button_key_r.Size = New System.Drawing.Size(52, 44)
        Me.button_key_e.Location = New System.Drawing.Point(118, 140)
        Me.button_key_e.Size = New System.Drawing.Size(52, 44)
        Me.button_key_w.Location = New System.Drawing.Point(62, 140)
        Me.button_key_w.Size = New System.Drawing.Size(52, 44)
        Me.button_key_q.Location = New System.Drawing.Point(6, 140)
        Me.button_key_q.Size = New System.Drawing.Size(52, 44)
        Me.button_key_plus.Location = New System.Drawing.Point(566, 92)
        Me.button_key_plus.Size = New System.Drawing.Size(52, 44)
        Me.button_key_plus.Text = "+"
        Me.txtStop_reason_text.Location = New System.Drawing.Point(6, 332)
        Me.txtStop_reason_text.Size = New System.Drawing.Size(220, 26)
        Me.button_key_space.Location = New System.Drawing.Point(6, 284)
        Me.button_key_space.Size = New System.Drawing.Size(52, 44)
        Me.button_key_space.Text = "Space"
        Me.button_key_dot.Location = New System.Drawing.Point(510, 236)
        Me.button_key_dot.Size = New System.Drawing.Size(52, 44)
        Me.button_key_dot.Text = "."
        Me.button_key_comma.Location = New System.Drawing.Point(454, 236)
        Me.button_key_comma.Size = New System.Drawing.Size(52, 44)
        Me.button_key_comma.Text = ","
        Me.button_key_m.Location = New System.Drawing.Point(398, 236)
        Me.button_key_m.Size = New System.Drawing.Size(52, 44)
        Me.button_key_n.Location = New System.Drawing.Point(342, 236)
        Me.button_key_n.Size = New System.Drawing.Size(52, 44)
        Me.button_key_b.Location = New System.Drawing.Point(286, 236)
        Me.button_key_b.Size = New System.Drawing.Size(52, 44)
        Me.button_key_v.Location = New System.Drawing.Point(230, 236)
        Me.button_key_v.Size = New System.Drawing.Size(52, 44)
        Me.button_key_c.Location = New System.Drawing.Point(174, 236)
        Me.button_key_c.Size = New System.Drawing.Size(52, 44)
        Me.button_key_x.Location = New System.Drawing.Point(118, 236)
        Me.button_key_x.Size = New System.Drawing.Size(52, 44)
        Me.button_key_z.Location = New System.Drawing.Point(62, 236)
        Me.button_key_z.Size = New System.Drawing.Size(52, 44)
        Me.button_key_oo.Location = New System.Drawing.Point(510, 188)
        Me.button_key_oo.Size = New System.Drawing.Size(52, 44)
        Me.button_key_l.Location = New System.Drawing.Point(454, 188)
        Me.button_key_l.Size = New System.Drawing.Size(52, 44)
        Me.button_key_k.Location = New System.Drawing.Point(398, 188)
        Me.button_key_k.Size = New System.Drawing.Size(52, 44)
        Me.button_key_j.Location = New System.Drawing.Point(342, 188)
        Me.button_key_j.Size = New System.Drawing.Size(52, 44)
        Me.button_key_h.Location = New System.Drawing.Point(286, 188)
        Me.button_key_h.Size = New System.Drawing.Size(52, 44)
        Me.button_key_g.Location = New System.Drawing.Point(230, 188)
        Me.button_key_g.Size = New System.Drawing.Size(52, 44)
        Me.button_key_f.Location = New System.Drawing.Point(174, 188)
        Me.button_key_f.Size = New System.Drawing.Size(52, 44)
        Me.button_key_d.Location = New System.Drawing.Point(118, 188)
        Me.button_key_d.Size = New System.Drawing.Size(52, 44)
        Me.button_key_s.Location = New System.Drawing.Point(62, 188)
        Me.button_key_s.Size = New System.Drawing.Size(52, 44)
        Me.button_key_ae.Location = New System.Drawing.Point(566, 188)
        Me.button_key_ae.Size = New System.Drawing.Size(52, 44)
        Me.gpbStop_test_head.Location = New System.Drawing.Point(232, 332)
        Me.gpbStop_test_head.Size = New System.Drawing.Size(176, 64)
        Me.button_key_shift.Location = New System.Drawing.Point(6, 236)
        Me.button_key_shift.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special1.Location = New System.Drawing.Point(62, 284)
        Me.button_key_special1.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special1.Text = "!"
        Me.button_key_special2.Location = New System.Drawing.Point(118, 284)
        Me.button_key_special2.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special2.Text = """"
        Me.button_key_special3.Location = New System.Drawing.Point(174, 284)
        Me.button_key_special3.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special3.Text = "#"
        Me.button_key_special4.Location = New System.Drawing.Point(230, 284)
        Me.button_key_special4.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special4.Text = "%"
        Me.button_key_special5.Location = New System.Drawing.Point(286, 284)
        Me.button_key_special5.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special5.Text = "&"
        Me.button_key_special6.Location = New System.Drawing.Point(342, 284)
        Me.button_key_special6.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special6.Text = "/"
        Me.button_key_special7.Location = New System.Drawing.Point(398, 284)
        Me.button_key_special7.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special7.Text = "("
        Me.button_key_special8.Location = New System.Drawing.Point(454, 284)
        Me.button_key_special8.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special8.Text = ")"
        Me.button_key_special9.Location = New System.Drawing.Point(510, 284)
        Me.button_key_special9.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special9.Text = "="
        Me.button_key_special10.Location = New System.Drawing.Point(566, 284)
        Me.button_key_special10.Size = New System.Drawing.Size(52, 44)
        Me.button_key_special10.Text = "?"
        Me.btn_negative.Location = New System.Drawing.Point(414, 332)
        Me.btn_negative.Size = New System.Drawing.Size(90, 48)
        Me.btn_negative.Text = "Negative"
        Me.last_stop_reason.Location = New System.Drawing.Point(510, 332)
        Me.last_stop_reason.Size = New System.Drawing.Size(120, 24)
        Me.gpbStop_text.Controls.Add(Me.btnStop_text_delete)
        Me.gpbStop_text.Controls.Add(Me.btnStop_text_abort)
        Me.gpbStop_text.Controls.Add(Me.btnStop_text_save)
        Me.gpbStop_text.Controls.Add(Me.btnStop_text_minus)
        Me.btnStop_text_delete.Location = New System.Drawing.Point(6, 20)
        Me.btnStop_text_delete.Size = New System.Drawing.Size(90, 48)
        Me.btnStop_text_abort.Location = New System.Drawing.Point(102, 20)
        Me.btnStop_text_abort.Size = New System.Drawing.Size(90, 48)
        Me.btnStop_text_save.Location = New System.Drawing.Point(198, 20)
        Me.btnStop_text_save.Size = New System.Drawing.Size(90, 48)
        Me.btnStop_text_minus.Location = New System.Drawing.Point(294, 20)
        Me.btnStop_text_minus.Size = New System.Drawing.Size(90, 48)
        Me.btnStop_text_minus.Text = "Minus"
        Me.gpbStop_test_head.Controls.Add(Me.picStop_text)
        Me.gpbStop_test_head.Controls.Add(Me.lblStop_text)
        Me.picStop_text.Location = New System.Drawing.Point(6, 20)
        Me.picStop_text.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_text.Location = New System.Drawing.Point(44, 20)
        Me.lblStop_text.Size = New System.Drawing.Size(120, 24)
        Me.tabpNote.AutoScroll = True
        Me.tabpNote.Controls.Add(Me.gpbNotes_head)
        Me.tabpNote.Controls.Add(Me.gpbNote)
        Me.tabpNote.Controls.Add(Me.txtNote)
        Me.gpbNotes_head.Location = New System.Drawing.Point(6, 6)
        Me.gpbNotes_head.Size = New System.Drawing.Size(176, 64)
        Me.gpbNote.Location = New System.Drawing.Point(188, 6)
        Me.gpbNote.Size = New System.Drawing.Size(684, 320)
        Me.txtNote.Location = New System.Drawing.Point(6, 332)
        Me.txtNote.Size = New System.Drawing.Size(220, 26)
        Me.gpbNotes_head.Controls.Add(Me.picNote)
        Me.gpbNotes_head.Controls.Add(Me.lblNote_head)
        Me.picNote.Location = New System.Drawing.Point(6, 20)
        Me.picNote.Size = New System.Drawing.Size(32, 32)
        Me.lblNote_head.Location = New System.Drawing.Point(44, 20)
        Me.lblNote_head.Size = New System.Drawing.Size(120, 24)
        Me.gpbNote.Controls.Add(Me.btnNote_shift)
        Me.gpbNote.Controls.Add(Me.btnNote_ae)
        Me.gpbNote.Controls.Add(Me.btnNote_space)
        Me.gpbNote.Controls.Add(Me.btnNote_point)
        Me.gpbNote.Controls.Add(Me.btnNote_comma)
        Me.gpbNote.Controls.Add(Me.btnNote_m)
        Me.gpbNote.Controls.Add(Me.btnNote_n)
        Me.gpbNote.Controls.Add(Me.btnNote_b)
        Me.gpbNote.Controls.Add(Me.btnNote_v)
        Me.gpbNote.Controls.Add(Me.btnNote_c)
        Me.gpbNote.Controls.Add(Me.btnNote_x)
        Me.gpbNote.Controls.Add(Me.btnNote_z)
        Me.gpbNote.Controls.Add(Me.btnNote_oo)
        Me.gpbNote.Controls.Add(Me.btnNote_l)
        Me.gpbNote.Controls.Add(Me.btnNote_k)
        Me.gpbNote.Controls.Add(Me.btnNote_j)
        Me.gpbNote.Controls.Add(Me.btnNote_h)
        Me.gpbNote.Controls.Add(Me.btnNote_g)
        Me.gpbNote.Controls.Add(Me.btnNote_f)
        Me.gpbNote.Controls.Add(Me.btnNote_d)
        Me.gpbNote.Controls.Add(Me.btnNote_s)
        Me.gpbNote.Controls.Add(Me.btnNote_a)
        Me.gpbNote.Controls.Add(Me.btnNote_aa)
        Me.gpbNote.Controls.Add(Me.btnNote_p)
        Me.gpbNote.Controls.Add(Me.btnNote_o)
        Me.gpbNote.Controls.Add(Me.btnNote_i)
        Me.gpbNote.Controls.Add(Me.btnNote_u)
        Me.gpbNote.Controls.Add(Me.btnNote_y)
        Me.gpbNote.Controls.Add(Me.btnNote_t)
        Me.gpbNote.Controls.Add(Me.btnNote_r)
        Me.gpbNote.Controls.Add(Me.btnNote_e)
        Me.gpbNote.Controls.Add(Me.btnNote_w)
        Me.gpbNote.Controls.Add(Me.btnNote_q)
        Me.gpbNote.Controls.Add(Me.btnNote_add)
        Me.gpbNote.Controls.Add(Me.btnNote_0)
        Me.gpbNote.Controls.Add(Me.btnNote_1)
        Me.gpbNote.Controls.Add(Me.btnNote_2)
        Me.gpbNote.Controls.Add(Me.btnNote_3)
        Me.gpbNote.Controls.Add(Me.btnNote_4)
        Me.gpbNote.Controls.Add(Me.btnNote_5)
        Me.gpbNote.Controls.Add(Me.btnNote_6)
        Me.gpbNote.Controls.Add(Me.btnNote_7)
        Me.gpbNote.Controls.Add(Me.btnNote_8)
        Me.gpbNote.Controls.Add(Me.btnNote_9)
        Me.gpbNote.Controls.Add(Me.btnNote_cancel)
        Me.gpbNote.Controls.Add(Me.btnNote_save)
        Me.gpbNote.Controls.Add(Me.btnNote_delete)
        Me.gpbNote.Controls.Add(Me.btnNote_backspace)
        Me.btnNote_shift.Location = New System.Drawing.Point(6, 164)
        Me.btnNote_shift.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_shift.Text = "Shift"
        Me.btnNote_ae.Location = New System.Drawing.Point(566, 116)
        Me.btnNote_ae.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_ae.Text = "Ä"
        Me.btnNote_space.Location = New System.Drawing.Point(6, 212)
        Me.btnNote_space.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_space.Text = "Space"
        Me.btnNote_point.Location = New System.Drawing.Point(510, 164)
        Me.btnNote_point.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_point.Text = "."
        Me.btnNote_comma.Location = New System.Drawing.Point(454, 164)
        Me.btnNote_comma.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_comma.Text = ","
        Me.btnNote_m.Location = New System.Drawing.Point(398, 164)
        Me.btnNote_m.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_m.Text = "M"
        Me.btnNote_n.Location = New System.Drawing.Point(342, 164)
        Me.btnNote_n.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_n.Text = "N"
        Me.btnNote_b.Location = New System.Drawing.Point(286, 164)
        Me.btnNote_b.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_b.Text = "B"
        Me.btnNote_v.Location = New System.Drawing.Point(230, 164)
        Me.btnNote_v.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_v.Text = "V"
        Me.btnNote_c.Location = New System.Drawing.Point(174, 164)
        Me.btnNote_c.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_c.Text = "C"
        Me.btnNote_x.Location = New System.Drawing.Point(118, 164)
        Me.btnNote_x.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_x.Text = "X"
        Me.btnNote_z.Location = New System.Drawing.Point(62, 164)
        Me.btnNote_z.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_z.Text = "Z"
        Me.btnNote_oo.Location = New System.Drawing.Point(510, 116)
        Me.btnNote_oo.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_oo.Text = "Ö"
        Me.btnNote_l.Location = New System.Drawing.Point(454, 116)
        Me.btnNote_l.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_l.Text = "L"
        Me.btnNote_k.Location = New System.Drawing.Point(398, 116)
        Me.btnNote_k.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_k.Text = "K"
        Me.btnNote_j.Location = New System.Drawing.Point(342, 116)
        Me.btnNote_j.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_j.Text = "J"
        Me.btnNote_h.Location = New System.Drawing.Point(286, 116)
        Me.btnNote_h.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_h.Text = "H"
        Me.btnNote_g.Location = New System.Drawing.Point(230, 116)
        Me.btnNote_g.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_g.Text = "G"
        Me.btnNote_f.Location = New System.Drawing.Point(174, 116)
        Me.btnNote_f.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_f.Text = "F"
        Me.btnNote_d.Location = New System.Drawing.Point(118, 116)
        Me.btnNote_d.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_d.Text = "D"
        Me.btnNote_s.Location = New System.Drawing.Point(62, 116)
        Me.btnNote_s.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_s.Text = "S"
        Me.btnNote_a.Location = New System.Drawing.Point(6, 116)
        Me.btnNote_a.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_a.Text = "A"
        Me.btnNote_aa.Location = New System.Drawing.Point(566, 68)
        Me.btnNote_aa.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_aa.Text = "Å"
        Me.btnNote_p.Location = New System.Drawing.Point(510, 68)
        Me.btnNote_p.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_p.Text = "P"
        Me.btnNote_o.Location = New System.Drawing.Point(454, 68)
        Me.btnNote_o.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_o.Text = "O"
        Me.btnNote_i.Location = New System.Drawing.Point(398, 68)
        Me.btnNote_i.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_i.Text = "I"
        Me.btnNote_u.Location = New System.Drawing.Point(342, 68)
        Me.btnNote_u.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_u.Text = "U"
        Me.btnNote_y.Location = New System.Drawing.Point(286, 68)
        Me.btnNote_y.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_y.Text = "Y"
        Me.btnNote_t.Location = New System.Drawing.Point(230, 68)
        Me.btnNote_t.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_t.Text = "T"
        Me.btnNote_r.Location = New System.Drawing.Point(174, 68)
        Me.btnNote_r.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_r.Text = "R"
        Me.btnNote_e.Location = New System.Drawing.Point(118, 68)
        Me.btnNote_e.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_e.Text = "E"
        Me.btnNote_w.Location = New System.Drawing.Point(62, 68)
        Me.btnNote_w.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_w.Text = "W"
        Me.btnNote_q.Location = New System.Drawing.Point(6, 68)
        Me.btnNote_q.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_add.Location = New System.Drawing.Point(6, 260)
        Me.btnNote_add.Size = New System.Drawing.Size(90, 48)
        Me.btnNote_add.Text = "Add"
        Me.btnNote_0.Location = New System.Drawing.Point(510, 20)
        Me.btnNote_0.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_0.Text = "0"
        Me.btnNote_1.Location = New System.Drawing.Point(6, 20)
        Me.btnNote_1.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_1.Text = "1"
        Me.btnNote_2.Location = New System.Drawing.Point(62, 20)
        Me.btnNote_2.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_2.Text = "2"
        Me.btnNote_3.Location = New System.Drawing.Point(118, 20)
        Me.btnNote_3.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_3.Text = "3"
        Me.btnNote_4.Location = New System.Drawing.Point(174, 20)
        Me.btnNote_4.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_4.Text = "4"
        Me.btnNote_5.Location = New System.Drawing.Point(230, 20)
        Me.btnNote_5.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_5.Text = "5"
        Me.btnNote_6.Location = New System.Drawing.Point(286, 20)
        Me.btnNote_6.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_6.Text = "6"
        Me.btnNote_7.Location = New System.Drawing.Point(342, 20)
        Me.btnNote_7.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_7.Text = "7"
        Me.btnNote_8.Location = New System.Drawing.Point(398, 20)
        Me.btnNote_8.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_8.Text = "8"
        Me.btnNote_9.Location = New System.Drawing.Point(454, 20)
        Me.btnNote_9.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_9.Text = "9"
        Me.btnNote_cancel.Location = New System.Drawing.Point(102, 260)
        Me.btnNote_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnNote_save.Location = New System.Drawing.Point(198, 260)
        Me.btnNote_save.Size = New System.Drawing.Size(90, 48)
        Me.btnNote_delete.Location = New System.Drawing.Point(622, 20)
        Me.btnNote_delete.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_backspace.Location = New System.Drawing.Point(566, 20)
        Me.btnNote_backspace.Size = New System.Drawing.Size(52, 44)
        Me.btnNote_backspace.Text = "<-"
        Me.tabpGood_qty.AutoScroll = True
        Me.tabpGood_qty.Controls.Add(Me.btnEnter)
        Me.tabpGood_qty.Controls.Add(Me.gpbGood_qty_head)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_minus)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_dot)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_cancel)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_save)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_c)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_0)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_1)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_2)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_3)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_4)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_5)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_6)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_7)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_8)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_9)
        Me.tabpGood_qty.Controls.Add(Me.lblGood_qty_number)
        Me.tabpGood_qty.Controls.Add(Me.txtGood_qty_number)
        Me.tabpGood_qty.Controls.Add(Me.btnGood_qty_history)
        Me.tabpGood_qty.Controls.Add(Me.btnStock_balance_change_plus)
        Me.btnEnter.Location = New System.Drawing.Point(6, 6)
        Me.btnEnter.Size = New System.Drawing.Size(90, 48)
        Me.btnEnter.Text = "Enter"
        Me.gpbGood_qty_head.Location = New System.Drawing.Point(102, 6)
        Me.gpbGood_qty_head.Size = New System.Drawing.Size(176, 64)
        Me.btnGood_qty_minus.Location = New System.Drawing.Point(210, 244)
        Me.btnGood_qty_minus.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_minus.Text = "-"
        Me.btnGood_qty_dot.Location = New System.Drawing.Point(142, 244)
        Me.btnGood_qty_dot.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_dot.Text = "."
        Me.btnGood_qty_cancel.Location = New System.Drawing.Point(6, 300)
        Me.btnGood_qty_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnGood_qty_save.Location = New System.Drawing.Point(102, 300)
        Me.btnGood_qty_save.Size = New System.Drawing.Size(90, 48)
        Me.btnGood_qty_c.Location = New System.Drawing.Point(6, 244)
        Me.btnGood_qty_c.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_0.Location = New System.Drawing.Point(74, 244)
        Me.btnGood_qty_0.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_0.Text = "0"
        Me.btnGood_qty_1.Location = New System.Drawing.Point(6, 188)
        Me.btnGood_qty_1.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_1.Text = "1"
        Me.btnGood_qty_2.Location = New System.Drawing.Point(74, 188)
        Me.btnGood_qty_2.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_2.Text = "2"
        Me.btnGood_qty_3.Location = New System.Drawing.Point(142, 188)
        Me.btnGood_qty_3.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_3.Text = "3"
        Me.btnGood_qty_4.Location = New System.Drawing.Point(6, 132)
        Me.btnGood_qty_4.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_4.Text = "4"
        Me.btnGood_qty_5.Location = New System.Drawing.Point(74, 132)
        Me.btnGood_qty_5.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_5.Text = "5"
        Me.btnGood_qty_6.Location = New System.Drawing.Point(142, 132)
        Me.btnGood_qty_6.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_6.Text = "6"
        Me.btnGood_qty_7.Location = New System.Drawing.Point(6, 76)
        Me.btnGood_qty_7.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_7.Text = "7"
        Me.btnGood_qty_8.Location = New System.Drawing.Point(74, 76)
        Me.btnGood_qty_8.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_8.Text = "8"
        Me.btnGood_qty_9.Location = New System.Drawing.Point(142, 76)
        Me.btnGood_qty_9.Size = New System.Drawing.Size(64, 52)
        Me.btnGood_qty_9.Text = "9"
        Me.lblGood_qty_number.Location = New System.Drawing.Point(198, 300)
        Me.lblGood_qty_number.Size = New System.Drawing.Size(120, 24)
        Me.txtGood_qty_number.Location = New System.Drawing.Point(324, 300)
        Me.txtGood_qty_number.Size = New System.Drawing.Size(220, 26)
        Me.btnGood_qty_history.Location = New System.Drawing.Point(550, 300)
        Me.btnGood_qty_history.Size = New System.Drawing.Size(90, 48)
        Me.btnStock_balance_change_plus.Location = New System.Drawing.Point(646, 300)
        Me.btnStock_balance_change_plus.Size = New System.Drawing.Size(216, 48)
        Me.gpbGood_qty_head.Controls.Add(Me.picGood_qty)
        Me.gpbGood_qty_head.Controls.Add(Me.lblGood_qty)
        Me.picGood_qty.Location = New System.Drawing.Point(6, 20)
        Me.picGood_qty.Size = New System.Drawing.Size(32, 32)
        Me.lblGood_qty.Location = New System.Drawing.Point(44, 20)
        Me.lblGood_qty.Size = New System.Drawing.Size(120, 24)
        Me.tabpFirst_piece.AutoScroll = True
        Me.tabpFirst_piece.Controls.Add(Me.btnEnter_first_p_machine_stop)
        Me.tabpFirst_piece.Controls.Add(Me.btnEnter_first_p_machine_suo)
        Me.tabpFirst_piece.Controls.Add(Me.btnEnter_first_p_machine_running)
        Me.tabpFirst_piece.Controls.Add(Me.btnEnter_first_p_machine_status)
        Me.tabpFirst_piece.Controls.Add(Me.gpbEnter_first_piece)
        Me.tabpFirst_piece.Controls.Add(Me.lblEnter_first_p_plan_setup)
        Me.tabpFirst_piece.Controls.Add(Me.lblEnter_first_p_used_setup)
        Me.tabpFirst_piece.Controls.Add(Me.lblEnter_first_p_remaining_setup)
        Me.tabpFirst_piece.Controls.Add(Me.lblFirst_piece_chosen_setup_code)
        Me.tabpFirst_piece.Controls.Add(Me.Button1)
        Me.tabpFirst_piece.Controls.Add(Me.btnManual_machine_add)
        Me.tabpFirst_piece.Controls.Add(Me.tlpFirst_piece_control)
        Me.tabpFirst_piece.Controls.Add(Me.lblFirst_piece_time)
        Me.btnEnter_first_p_machine_stop.Location = New System.Drawing.Point(6, 6)
        Me.btnEnter_first_p_machine_stop.Size = New System.Drawing.Size(224, 48)
        Me.btnEnter_first_p_machine_suo.Location = New System.Drawing.Point(236, 6)
        Me.btnEnter_first_p_machine_suo.Size = New System.Drawing.Size(216, 48)
        Me.btnEnter_first_p_machine_running.Location = New System.Drawing.Point(458, 6)
        Me.btnEnter_first_p_machine_running.Size = New System.Drawing.Size(248, 48)
        Me.btnEnter_first_p_machine_status.Location = New System.Drawing.Point(6, 60)
        Me.btnEnter_first_p_machine_status.Size = New System.Drawing.Size(240, 48)
        Me.btnEnter_first_p_machine_status.Text = "Enter first p machine status"
        Me.gpbEnter_first_piece.Location = New System.Drawing.Point(6, 114)
        Me.gpbEnter_first_piece.Size = New System.Drawing.Size(824, 146)
        Me.lblEnter_first_p_plan_setup.Location = New System.Drawing.Point(6, 266)
        Me.lblEnter_first_p_plan_setup.Size = New System.Drawing.Size(120, 24)
        Me.lblEnter_first_p_used_setup.Location = New System.Drawing.Point(132, 266)
        Me.lblEnter_first_p_used_setup.Size = New System.Drawing.Size(120, 24)
        Me.lblEnter_first_p_remaining_setup.Location = New System.Drawing.Point(258, 266)
        Me.lblEnter_first_p_remaining_setup.Size = New System.Drawing.Size(120, 24)
        Me.lblFirst_piece_chosen_setup_code.Location = New System.Drawing.Point(384, 266)
        Me.lblFirst_piece_chosen_setup_code.Size = New System.Drawing.Size(120, 24)
        Me.Button1.Location = New System.Drawing.Point(510, 266)
        Me.Button1.Size = New System.Drawing.Size(90, 48)
        Me.Button1.Text = "Button"
        Me.btnManual_machine_add.Location = New System.Drawing.Point(606, 266)
        Me.btnManual_machine_add.Size = New System.Drawing.Size(160, 48)
        Me.btnManual_machine_add.Text = "Manual machine add"
        Me.tlpFirst_piece_control.Location = New System.Drawing.Point(6, 320)
        Me.tlpFirst_piece_control.Size = New System.Drawing.Size(260, 54)
        Me.lblFirst_piece_time.Location = New System.Drawing.Point(272, 320)
        Me.lblFirst_piece_time.Size = New System.Drawing.Size(120, 24)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_head)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_machine_dep)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_dep)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_machine_id)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_planned)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_used)
        Me.gpbEnter_first_piece.Controls.Add(Me.gpbEnter_first_piece_reamin)
        Me.gpbEnter_first_piece_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbEnter_first_piece_head.Size = New System.Drawing.Size(176, 64)
        Me.gpbEnter_first_piece_machine_dep.Location = New System.Drawing.Point(188, 20)
        Me.gpbEnter_first_piece_machine_dep.Size = New System.Drawing.Size(120, 44)
        Me.gpbEnter_first_piece_dep.Location = New System.Drawing.Point(314, 20)
        Me.gpbEnter_first_piece_dep.Size = New System.Drawing.Size(120, 44)
        Me.gpbEnter_first_piece_machine_id.Location = New System.Drawing.Point(440, 20)
        Me.gpbEnter_first_piece_machine_id.Size = New System.Drawing.Size(120, 44)
        Me.gpbEnter_first_piece_planned.Location = New System.Drawing.Point(566, 20)
        Me.gpbEnter_first_piece_planned.Size = New System.Drawing.Size(120, 44)
        Me.gpbEnter_first_piece_used.Location = New System.Drawing.Point(692, 20)
        Me.gpbEnter_first_piece_used.Size = New System.Drawing.Size(120, 44)
        Me.gpbEnter_first_piece_reamin.Location = New System.Drawing.Point(6, 90)
        Me.gpbEnter_first_piece_reamin.Size = New System.Drawing.Size(120, 44)
        Me.gpbEnter_first_piece_head.Controls.Add(Me.picEnter_first_piece)
        Me.gpbEnter_first_piece_head.Controls.Add(Me.lblFirst_piece_control)
        Me.picEnter_first_piece.Location = New System.Drawing.Point(6, 20)
        Me.picEnter_first_piece.Size = New System.Drawing.Size(32, 32)
        Me.lblFirst_piece_control.Location = New System.Drawing.Point(44, 20)
        Me.lblFirst_piece_control.Size = New System.Drawing.Size(120, 24)
        Me.tlpFirst_piece_control.Controls.Add(Me.btnFirst_piece_control_ready, 0, 0)
        Me.tlpFirst_piece_control.Controls.Add(Me.btnFirst_piece_control_cancel, 1, 0)
        Me.tlpFirst_piece_control.ColumnCount = 3
        Me.tlpFirst_piece_control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpFirst_piece_control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpFirst_piece_control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpFirst_piece_control.RowCount = 1
        Me.tlpFirst_piece_control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.btnFirst_piece_control_ready.Size = New System.Drawing.Size(120, 48)
        Me.btnFirst_piece_control_cancel.Size = New System.Drawing.Size(128, 48)
        Me.tabpEnter_start_up_scarp.AutoScroll = True
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.txtScrap_qty)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.gpbEtner_start_up_scrap)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.picEnter_start_up_scrap)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.lblStart_up_scrap_scrap)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.btnEnter_start_up_scrap_cancel)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.lblStart_up_scrap_prod_qty)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.lblStart_up_scrap_prod_qty2)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.lblStart_up_scrap_prod_qty3)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.lblStart_up_scrap_first_ready)
        Me.tabpEnter_start_up_scarp.Controls.Add(Me.btnSave_scrap)
        Me.txtScrap_qty.Location = New System.Drawing.Point(6, 6)
        Me.txtScrap_qty.Size = New System.Drawing.Size(220, 26)
        Me.gpbEtner_start_up_scrap.Location = New System.Drawing.Point(422, 6)
        Me.gpbEtner_start_up_scrap.Size = New System.Drawing.Size(120, 44)
        Me.picEnter_start_up_scrap.Location = New System.Drawing.Point(548, 6)
        Me.picEnter_start_up_scrap.Size = New System.Drawing.Size(32, 32)
        Me.lblStart_up_scrap_scrap.Location = New System.Drawing.Point(586, 6)
        Me.lblStart_up_scrap_scrap.Size = New System.Drawing.Size(120, 24)
        Me.btnEnter_start_up_scrap_cancel.Location = New System.Drawing.Point(6, 60)
        Me.btnEnter_start_up_scrap_cancel.Size = New System.Drawing.Size(232, 48)
        Me.lblStart_up_scrap_prod_qty.Location = New System.Drawing.Point(244, 60)
        Me.lblStart_up_scrap_prod_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_up_scrap_prod_qty2.Location = New System.Drawing.Point(370, 60)
        Me.lblStart_up_scrap_prod_qty2.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_up_scrap_prod_qty3.Location = New System.Drawing.Point(496, 60)
        Me.lblStart_up_scrap_prod_qty3.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_up_scrap_first_ready.Location = New System.Drawing.Point(622, 60)
        Me.lblStart_up_scrap_first_ready.Size = New System.Drawing.Size(120, 24)
        Me.btnSave_scrap.Location = New System.Drawing.Point(6, 114)
        Me.btnSave_scrap.Size = New System.Drawing.Size(96, 48)
        Me.tabpEnter_start_up_scarp_confirm.AutoScroll = True
        Me.tabpEnter_start_up_scarp_confirm.Controls.Add(Me.btnStart_up_scrap_confirm)
        Me.tabpEnter_start_up_scarp_confirm.Controls.Add(Me.lblStart_up_scrap_confirm)
        Me.tabpEnter_start_up_scarp_confirm.Controls.Add(Me.gpbEnter_start_up_scrap_confirm_head)
        Me.tabpEnter_start_up_scarp_confirm.Controls.Add(Me.btnStart_up_scrap_cancel)
        Me.btnStart_up_scrap_confirm.Location = New System.Drawing.Point(6, 6)
        Me.btnStart_up_scrap_confirm.Size = New System.Drawing.Size(192, 48)
        Me.lblStart_up_scrap_confirm.Location = New System.Drawing.Point(204, 6)
        Me.lblStart_up_scrap_confirm.Size = New System.Drawing.Size(120, 24)
        Me.gpbEnter_start_up_scrap_confirm_head.Location = New System.Drawing.Point(330, 6)
        Me.gpbEnter_start_up_scrap_confirm_head.Size = New System.Drawing.Size(176, 64)
        Me.gpbEnter_start_up_scrap_confirm_head.Controls.Add(Me.picEnter_start_up_scrap_confirm)
        Me.gpbEnter_start_up_scrap_confirm_head.Controls.Add(Me.lblStart_up_scrap_confirm_head)
        Me.picEnter_start_up_scrap_confirm.Location = New System.Drawing.Point(6, 20)
        Me.picEnter_start_up_scrap_confirm.Size = New System.Drawing.Size(32, 32)
        Me.lblStart_up_scrap_confirm_head.Location = New System.Drawing.Point(44, 20)
        Me.lblStart_up_scrap_confirm_head.Size = New System.Drawing.Size(120, 24)
        Me.btnStart_up_scrap_cancel.Location = New System.Drawing.Point(6, 76)
        Me.btnStart_up_scrap_cancel.Size = New System.Drawing.Size(184, 48)
        Me.TabpSF1.AutoScroll = True
        Me.TabpSF1.Controls.Add(Me.btnSF1_cancel)
        Me.TabpSF1.Controls.Add(Me.btnSF1_save)
        Me.TabpSF1.Controls.Add(Me.btnSF1_C)
        Me.TabpSF1.Controls.Add(Me.BtnSF1_0)
        Me.TabpSF1.Controls.Add(Me.btnSF1_1)
        Me.TabpSF1.Controls.Add(Me.btnSF1_2)
        Me.TabpSF1.Controls.Add(Me.btnSF1_3)
        Me.TabpSF1.Controls.Add(Me.btnSF1_4)
        Me.TabpSF1.Controls.Add(Me.btnSF1_5)
        Me.TabpSF1.Controls.Add(Me.btnSF1_6)
        Me.TabpSF1.Controls.Add(Me.btnSF1_7)
        Me.TabpSF1.Controls.Add(Me.btnSF1_8)
        Me.TabpSF1.Controls.Add(Me.btnSF1_9)
        Me.TabpSF1.Controls.Add(Me.lblSF1)
        Me.TabpSF1.Controls.Add(Me.txt_SF1_qty)
        Me.TabpSF1.Controls.Add(Me.gpbSF1_head)
        Me.TabpSF1.Controls.Add(Me.gpbSF129)
        Me.TabpSF1.Controls.Add(Me.lblSF129_text)
        Me.TabpSF1.Controls.Add(Me.btnSF129_hide)
        Me.TabpSF1.Controls.Add(Me.btnSF129_config)
        Me.TabpSF1.Controls.Add(Me.tlpSF129)
        Me.TabpSF1.Controls.Add(Me.pbSF174_1)
        Me.TabpSF1.Controls.Add(Me.pbSF174_2)
        Me.TabpSF1.Controls.Add(Me.btnCacnel_cancellation)
        Me.TabpSF1.Controls.Add(Me.pbSF196_running_man)
        Me.TabpSF1.Controls.Add(Me.pbSF196_checked_flag)
        Me.btnSF1_cancel.Location = New System.Drawing.Point(6, 6)
        Me.btnSF1_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnSF1_save.Location = New System.Drawing.Point(102, 6)
        Me.btnSF1_save.Size = New System.Drawing.Size(90, 48)
        Me.btnSF1_C.Location = New System.Drawing.Point(6, 228)
        Me.btnSF1_C.Size = New System.Drawing.Size(64, 52)
        Me.BtnSF1_0.Location = New System.Drawing.Point(74, 228)
        Me.BtnSF1_0.Size = New System.Drawing.Size(64, 52)
        Me.BtnSF1_0.Text = "0"
        Me.btnSF1_1.Location = New System.Drawing.Point(6, 172)
        Me.btnSF1_1.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_1.Text = "1"
        Me.btnSF1_2.Location = New System.Drawing.Point(74, 172)
        Me.btnSF1_2.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_2.Text = "2"
        Me.btnSF1_3.Location = New System.Drawing.Point(142, 172)
        Me.btnSF1_3.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_3.Text = "3"
        Me.btnSF1_4.Location = New System.Drawing.Point(6, 116)
        Me.btnSF1_4.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_4.Text = "4"
        Me.btnSF1_5.Location = New System.Drawing.Point(74, 116)
        Me.btnSF1_5.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_5.Text = "5"
        Me.btnSF1_6.Location = New System.Drawing.Point(142, 116)
        Me.btnSF1_6.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_6.Text = "6"
        Me.btnSF1_7.Location = New System.Drawing.Point(6, 60)
        Me.btnSF1_7.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_7.Text = "7"
        Me.btnSF1_8.Location = New System.Drawing.Point(74, 60)
        Me.btnSF1_8.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_8.Text = "8"
        Me.btnSF1_9.Location = New System.Drawing.Point(142, 60)
        Me.btnSF1_9.Size = New System.Drawing.Size(64, 52)
        Me.btnSF1_9.Text = "9"
        Me.lblSF1.Location = New System.Drawing.Point(6, 284)
        Me.lblSF1.Size = New System.Drawing.Size(72, 24)
        Me.txt_SF1_qty.Location = New System.Drawing.Point(84, 284)
        Me.txt_SF1_qty.Size = New System.Drawing.Size(220, 26)
        Me.gpbSF1_head.Location = New System.Drawing.Point(310, 284)
        Me.gpbSF1_head.Size = New System.Drawing.Size(176, 64)
        Me.gpbSF129.Location = New System.Drawing.Point(492, 284)
        Me.gpbSF129.Size = New System.Drawing.Size(120, 44)
        Me.lblSF129_text.Location = New System.Drawing.Point(618, 284)
        Me.lblSF129_text.Size = New System.Drawing.Size(72, 24)
        Me.btnSF129_hide.Location = New System.Drawing.Point(696, 284)
        Me.btnSF129_hide.Size = New System.Drawing.Size(96, 48)
        Me.btnSF129_hide.Text = "Sf129 hide"
        Me.btnSF129_config.Location = New System.Drawing.Point(6, 354)
        Me.btnSF129_config.Size = New System.Drawing.Size(112, 48)
        Me.btnSF129_config.Text = "Sf129 config"
        Me.tlpSF129.Location = New System.Drawing.Point(6, 408)
        Me.tlpSF129.Size = New System.Drawing.Size(840, 400)
        Me.pbSF174_1.Location = New System.Drawing.Point(6, 814)
        Me.pbSF174_1.Size = New System.Drawing.Size(32, 32)
        Me.pbSF174_2.Location = New System.Drawing.Point(44, 814)
        Me.pbSF174_2.Size = New System.Drawing.Size(32, 32)
        Me.btnCacnel_cancellation.Location = New System.Drawing.Point(82, 814)
        Me.btnCacnel_cancellation.Size = New System.Drawing.Size(168, 48)
        Me.pbSF196_running_man.Location = New System.Drawing.Point(256, 814)
        Me.pbSF196_running_man.Size = New System.Drawing.Size(32, 32)
        Me.pbSF196_checked_flag.Location = New System.Drawing.Point(294, 814)
        Me.pbSF196_checked_flag.Size = New System.Drawing.Size(32, 32)
        Me.gpbSF1_head.Controls.Add(Me.picSF1)
        Me.gpbSF1_head.Controls.Add(Me.lblSF1_head)
        Me.picSF1.Location = New System.Drawing.Point(6, 20)
        Me.picSF1.Size = New System.Drawing.Size(32, 32)
        Me.lblSF1_head.Location = New System.Drawing.Point(44, 20)
        Me.lblSF1_head.Size = New System.Drawing.Size(120, 24)
        Me.tlpSF129.ColumnCount = 3
        Me.tlpSF129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF129.RowCount = 1
        Me.tlpSF129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpStopreason_group.AutoScroll = True
        Me.tabpStopreason_group.Controls.Add(Me.lblStopreason_group_lst_head)
        Me.tabpStopreason_group.Controls.Add(Me.gpbStop_reason_group_head)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_cancel)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_choice)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_down)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_up)
        Me.tabpStopreason_group.Controls.Add(Me.lstStopreason_group)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_history)
        Me.tabpStopreason_group.Controls.Add(Me.lblSF2_location)
        Me.tabpStopreason_group.Controls.Add(Me.lblHead1)
        Me.tabpStopreason_group.Controls.Add(Me.lblHead2)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_helptext)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_choice_and_text)
        Me.lblStopreason_group_lst_head.Location = New System.Drawing.Point(6, 6)
        Me.lblStopreason_group_lst_head.Size = New System.Drawing.Size(120, 24)
        Me.gpbStop_reason_group_head.Location = New System.Drawing.Point(132, 6)
        Me.gpbStop_reason_group_head.Size = New System.Drawing.Size(176, 64)
        Me.btnStopreason_group_cancel.Location = New System.Drawing.Point(314, 6)
        Me.btnStopreason_group_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnStopreason_group_choice.Location = New System.Drawing.Point(410, 6)
        Me.btnStopreason_group_choice.Size = New System.Drawing.Size(90, 48)
        Me.btnStopreason_group_down.Location = New System.Drawing.Point(506, 6)
        Me.btnStopreason_group_down.Size = New System.Drawing.Size(90, 48)
        Me.btnStopreason_group_down.Text = "Down"
        Me.btnStopreason_group_up.Location = New System.Drawing.Point(602, 6)
        Me.btnStopreason_group_up.Size = New System.Drawing.Size(90, 48)
        Me.btnStopreason_group_up.Text = "Up"
        Me.lstStopreason_group.Location = New System.Drawing.Point(6, 76)
        Me.lstStopreason_group.Size = New System.Drawing.Size(420, 260)
        Me.btnStopreason_group_history.Location = New System.Drawing.Point(432, 76)
        Me.btnStopreason_group_history.Size = New System.Drawing.Size(90, 48)
        Me.lblSF2_location.Location = New System.Drawing.Point(528, 76)
        Me.lblSF2_location.Size = New System.Drawing.Size(120, 24)
        Me.lblHead1.Location = New System.Drawing.Point(654, 76)
        Me.lblHead1.Size = New System.Drawing.Size(120, 24)
        Me.lblHead2.Location = New System.Drawing.Point(6, 342)
        Me.lblHead2.Size = New System.Drawing.Size(120, 24)
        Me.btnStopreason_group_helptext.Location = New System.Drawing.Point(132, 342)
        Me.btnStopreason_group_helptext.Size = New System.Drawing.Size(90, 48)
        Me.btnStopreason_group_choice_and_text.Location = New System.Drawing.Point(228, 342)
        Me.btnStopreason_group_choice_and_text.Size = New System.Drawing.Size(136, 48)
        Me.gpbStop_reason_group_head.Controls.Add(Me.picStop_reason_group)
        Me.gpbStop_reason_group_head.Controls.Add(Me.lblStopreason_group_head)
        Me.picStop_reason_group.Location = New System.Drawing.Point(6, 20)
        Me.picStop_reason_group.Size = New System.Drawing.Size(32, 32)
        Me.lblStopreason_group_head.Location = New System.Drawing.Point(44, 20)
        Me.lblStopreason_group_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpLogin.AutoScroll = True
        Me.tabpLogin.Controls.Add(Me.gpbLogin)
        Me.tabpLogin.Controls.Add(Me.btnSF8_test)
        Me.tabpLogin.Controls.Add(Me.tlpStopreason_history_bottom)
        Me.tabpLogin.Controls.Add(Me.btnStopreason_hst_24h)
        Me.tabpLogin.Controls.Add(Me.btnStopreason_hst_shift_minus_one)
        Me.tabpLogin.Controls.Add(Me.btnStopreason_hst_current_shift)
        Me.tabpLogin.Controls.Add(Me.btnLogin)
        Me.gpbLogin.Location = New System.Drawing.Point(6, 6)
        Me.gpbLogin.Size = New System.Drawing.Size(838, 182)
        Me.btnSF8_test.Location = New System.Drawing.Point(6, 194)
        Me.btnSF8_test.Size = New System.Drawing.Size(90, 48)
        Me.btnSF8_test.Text = "Sf8 test"
        Me.tlpStopreason_history_bottom.Location = New System.Drawing.Point(102, 194)
        Me.tlpStopreason_history_bottom.Size = New System.Drawing.Size(40, 30)
        Me.btnStopreason_hst_24h.Location = New System.Drawing.Point(148, 194)
        Me.btnStopreason_hst_24h.Size = New System.Drawing.Size(160, 48)
        Me.btnStopreason_hst_shift_minus_one.Location = New System.Drawing.Point(314, 194)
        Me.btnStopreason_hst_shift_minus_one.Size = New System.Drawing.Size(256, 48)
        Me.btnStopreason_hst_current_shift.Location = New System.Drawing.Point(576, 194)
        Me.btnStopreason_hst_current_shift.Size = New System.Drawing.Size(240, 48)
        Me.btnLogin.Location = New System.Drawing.Point(6, 248)
        Me.btnLogin.Size = New System.Drawing.Size(90, 48)
        Me.gpbLogin.Controls.Add(Me.gpbLogin_head)
        Me.gpbLogin.Controls.Add(Me.btnLogin_cancel)
        Me.gpbLogin.Controls.Add(Me.btnLogin_ok)
        Me.gpbLogin.Controls.Add(Me.txtLogin_password)
        Me.gpbLogin.Controls.Add(Me.txtLogin_username)
        Me.gpbLogin.Controls.Add(Me.lblLogin_password)
        Me.gpbLogin.Controls.Add(Me.lblLogin_username)
        Me.gpbLogin.Controls.Add(Me.txtLogin_alternative_webservice)
        Me.gpbLogin.Controls.Add(Me.lblLogin_alternative_webservice)
        Me.gpbLogin.Controls.Add(Me.btnLogin_save_backup_serverlist)
        Me.gpbLogin.Controls.Add(Me.lblLogin_backup_ws_servers)
        Me.gpbLogin.Controls.Add(Me.txtLogin_backup_ws_servers)
        Me.gpbLogin_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbLogin_head.Size = New System.Drawing.Size(176, 64)
        Me.btnLogin_cancel.Location = New System.Drawing.Point(188, 20)
        Me.btnLogin_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnLogin_ok.Location = New System.Drawing.Point(284, 20)
        Me.btnLogin_ok.Size = New System.Drawing.Size(90, 48)
        Me.txtLogin_password.Location = New System.Drawing.Point(380, 20)
        Me.txtLogin_password.Size = New System.Drawing.Size(220, 26)
        Me.txtLogin_username.Location = New System.Drawing.Point(606, 20)
        Me.txtLogin_username.Size = New System.Drawing.Size(220, 26)
        Me.lblLogin_password.Location = New System.Drawing.Point(6, 90)
        Me.lblLogin_password.Size = New System.Drawing.Size(120, 24)
        Me.lblLogin_username.Location = New System.Drawing.Point(132, 90)
        Me.lblLogin_username.Size = New System.Drawing.Size(120, 24)
        Me.txtLogin_alternative_webservice.Location = New System.Drawing.Point(258, 90)
        Me.txtLogin_alternative_webservice.Size = New System.Drawing.Size(220, 26)
        Me.lblLogin_alternative_webservice.Location = New System.Drawing.Point(484, 90)
        Me.lblLogin_alternative_webservice.Size = New System.Drawing.Size(120, 24)
        Me.btnLogin_save_backup_serverlist.Location = New System.Drawing.Point(610, 90)
        Me.btnLogin_save_backup_serverlist.Size = New System.Drawing.Size(192, 48)
        Me.lblLogin_backup_ws_servers.Location = New System.Drawing.Point(6, 144)
        Me.lblLogin_backup_ws_servers.Size = New System.Drawing.Size(120, 24)
        Me.txtLogin_backup_ws_servers.Location = New System.Drawing.Point(132, 144)
        Me.txtLogin_backup_ws_servers.Size = New System.Drawing.Size(220, 26)
        Me.gpbLogin_head.Controls.Add(Me.picLogin)
        Me.gpbLogin_head.Controls.Add(Me.lblLogin)
        Me.picLogin.Location = New System.Drawing.Point(6, 20)
        Me.picLogin.Size = New System.Drawing.Size(32, 32)
        Me.lblLogin.Location = New System.Drawing.Point(44, 20)
        Me.lblLogin.Size = New System.Drawing.Size(120, 24)
        Me.tlpStopreason_history_bottom.ColumnCount = 3
        Me.tlpStopreason_history_bottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_bottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_bottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_bottom.RowCount = 1
        Me.tlpStopreason_history_bottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpRunning_orders.AutoScroll = True
        Me.tabpRunning_orders.Controls.Add(Me.picShow_all_running_orders)
        Me.tabpRunning_orders.Controls.Add(Me.gpbRunning_order_head)
        Me.tabpRunning_orders.Controls.Add(Me.btnRunning_orders_stop_order)
        Me.tabpRunning_orders.Controls.Add(Me.btnRunning_orders_stop_all_order)
        Me.tabpRunning_orders.Controls.Add(Me.gpbRunning_orders)
        Me.tabpRunning_orders.Controls.Add(Me.tlpRunning_orders_head)
        Me.tabpRunning_orders.Controls.Add(Me.gbpRO_TAK)
        Me.tabpRunning_orders.Controls.Add(Me.gbpRO_SUO)
        Me.tabpRunning_orders.Controls.Add(Me.gbpRunning_orders_stop_reason)
        Me.tabpRunning_orders.Controls.Add(Me.btnRO_setup)
        Me.tabpRunning_orders.Controls.Add(Me.gpbRO_resource_status)
        Me.tabpRunning_orders.Controls.Add(Me.gpbRO_status_machine_grouping)
        Me.picShow_all_running_orders.Location = New System.Drawing.Point(6, 6)
        Me.picShow_all_running_orders.Size = New System.Drawing.Size(32, 32)
        Me.gpbRunning_order_head.Location = New System.Drawing.Point(44, 6)
        Me.gpbRunning_order_head.Size = New System.Drawing.Size(176, 64)
        Me.btnRunning_orders_stop_order.Location = New System.Drawing.Point(226, 6)
        Me.btnRunning_orders_stop_order.Size = New System.Drawing.Size(96, 48)
        Me.btnRunning_orders_stop_all_order.Location = New System.Drawing.Point(328, 6)
        Me.btnRunning_orders_stop_all_order.Size = New System.Drawing.Size(128, 48)
        Me.gpbRunning_orders.Location = New System.Drawing.Point(6, 76)
        Me.gpbRunning_orders.Size = New System.Drawing.Size(840, 400)
        Me.tlpRunning_orders_head.Location = New System.Drawing.Point(6, 482)
        Me.tlpRunning_orders_head.Size = New System.Drawing.Size(40, 30)
        Me.gbpRO_TAK.Location = New System.Drawing.Point(52, 482)
        Me.gbpRO_TAK.Size = New System.Drawing.Size(120, 44)
        Me.gbpRO_SUO.Location = New System.Drawing.Point(178, 482)
        Me.gbpRO_SUO.Size = New System.Drawing.Size(120, 44)
        Me.gbpRunning_orders_stop_reason.Location = New System.Drawing.Point(304, 482)
        Me.gbpRunning_orders_stop_reason.Size = New System.Drawing.Size(120, 44)
        Me.btnRO_setup.Location = New System.Drawing.Point(430, 482)
        Me.btnRO_setup.Size = New System.Drawing.Size(90, 48)
        Me.gpbRO_resource_status.Location = New System.Drawing.Point(526, 482)
        Me.gpbRO_resource_status.Size = New System.Drawing.Size(120, 44)
        Me.gpbRO_status_machine_grouping.Location = New System.Drawing.Point(652, 482)
        Me.gpbRO_status_machine_grouping.Size = New System.Drawing.Size(120, 44)
        Me.gpbRunning_order_head.Controls.Add(Me.picRunning_orders)
        Me.gpbRunning_order_head.Controls.Add(Me.lblRunning_orders_head)
        Me.picRunning_orders.Location = New System.Drawing.Point(6, 20)
        Me.picRunning_orders.Size = New System.Drawing.Size(32, 32)
        Me.lblRunning_orders_head.Location = New System.Drawing.Point(44, 20)
        Me.lblRunning_orders_head.Size = New System.Drawing.Size(120, 24)
        Me.tlpRunning_orders_head.ColumnCount = 3
        Me.tlpRunning_orders_head.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_head.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_head.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_head.RowCount = 1
        Me.tlpRunning_orders_head.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpCavities.AutoScroll = True
        Me.tabpCavities.Controls.Add(Me.gpbCavities)
        Me.tabpCavities.Controls.Add(Me.picCavities)
        Me.tabpCavities.Controls.Add(Me.lblCavitites)
        Me.tabpCavities.Controls.Add(Me.txtCavities)
        Me.gpbCavities.Location = New System.Drawing.Point(6, 6)
        Me.gpbCavities.Size = New System.Drawing.Size(216, 334)
        Me.picCavities.Location = New System.Drawing.Point(228, 6)
        Me.picCavities.Size = New System.Drawing.Size(32, 32)
        Me.lblCavitites.Location = New System.Drawing.Point(266, 6)
        Me.lblCavitites.Size = New System.Drawing.Size(120, 24)
        Me.txtCavities.Location = New System.Drawing.Point(392, 6)
        Me.txtCavities.Size = New System.Drawing.Size(220, 26)
        Me.gpbCavities.Controls.Add(Me.btnCavities_cancel)
        Me.gpbCavities.Controls.Add(Me.btnCavities_save)
        Me.gpbCavities.Controls.Add(Me.btnCavities_c)
        Me.gpbCavities.Controls.Add(Me.btnCavities_0)
        Me.gpbCavities.Controls.Add(Me.btnCavities_1)
        Me.gpbCavities.Controls.Add(Me.btnCavities_2)
        Me.gpbCavities.Controls.Add(Me.btnCavities_3)
        Me.gpbCavities.Controls.Add(Me.btnCavities_4)
        Me.gpbCavities.Controls.Add(Me.btnCavities_5)
        Me.gpbCavities.Controls.Add(Me.btnCavities_6)
        Me.gpbCavities.Controls.Add(Me.btnCavities_7)
        Me.gpbCavities.Controls.Add(Me.btnCavities_8)
        Me.gpbCavities.Controls.Add(Me.btnCavities_9)
        Me.gpbCavities.Controls.Add(Me.lblCavities_head)
        Me.btnCavities_cancel.Location = New System.Drawing.Point(6, 20)
        Me.btnCavities_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnCavities_save.Location = New System.Drawing.Point(102, 20)
        Me.btnCavities_save.Size = New System.Drawing.Size(90, 48)
        Me.btnCavities_c.Location = New System.Drawing.Point(6, 242)
        Me.btnCavities_c.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_c.Text = "C"
        Me.btnCavities_0.Location = New System.Drawing.Point(74, 242)
        Me.btnCavities_0.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_0.Text = "0"
        Me.btnCavities_1.Location = New System.Drawing.Point(6, 186)
        Me.btnCavities_1.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_1.Text = "1"
        Me.btnCavities_2.Location = New System.Drawing.Point(74, 186)
        Me.btnCavities_2.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_2.Text = "2"
        Me.btnCavities_3.Location = New System.Drawing.Point(142, 186)
        Me.btnCavities_3.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_3.Text = "3"
        Me.btnCavities_4.Location = New System.Drawing.Point(6, 130)
        Me.btnCavities_4.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_4.Text = "4"
        Me.btnCavities_5.Location = New System.Drawing.Point(74, 130)
        Me.btnCavities_5.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_5.Text = "5"
        Me.btnCavities_6.Location = New System.Drawing.Point(142, 130)
        Me.btnCavities_6.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_6.Text = "6"
        Me.btnCavities_7.Location = New System.Drawing.Point(6, 74)
        Me.btnCavities_7.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_7.Text = "7"
        Me.btnCavities_8.Location = New System.Drawing.Point(74, 74)
        Me.btnCavities_8.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_8.Text = "8"
        Me.btnCavities_9.Location = New System.Drawing.Point(142, 74)
        Me.btnCavities_9.Size = New System.Drawing.Size(64, 52)
        Me.btnCavities_9.Text = "9"
        Me.lblCavities_head.Location = New System.Drawing.Point(6, 298)
        Me.lblCavities_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpEmployee.AutoScroll = True
        Me.tabpEmployee.Controls.Add(Me.gpbEmployee)
        Me.tabpEmployee.Controls.Add(Me.txtEmployee)
        Me.gpbEmployee.Location = New System.Drawing.Point(6, 6)
        Me.gpbEmployee.Size = New System.Drawing.Size(684, 390)
        Me.txtEmployee.Location = New System.Drawing.Point(6, 402)
        Me.txtEmployee.Size = New System.Drawing.Size(220, 26)
        Me.gpbEmployee.Controls.Add(Me.gpbEmployee_head)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_shift)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_ae)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_cancel)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_ok)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_space)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_m)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_n)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_b)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_v)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_c)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_x)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_z)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_oo)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_l)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_k)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_j)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_h)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_g)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_f)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_d)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_s)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_a)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_aa)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_p)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_o)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_i)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_u)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_y)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_t)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_r)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_e)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_w)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_q)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_delete)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_0)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_1)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_2)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_3)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_4)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_5)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_6)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_7)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_8)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_9)
        Me.gpbEmployee.Controls.Add(Me.btnEmployee_backspace)
        Me.gpbEmployee.Controls.Add(Me.lblEmployee_id)
        Me.gpbEmployee_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbEmployee_head.Size = New System.Drawing.Size(176, 64)
        Me.btnEmployee_shift.Location = New System.Drawing.Point(6, 234)
        Me.btnEmployee_shift.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_shift.Text = "Shift"
        Me.btnEmployee_ae.Location = New System.Drawing.Point(566, 186)
        Me.btnEmployee_ae.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_ae.Text = "Ä"
        Me.btnEmployee_cancel.Location = New System.Drawing.Point(6, 330)
        Me.btnEmployee_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnEmployee_ok.Location = New System.Drawing.Point(102, 330)
        Me.btnEmployee_ok.Size = New System.Drawing.Size(90, 48)
        Me.btnEmployee_space.Location = New System.Drawing.Point(6, 282)
        Me.btnEmployee_space.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_space.Text = "Space"
        Me.btnEmployee_m.Location = New System.Drawing.Point(398, 234)
        Me.btnEmployee_m.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_m.Text = "M"
        Me.btnEmployee_n.Location = New System.Drawing.Point(342, 234)
        Me.btnEmployee_n.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_n.Text = "N"
        Me.btnEmployee_b.Location = New System.Drawing.Point(286, 234)
        Me.btnEmployee_b.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_b.Text = "B"
        Me.btnEmployee_v.Location = New System.Drawing.Point(230, 234)
        Me.btnEmployee_v.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_v.Text = "V"
        Me.btnEmployee_c.Location = New System.Drawing.Point(174, 234)
        Me.btnEmployee_c.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_c.Text = "C"
        Me.btnEmployee_x.Location = New System.Drawing.Point(118, 234)
        Me.btnEmployee_x.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_x.Text = "X"
        Me.btnEmployee_z.Location = New System.Drawing.Point(62, 234)
        Me.btnEmployee_z.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_z.Text = "Z"
        Me.btnEmployee_oo.Location = New System.Drawing.Point(510, 186)
        Me.btnEmployee_oo.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_oo.Text = "Ö"
        Me.btnEmployee_l.Location = New System.Drawing.Point(454, 186)
        Me.btnEmployee_l.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_l.Text = "L"
        Me.btnEmployee_k.Location = New System.Drawing.Point(398, 186)
        Me.btnEmployee_k.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_k.Text = "K"
        Me.btnEmployee_j.Location = New System.Drawing.Point(342, 186)
        Me.btnEmployee_j.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_j.Text = "J"
        Me.btnEmployee_h.Location = New System.Drawing.Point(286, 186)
        Me.btnEmployee_h.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_h.Text = "H"
        Me.btnEmployee_g.Location = New System.Drawing.Point(230, 186)
        Me.btnEmployee_g.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_g.Text = "G"
        Me.btnEmployee_f.Location = New System.Drawing.Point(174, 186)
        Me.btnEmployee_f.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_f.Text = "F"
        Me.btnEmployee_d.Location = New System.Drawing.Point(118, 186)
        Me.btnEmployee_d.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_d.Text = "D"
        Me.btnEmployee_s.Location = New System.Drawing.Point(62, 186)
        Me.btnEmployee_s.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_s.Text = "S"
        Me.btnEmployee_a.Location = New System.Drawing.Point(6, 186)
        Me.btnEmployee_a.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_a.Text = "A"
        Me.btnEmployee_aa.Location = New System.Drawing.Point(566, 138)
        Me.btnEmployee_aa.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_aa.Text = "Å"
        Me.btnEmployee_p.Location = New System.Drawing.Point(510, 138)
        Me.btnEmployee_p.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_p.Text = "P"
        Me.btnEmployee_o.Location = New System.Drawing.Point(454, 138)
        Me.btnEmployee_o.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_o.Text = "O"
        Me.btnEmployee_i.Location = New System.Drawing.Point(398, 138)
        Me.btnEmployee_i.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_i.Text = "I"
        Me.btnEmployee_u.Location = New System.Drawing.Point(342, 138)
        Me.btnEmployee_u.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_u.Text = "U"
        Me.btnEmployee_y.Location = New System.Drawing.Point(286, 138)
        Me.btnEmployee_y.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_y.Text = "Y"
        Me.btnEmployee_t.Location = New System.Drawing.Point(230, 138)
        Me.btnEmployee_t.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_t.Text = "T"
        Me.btnEmployee_r.Location = New System.Drawing.Point(174, 138)
        Me.btnEmployee_r.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_r.Text = "R"
        Me.btnEmployee_e.Location = New System.Drawing.Point(118, 138)
        Me.btnEmployee_e.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_e.Text = "E"
        Me.btnEmployee_w.Location = New System.Drawing.Point(62, 138)
        Me.btnEmployee_w.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_w.Text = "W"
        Me.btnEmployee_q.Location = New System.Drawing.Point(6, 138)
        Me.btnEmployee_q.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_delete.Location = New System.Drawing.Point(622, 90)
        Me.btnEmployee_delete.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_0.Location = New System.Drawing.Point(510, 90)
        Me.btnEmployee_0.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_0.Text = "0"
        Me.btnEmployee_1.Location = New System.Drawing.Point(6, 90)
        Me.btnEmployee_1.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_1.Text = "1"
        Me.btnEmployee_2.Location = New System.Drawing.Point(62, 90)
        Me.btnEmployee_2.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_2.Text = "2"
        Me.btnEmployee_3.Location = New System.Drawing.Point(118, 90)
        Me.btnEmployee_3.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_3.Text = "3"
        Me.btnEmployee_4.Location = New System.Drawing.Point(174, 90)
        Me.btnEmployee_4.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_4.Text = "4"
        Me.btnEmployee_5.Location = New System.Drawing.Point(230, 90)
        Me.btnEmployee_5.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_5.Text = "5"
        Me.btnEmployee_6.Location = New System.Drawing.Point(286, 90)
        Me.btnEmployee_6.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_6.Text = "6"
        Me.btnEmployee_7.Location = New System.Drawing.Point(342, 90)
        Me.btnEmployee_7.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_7.Text = "7"
        Me.btnEmployee_8.Location = New System.Drawing.Point(398, 90)
        Me.btnEmployee_8.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_8.Text = "8"
        Me.btnEmployee_9.Location = New System.Drawing.Point(454, 90)
        Me.btnEmployee_9.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_9.Text = "9"
        Me.btnEmployee_backspace.Location = New System.Drawing.Point(566, 90)
        Me.btnEmployee_backspace.Size = New System.Drawing.Size(52, 44)
        Me.btnEmployee_backspace.Text = "<-"
        Me.lblEmployee_id.Location = New System.Drawing.Point(198, 330)
        Me.lblEmployee_id.Size = New System.Drawing.Size(120, 24)
        Me.gpbEmployee_head.Controls.Add(Me.picEmployee)
        Me.gpbEmployee_head.Controls.Add(Me.lblEmployee)
        Me.picEmployee.Location = New System.Drawing.Point(6, 20)
        Me.picEmployee.Size = New System.Drawing.Size(32, 32)
        Me.lblEmployee.Location = New System.Drawing.Point(44, 20)
        Me.lblEmployee.Size = New System.Drawing.Size(120, 24)
        Me.tabpStop_reason_history.AutoScroll = True
        Me.tabpStop_reason_history.Controls.Add(Me.lblStop_reason_desc_start)
        Me.tabpStop_reason_history.Controls.Add(Me.lblStop_reason_description)
        Me.tabpStop_reason_history.Controls.Add(Me.lblStop_reason_desc_time)
        Me.tabpStop_reason_history.Controls.Add(Me.lblStop_reason_desc_stopp)
        Me.tabpStop_reason_history.Controls.Add(Me.lblStop_reason_description_caption)
        Me.tabpStop_reason_history.Controls.Add(Me.btnStop_reason_history)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason1)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason2)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason3)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason4)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason5)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason6)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason7)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason8)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason9)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason10)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason11)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason12)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason13)
        Me.tabpStop_reason_history.Controls.Add(Me.pnlStop_reason14)
        Me.tabpStop_reason_history.Controls.Add(Me.gpbStop_reason_history)
        Me.tabpStop_reason_history.Controls.Add(Me.lblStop_hst_reason)
        Me.tabpStop_reason_history.Controls.Add(Me.btnStop_reason_edit)
        Me.tabpStop_reason_history.Controls.Add(Me.btnStop_reason_edit_text)
        Me.lblStop_reason_desc_start.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason_desc_start.Size = New System.Drawing.Size(120, 24)
        Me.lblStop_reason_description.Location = New System.Drawing.Point(132, 6)
        Me.lblStop_reason_description.Size = New System.Drawing.Size(120, 24)
        Me.lblStop_reason_desc_time.Location = New System.Drawing.Point(258, 6)
        Me.lblStop_reason_desc_time.Size = New System.Drawing.Size(120, 24)
        Me.lblStop_reason_desc_stopp.Location = New System.Drawing.Point(384, 6)
        Me.lblStop_reason_desc_stopp.Size = New System.Drawing.Size(120, 24)
        Me.lblStop_reason_description_caption.Location = New System.Drawing.Point(510, 6)
        Me.lblStop_reason_description_caption.Size = New System.Drawing.Size(120, 24)
        Me.btnStop_reason_history.Location = New System.Drawing.Point(636, 6)
        Me.btnStop_reason_history.Size = New System.Drawing.Size(168, 48)
        Me.pnlStop_reason1.Location = New System.Drawing.Point(6, 60)
        Me.pnlStop_reason1.Size = New System.Drawing.Size(594, 50)
        Me.pnlStop_reason2.Location = New System.Drawing.Point(6, 116)
        Me.pnlStop_reason2.Size = New System.Drawing.Size(594, 50)
        Me.pnlStop_reason3.Location = New System.Drawing.Point(6, 172)
        Me.pnlStop_reason3.Size = New System.Drawing.Size(594, 50)
        Me.pnlStop_reason4.Location = New System.Drawing.Point(6, 228)
        Me.pnlStop_reason4.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason5.Location = New System.Drawing.Point(6, 284)
        Me.pnlStop_reason5.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason6.Location = New System.Drawing.Point(6, 340)
        Me.pnlStop_reason6.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason7.Location = New System.Drawing.Point(6, 396)
        Me.pnlStop_reason7.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason8.Location = New System.Drawing.Point(6, 452)
        Me.pnlStop_reason8.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason9.Location = New System.Drawing.Point(6, 508)
        Me.pnlStop_reason9.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason10.Location = New System.Drawing.Point(6, 564)
        Me.pnlStop_reason10.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason11.Location = New System.Drawing.Point(6, 620)
        Me.pnlStop_reason11.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason12.Location = New System.Drawing.Point(6, 676)
        Me.pnlStop_reason12.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason13.Location = New System.Drawing.Point(6, 732)
        Me.pnlStop_reason13.Size = New System.Drawing.Size(516, 50)
        Me.pnlStop_reason14.Location = New System.Drawing.Point(6, 788)
        Me.pnlStop_reason14.Size = New System.Drawing.Size(516, 50)
        Me.gpbStop_reason_history.Location = New System.Drawing.Point(6, 844)
        Me.gpbStop_reason_history.Size = New System.Drawing.Size(352, 96)
        Me.lblStop_hst_reason.Location = New System.Drawing.Point(364, 844)
        Me.lblStop_hst_reason.Size = New System.Drawing.Size(120, 24)
        Me.btnStop_reason_edit.Location = New System.Drawing.Point(490, 844)
        Me.btnStop_reason_edit.Size = New System.Drawing.Size(144, 48)
        Me.btnStop_reason_edit.Text = "Stop reason edit"
        Me.btnStop_reason_edit_text.Location = New System.Drawing.Point(640, 844)
        Me.btnStop_reason_edit_text.Size = New System.Drawing.Size(184, 48)
        Me.btnStop_reason_edit_text.Text = "Stop reason edit text"
        Me.pnlStop_reason1.Controls.Add(Me.picStop_reason_hst_edit1)
        Me.pnlStop_reason1.Controls.Add(Me.picStop_note_edit1)
        Me.pnlStop_reason1.Controls.Add(Me.picStop_note_edit_no1)
        Me.pnlStop_reason1.Controls.Add(Me.lblStop_reason_hst_stop_reason1)
        Me.pnlStop_reason1.Controls.Add(Me.lblStop_reason_hst_time1)
        Me.pnlStop_reason1.Controls.Add(Me.lblStop_reason_hst_stopp1)
        Me.pnlStop_reason1.Controls.Add(Me.lblStop_reason_hst_start1)
        Me.pnlStop_reason1.Controls.Add(Me.lblStop_hst_time1)
        Me.pnlStop_reason1.Controls.Add(Me.lblStop_reason_hst_machine1)
        Me.picStop_reason_hst_edit1.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit1.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit1.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit1.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no1.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no1.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason1.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason1.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time1.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time1.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp1.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp1.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start1.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start1.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_hst_time1.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_hst_time1.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine1.Location = New System.Drawing.Point(510, 6)
        Me.lblStop_reason_hst_machine1.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason2.Controls.Add(Me.picStop_reason_hst_edit2)
        Me.pnlStop_reason2.Controls.Add(Me.picStop_note_edit2)
        Me.pnlStop_reason2.Controls.Add(Me.picStop_note_edit_no2)
        Me.pnlStop_reason2.Controls.Add(Me.lblStop_reason_hst_stop_reason2)
        Me.pnlStop_reason2.Controls.Add(Me.lblStop_reason_hst_time2)
        Me.pnlStop_reason2.Controls.Add(Me.lblStop_reason_hst_stopp2)
        Me.pnlStop_reason2.Controls.Add(Me.lblStop_reason_hst_start2)
        Me.pnlStop_reason2.Controls.Add(Me.lblStop_hst_time2)
        Me.pnlStop_reason2.Controls.Add(Me.lblStop_reason_hst_machine2)
        Me.picStop_reason_hst_edit2.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit2.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit2.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit2.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no2.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no2.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason2.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason2.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time2.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp2.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp2.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start2.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start2.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_hst_time2.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_hst_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine2.Location = New System.Drawing.Point(510, 6)
        Me.lblStop_reason_hst_machine2.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason3.Controls.Add(Me.picStop_reason_hst_edit3)
        Me.pnlStop_reason3.Controls.Add(Me.picStop_note_edit3)
        Me.pnlStop_reason3.Controls.Add(Me.picStop_note_edit_no3)
        Me.pnlStop_reason3.Controls.Add(Me.lblStop_reason_hst_stop_reason3)
        Me.pnlStop_reason3.Controls.Add(Me.lblStop_reason_hst_time3)
        Me.pnlStop_reason3.Controls.Add(Me.lblStop_reason_hst_stopp3)
        Me.pnlStop_reason3.Controls.Add(Me.lblStop_reason_hst_start3)
        Me.pnlStop_reason3.Controls.Add(Me.lblStop_hst_time3)
        Me.pnlStop_reason3.Controls.Add(Me.lblStop_reason_hst_machine3)
        Me.picStop_reason_hst_edit3.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit3.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit3.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit3.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no3.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no3.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason3.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason3.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time3.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp3.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp3.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start3.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start3.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_hst_time3.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_hst_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine3.Location = New System.Drawing.Point(510, 6)
        Me.lblStop_reason_hst_machine3.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason4.Controls.Add(Me.picStop_reason_hst_edit4)
        Me.pnlStop_reason4.Controls.Add(Me.picStop_note_edit4)
        Me.pnlStop_reason4.Controls.Add(Me.picStop_note_edit_no4)
        Me.pnlStop_reason4.Controls.Add(Me.lblStop_reason_hst_stop_reason4)
        Me.pnlStop_reason4.Controls.Add(Me.lblStop_reason_hst_time4)
        Me.pnlStop_reason4.Controls.Add(Me.lblStop_reason_hst_stopp4)
        Me.pnlStop_reason4.Controls.Add(Me.lblStop_reason_hst_start4)
        Me.pnlStop_reason4.Controls.Add(Me.lblStop_reason_hst_machine4)
        Me.picStop_reason_hst_edit4.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit4.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit4.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit4.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no4.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no4.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason4.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason4.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time4.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time4.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp4.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp4.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start4.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start4.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine4.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine4.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason5.Controls.Add(Me.picStop_reason_hst_edit5)
        Me.pnlStop_reason5.Controls.Add(Me.picStop_note_edit5)
        Me.pnlStop_reason5.Controls.Add(Me.picStop_note_edit_no5)
        Me.pnlStop_reason5.Controls.Add(Me.lblStop_reason_hst_stop_reason5)
        Me.pnlStop_reason5.Controls.Add(Me.lblStop_reason_hst_time5)
        Me.pnlStop_reason5.Controls.Add(Me.lblStop_reason_hst_stopp5)
        Me.pnlStop_reason5.Controls.Add(Me.lblStop_reason_hst_start5)
        Me.pnlStop_reason5.Controls.Add(Me.lblStop_reason_hst_machine5)
        Me.picStop_reason_hst_edit5.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit5.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit5.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit5.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no5.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no5.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason5.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason5.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time5.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time5.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp5.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp5.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start5.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start5.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine5.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine5.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason6.Controls.Add(Me.picStop_reason_hst_edit6)
        Me.pnlStop_reason6.Controls.Add(Me.picStop_note_edit6)
        Me.pnlStop_reason6.Controls.Add(Me.picStop_note_edit_no6)
        Me.pnlStop_reason6.Controls.Add(Me.lblStop_reason_hst_stop_reason6)
        Me.pnlStop_reason6.Controls.Add(Me.lblStop_reason_hst_time6)
        Me.pnlStop_reason6.Controls.Add(Me.lblStop_reason_hst_stopp6)
        Me.pnlStop_reason6.Controls.Add(Me.lblStop_reason_hst_start6)
        Me.pnlStop_reason6.Controls.Add(Me.lblStop_reason_hst_machine6)
        Me.picStop_reason_hst_edit6.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit6.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit6.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit6.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no6.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no6.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason6.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason6.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time6.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time6.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp6.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp6.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start6.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start6.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine6.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine6.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason7.Controls.Add(Me.picStop_reason_hst_edit7)
        Me.pnlStop_reason7.Controls.Add(Me.picStop_note_edit7)
        Me.pnlStop_reason7.Controls.Add(Me.picStop_note_edit_no7)
        Me.pnlStop_reason7.Controls.Add(Me.lblStop_reason_hst_stop_reason7)
        Me.pnlStop_reason7.Controls.Add(Me.lblStop_reason_hst_time7)
        Me.pnlStop_reason7.Controls.Add(Me.lblStop_reason_hst_stopp7)
        Me.pnlStop_reason7.Controls.Add(Me.lblStop_reason_hst_start7)
        Me.pnlStop_reason7.Controls.Add(Me.lblStop_reason_hst_machine7)
        Me.picStop_reason_hst_edit7.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit7.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit7.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit7.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no7.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no7.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason7.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason7.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time7.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time7.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp7.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp7.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start7.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start7.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine7.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine7.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason8.Controls.Add(Me.picStop_reason_hst_edit8)
        Me.pnlStop_reason8.Controls.Add(Me.picStop_note_edit8)
        Me.pnlStop_reason8.Controls.Add(Me.picStop_note_edit_no8)
        Me.pnlStop_reason8.Controls.Add(Me.lblStop_reason_hst_stop_reason8)
        Me.pnlStop_reason8.Controls.Add(Me.lblStop_reason_hst_time8)
        Me.pnlStop_reason8.Controls.Add(Me.lblStop_reason_hst_stopp8)
        Me.pnlStop_reason8.Controls.Add(Me.lblStop_reason_hst_start8)
        Me.pnlStop_reason8.Controls.Add(Me.lblStop_reason_hst_machine8)
        Me.picStop_reason_hst_edit8.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit8.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit8.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit8.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no8.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no8.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason8.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason8.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time8.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time8.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp8.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp8.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start8.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start8.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine8.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine8.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason9.Controls.Add(Me.picStop_reason_hst_edit9)
        Me.pnlStop_reason9.Controls.Add(Me.picStop_note_edit9)
        Me.pnlStop_reason9.Controls.Add(Me.picStop_note_edit_no9)
        Me.pnlStop_reason9.Controls.Add(Me.lblStop_reason_hst_stop_reason9)
        Me.pnlStop_reason9.Controls.Add(Me.lblStop_reason_hst_time9)
        Me.pnlStop_reason9.Controls.Add(Me.lblStop_reason_hst_stopp9)
        Me.pnlStop_reason9.Controls.Add(Me.lblStop_reason_hst_start9)
        Me.pnlStop_reason9.Controls.Add(Me.lblStop_reason_hst_machine9)
        Me.picStop_reason_hst_edit9.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit9.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit9.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit9.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no9.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no9.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason9.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason9.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time9.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time9.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp9.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp9.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start9.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start9.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine9.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine9.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason10.Controls.Add(Me.picStop_reason_hst_edit10)
        Me.pnlStop_reason10.Controls.Add(Me.picStop_note_edit10)
        Me.pnlStop_reason10.Controls.Add(Me.picStop_note_edit_no10)
        Me.pnlStop_reason10.Controls.Add(Me.lblStop_reason_hst_stop_reason10)
        Me.pnlStop_reason10.Controls.Add(Me.lblStop_reason_hst_time10)
        Me.pnlStop_reason10.Controls.Add(Me.lblStop_reason_hst_stopp10)
        Me.pnlStop_reason10.Controls.Add(Me.lblStop_reason_hst_start10)
        Me.pnlStop_reason10.Controls.Add(Me.lblStop_reason_hst_machine10)
        Me.picStop_reason_hst_edit10.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit10.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit10.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit10.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no10.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no10.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason10.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason10.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time10.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time10.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp10.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp10.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start10.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start10.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine10.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine10.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason11.Controls.Add(Me.picStop_reason_hst_edit11)
        Me.pnlStop_reason11.Controls.Add(Me.picStop_note_edit11)
        Me.pnlStop_reason11.Controls.Add(Me.picStop_note_edit_no11)
        Me.pnlStop_reason11.Controls.Add(Me.lblStop_reason_hst_stop_reason11)
        Me.pnlStop_reason11.Controls.Add(Me.lblStop_reason_hst_time11)
        Me.pnlStop_reason11.Controls.Add(Me.lblStop_reason_hst_stopp11)
        Me.pnlStop_reason11.Controls.Add(Me.lblStop_reason_hst_start11)
        Me.pnlStop_reason11.Controls.Add(Me.lblStop_reason_hst_machine11)
        Me.picStop_reason_hst_edit11.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit11.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit11.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit11.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no11.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no11.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason11.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason11.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time11.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time11.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp11.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp11.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start11.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start11.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine11.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine11.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason12.Controls.Add(Me.picStop_reason_hst_edit12)
        Me.pnlStop_reason12.Controls.Add(Me.picStop_note_edit12)
        Me.pnlStop_reason12.Controls.Add(Me.picStop_note_edit_no12)
        Me.pnlStop_reason12.Controls.Add(Me.lblStop_reason_hst_stop_reason12)
        Me.pnlStop_reason12.Controls.Add(Me.lblStop_reason_hst_time12)
        Me.pnlStop_reason12.Controls.Add(Me.lblStop_reason_hst_stopp12)
        Me.pnlStop_reason12.Controls.Add(Me.lblStop_reason_hst_start12)
        Me.pnlStop_reason12.Controls.Add(Me.lblStop_reason_hst_machine12)
        Me.picStop_reason_hst_edit12.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit12.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit12.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit12.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no12.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no12.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason12.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason12.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time12.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time12.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp12.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp12.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start12.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start12.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine12.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine12.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason13.Controls.Add(Me.picStop_reason_hst_edit13)
        Me.pnlStop_reason13.Controls.Add(Me.picStop_note_edit13)
        Me.pnlStop_reason13.Controls.Add(Me.picStop_note_edit_no13)
        Me.pnlStop_reason13.Controls.Add(Me.lblStop_reason_hst_stop_reason13)
        Me.pnlStop_reason13.Controls.Add(Me.lblStop_reason_hst_time13)
        Me.pnlStop_reason13.Controls.Add(Me.lblStop_reason_hst_stopp13)
        Me.pnlStop_reason13.Controls.Add(Me.lblStop_reason_hst_start13)
        Me.pnlStop_reason13.Controls.Add(Me.lblStop_reason_hst_machine13)
        Me.picStop_reason_hst_edit13.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit13.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit13.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit13.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no13.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no13.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason13.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason13.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time13.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time13.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp13.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp13.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start13.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start13.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine13.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine13.Size = New System.Drawing.Size(72, 24)
        Me.pnlStop_reason14.Controls.Add(Me.picStop_reason_hst_edit14)
        Me.pnlStop_reason14.Controls.Add(Me.picStop_note_edit14)
        Me.pnlStop_reason14.Controls.Add(Me.picStop_note_edit_no14)
        Me.pnlStop_reason14.Controls.Add(Me.lblStop_reason_hst_stop_reason14)
        Me.pnlStop_reason14.Controls.Add(Me.lblStop_reason_hst_time14)
        Me.pnlStop_reason14.Controls.Add(Me.lblStop_reason_hst_stopp14)
        Me.pnlStop_reason14.Controls.Add(Me.lblStop_reason_hst_start14)
        Me.pnlStop_reason14.Controls.Add(Me.lblStop_reason_hst_machine14)
        Me.picStop_reason_hst_edit14.Location = New System.Drawing.Point(6, 6)
        Me.picStop_reason_hst_edit14.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit14.Location = New System.Drawing.Point(44, 6)
        Me.picStop_note_edit14.Size = New System.Drawing.Size(32, 32)
        Me.picStop_note_edit_no14.Location = New System.Drawing.Point(82, 6)
        Me.picStop_note_edit_no14.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_hst_stop_reason14.Location = New System.Drawing.Point(120, 6)
        Me.lblStop_reason_hst_stop_reason14.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_time14.Location = New System.Drawing.Point(198, 6)
        Me.lblStop_reason_hst_time14.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_stopp14.Location = New System.Drawing.Point(276, 6)
        Me.lblStop_reason_hst_stopp14.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_start14.Location = New System.Drawing.Point(354, 6)
        Me.lblStop_reason_hst_start14.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason_hst_machine14.Location = New System.Drawing.Point(432, 6)
        Me.lblStop_reason_hst_machine14.Size = New System.Drawing.Size(72, 24)
        Me.gpbStop_reason_history.Controls.Add(Me.gpbStop_reason_history_head)
        Me.gpbStop_reason_history.Controls.Add(Me.btnStop_reason_history_split_stop_reason)
        Me.gpbStop_reason_history_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbStop_reason_history_head.Size = New System.Drawing.Size(176, 64)
        Me.btnStop_reason_history_split_stop_reason.Location = New System.Drawing.Point(188, 20)
        Me.btnStop_reason_history_split_stop_reason.Size = New System.Drawing.Size(152, 48)
        Me.btnStop_reason_history_split_stop_reason.Text = "Split stop reason"
        Me.gpbStop_reason_history_head.Controls.Add(Me.picStop_reason_history)
        Me.gpbStop_reason_history_head.Controls.Add(Me.lblStop_reason_history)
        Me.picStop_reason_history.Location = New System.Drawing.Point(6, 20)
        Me.picStop_reason_history.Size = New System.Drawing.Size(32, 32)
        Me.lblStop_reason_history.Location = New System.Drawing.Point(44, 20)
        Me.lblStop_reason_history.Size = New System.Drawing.Size(120, 24)
        Me.tabpStart_order_location.AutoScroll = True
        Me.tabpStart_order_location.Controls.Add(Me.gpbStart_order_location)
        Me.tabpStart_order_location.Controls.Add(Me.lblStart_order_choosen_locations)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location1)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location2)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location3)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location4)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location5)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location6)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location7)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location8)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location9)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location10)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location11)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location12)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location13)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location14)
        Me.tabpStart_order_location.Controls.Add(Me.btnStart_order_location15)
        Me.tabpStart_order_location.Controls.Add(Me.chkGold_part)
        Me.gpbStart_order_location.Location = New System.Drawing.Point(6, 6)
        Me.gpbStart_order_location.Size = New System.Drawing.Size(386, 96)
        Me.lblStart_order_choosen_locations.Location = New System.Drawing.Point(398, 6)
        Me.lblStart_order_choosen_locations.Size = New System.Drawing.Size(120, 24)
        Me.btnStart_order_location1.Location = New System.Drawing.Point(524, 6)
        Me.btnStart_order_location1.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location1.Text = "Start order location"
        Me.btnStart_order_location2.Location = New System.Drawing.Point(6, 108)
        Me.btnStart_order_location2.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location2.Text = "Start order location"
        Me.btnStart_order_location3.Location = New System.Drawing.Point(188, 108)
        Me.btnStart_order_location3.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location3.Text = "Start order location"
        Me.btnStart_order_location4.Location = New System.Drawing.Point(370, 108)
        Me.btnStart_order_location4.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location4.Text = "Start order location"
        Me.btnStart_order_location5.Location = New System.Drawing.Point(552, 108)
        Me.btnStart_order_location5.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location5.Text = "Start order location"
        Me.btnStart_order_location6.Location = New System.Drawing.Point(6, 162)
        Me.btnStart_order_location6.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location6.Text = "Start order location"
        Me.btnStart_order_location7.Location = New System.Drawing.Point(188, 162)
        Me.btnStart_order_location7.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location7.Text = "Start order location"
        Me.btnStart_order_location8.Location = New System.Drawing.Point(370, 162)
        Me.btnStart_order_location8.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location8.Text = "Start order location"
        Me.btnStart_order_location9.Location = New System.Drawing.Point(552, 162)
        Me.btnStart_order_location9.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location9.Text = "Start order location"
        Me.btnStart_order_location10.Location = New System.Drawing.Point(6, 216)
        Me.btnStart_order_location10.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location10.Text = "Start order location"
        Me.btnStart_order_location11.Location = New System.Drawing.Point(188, 216)
        Me.btnStart_order_location11.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location11.Text = "Start order location"
        Me.btnStart_order_location12.Location = New System.Drawing.Point(370, 216)
        Me.btnStart_order_location12.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location12.Text = "Start order location"
        Me.btnStart_order_location13.Location = New System.Drawing.Point(552, 216)
        Me.btnStart_order_location13.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location13.Text = "Start order location"
        Me.btnStart_order_location14.Location = New System.Drawing.Point(6, 270)
        Me.btnStart_order_location14.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location14.Text = "Start order location"
        Me.btnStart_order_location15.Location = New System.Drawing.Point(188, 270)
        Me.btnStart_order_location15.Size = New System.Drawing.Size(176, 48)
        Me.btnStart_order_location15.Text = "Start order location"
        Me.chkGold_part.Location = New System.Drawing.Point(370, 270)
        Me.chkGold_part.Size = New System.Drawing.Size(108, 26)
        Me.chkGold_part.Text = "Gold part"
        Me.gpbStart_order_location.Controls.Add(Me.gpbStart_order_location_head)
        Me.gpbStart_order_location.Controls.Add(Me.btnStart_order_location_cancel)
        Me.gpbStart_order_location.Controls.Add(Me.btnStart_order_location_ok)
        Me.gpbStart_order_location_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbStart_order_location_head.Size = New System.Drawing.Size(176, 64)
        Me.btnStart_order_location_cancel.Location = New System.Drawing.Point(188, 20)
        Me.btnStart_order_location_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnStart_order_location_ok.Location = New System.Drawing.Point(284, 20)
        Me.btnStart_order_location_ok.Size = New System.Drawing.Size(90, 48)
        Me.gpbStart_order_location_head.Controls.Add(Me.picStart_order_location)
        Me.gpbStart_order_location_head.Controls.Add(Me.lblStart_order_location)
        Me.picStart_order_location.Location = New System.Drawing.Point(6, 20)
        Me.picStart_order_location.Size = New System.Drawing.Size(32, 32)
        Me.lblStart_order_location.Location = New System.Drawing.Point(44, 20)
        Me.lblStart_order_location.Size = New System.Drawing.Size(120, 24)
        Me.tabpOverview_all_running_orders.AutoScroll = True
        Me.tabpOverview_all_running_orders.Controls.Add(Me.gpbOverview_all_running_orders_head)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.btnOverview_all_running_orders_last)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.btnOverview_all_running_orders_first)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.btnOverview_all_running_orders_one_row_down)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.btnOverview_all_running_orders_one_row_up)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.dgvAll_running_orders)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.btnOverview_all_running_orders_stop_all_orders)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.btnOverview_all_running_orders_stop_chosen_order)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.gbpPDFViewer)
        Me.tabpOverview_all_running_orders.Controls.Add(Me.dxpPDF_viewer)
        Me.gpbOverview_all_running_orders_head.Location = New System.Drawing.Point(6, 6)
        Me.gpbOverview_all_running_orders_head.Size = New System.Drawing.Size(176, 64)
        Me.btnOverview_all_running_orders_last.Location = New System.Drawing.Point(188, 6)
        Me.btnOverview_all_running_orders_last.Size = New System.Drawing.Size(90, 48)
        Me.btnOverview_all_running_orders_last.Text = "Last"
        Me.btnOverview_all_running_orders_first.Location = New System.Drawing.Point(284, 6)
        Me.btnOverview_all_running_orders_first.Size = New System.Drawing.Size(90, 48)
        Me.btnOverview_all_running_orders_first.Text = "First"
        Me.btnOverview_all_running_orders_one_row_down.Location = New System.Drawing.Point(380, 6)
        Me.btnOverview_all_running_orders_one_row_down.Size = New System.Drawing.Size(112, 48)
        Me.btnOverview_all_running_orders_one_row_down.Text = "One row down"
        Me.btnOverview_all_running_orders_one_row_up.Location = New System.Drawing.Point(498, 6)
        Me.btnOverview_all_running_orders_one_row_up.Size = New System.Drawing.Size(96, 48)
        Me.btnOverview_all_running_orders_one_row_up.Text = "One row up"
        Me.dgvAll_running_orders.Location = New System.Drawing.Point(6, 76)
        Me.dgvAll_running_orders.Size = New System.Drawing.Size(840, 300)
        Me.btnOverview_all_running_orders_stop_all_orders.Location = New System.Drawing.Point(6, 382)
        Me.btnOverview_all_running_orders_stop_all_orders.Size = New System.Drawing.Size(136, 48)
        Me.btnOverview_all_running_orders_stop_all_orders.Text = "Stop all orders"
        Me.btnOverview_all_running_orders_stop_chosen_order.Location = New System.Drawing.Point(148, 382)
        Me.btnOverview_all_running_orders_stop_chosen_order.Size = New System.Drawing.Size(152, 48)
        Me.btnOverview_all_running_orders_stop_chosen_order.Text = "Stop chosen order"
        Me.gbpPDFViewer.Location = New System.Drawing.Point(6, 436)
        Me.gbpPDFViewer.Size = New System.Drawing.Size(840, 400)
        Me.dxpPDF_viewer.Location = New System.Drawing.Point(6, 842)
        Me.dxpPDF_viewer.Size = New System.Drawing.Size(620, 320)
        Me.gpbOverview_all_running_orders_head.Controls.Add(Me.picOverview_all_running_orders)
        Me.gpbOverview_all_running_orders_head.Controls.Add(Me.lblOverview_all_running_orders)
        Me.picOverview_all_running_orders.Location = New System.Drawing.Point(6, 20)
        Me.picOverview_all_running_orders.Size = New System.Drawing.Size(32, 32)
        Me.lblOverview_all_running_orders.Location = New System.Drawing.Point(44, 20)
        Me.lblOverview_all_running_orders.Size = New System.Drawing.Size(120, 24)
        Me.tabpManuell_setup_time_history.AutoScroll = True
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst8)
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst9)
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst10)
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst11)
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst12)
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst13)
        Me.tabpManuell_setup_time_history.Controls.Add(Me.pnlManuell_setup_time_hst14)
        Me.pnlManuell_setup_time_hst8.Location = New System.Drawing.Point(6, 6)
        Me.pnlManuell_setup_time_hst8.Size = New System.Drawing.Size(168, 42)
        Me.pnlManuell_setup_time_hst9.Location = New System.Drawing.Point(6, 54)
        Me.pnlManuell_setup_time_hst9.Size = New System.Drawing.Size(402, 42)
        Me.pnlManuell_setup_time_hst10.Location = New System.Drawing.Point(6, 102)
        Me.pnlManuell_setup_time_hst10.Size = New System.Drawing.Size(402, 42)
        Me.pnlManuell_setup_time_hst11.Location = New System.Drawing.Point(6, 150)
        Me.pnlManuell_setup_time_hst11.Size = New System.Drawing.Size(402, 42)
        Me.pnlManuell_setup_time_hst12.Location = New System.Drawing.Point(6, 198)
        Me.pnlManuell_setup_time_hst12.Size = New System.Drawing.Size(402, 42)
        Me.pnlManuell_setup_time_hst13.Location = New System.Drawing.Point(6, 246)
        Me.pnlManuell_setup_time_hst13.Size = New System.Drawing.Size(402, 42)
        Me.pnlManuell_setup_time_hst14.Location = New System.Drawing.Point(6, 294)
        Me.pnlManuell_setup_time_hst14.Size = New System.Drawing.Size(402, 42)
        Me.pnlManuell_setup_time_hst8.Controls.Add(Me.lblManuell_setup_time_employee8)
        Me.pnlManuell_setup_time_hst8.Controls.Add(Me.lblManuell_setup_time_location8)
        Me.lblManuell_setup_time_employee8.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_employee8.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location8.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_location8.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst9.Controls.Add(Me.lblManuell_setup_time_hst_date9)
        Me.pnlManuell_setup_time_hst9.Controls.Add(Me.lblManuell_setup_time_hst_part_no9)
        Me.pnlManuell_setup_time_hst9.Controls.Add(Me.lblManuell_setup_time_hst_order_nr9)
        Me.pnlManuell_setup_time_hst9.Controls.Add(Me.lblManuell_setup_time_employee9)
        Me.pnlManuell_setup_time_hst9.Controls.Add(Me.lblManuell_setup_time_location9)
        Me.lblManuell_setup_time_hst_date9.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date9.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no9.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no9.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr9.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr9.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee9.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee9.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location9.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location9.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst10.Controls.Add(Me.lblManuell_setup_time_hst_date10)
        Me.pnlManuell_setup_time_hst10.Controls.Add(Me.lblManuell_setup_time_hst_part_no10)
        Me.pnlManuell_setup_time_hst10.Controls.Add(Me.lblManuell_setup_time_hst_order_nr10)
        Me.pnlManuell_setup_time_hst10.Controls.Add(Me.lblManuell_setup_time_employee10)
        Me.pnlManuell_setup_time_hst10.Controls.Add(Me.lblManuell_setup_time_location10)
        Me.lblManuell_setup_time_hst_date10.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date10.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no10.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no10.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr10.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr10.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee10.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee10.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location10.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location10.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst11.Controls.Add(Me.lblManuell_setup_time_hst_date11)
        Me.pnlManuell_setup_time_hst11.Controls.Add(Me.lblManuell_setup_time_hst_part_no11)
        Me.pnlManuell_setup_time_hst11.Controls.Add(Me.lblManuell_setup_time_hst_order_nr11)
        Me.pnlManuell_setup_time_hst11.Controls.Add(Me.lblManuell_setup_time_employee11)
        Me.pnlManuell_setup_time_hst11.Controls.Add(Me.lblManuell_setup_time_location11)
        Me.lblManuell_setup_time_hst_date11.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date11.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no11.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no11.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr11.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr11.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee11.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee11.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location11.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location11.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst12.Controls.Add(Me.lblManuell_setup_time_hst_date12)
        Me.pnlManuell_setup_time_hst12.Controls.Add(Me.lblManuell_setup_time_hst_part_no12)
        Me.pnlManuell_setup_time_hst12.Controls.Add(Me.lblManuell_setup_time_hst_order_nr12)
        Me.pnlManuell_setup_time_hst12.Controls.Add(Me.lblManuell_setup_time_employee12)
        Me.pnlManuell_setup_time_hst12.Controls.Add(Me.lblManuell_setup_time_location12)
        Me.lblManuell_setup_time_hst_date12.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date12.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no12.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no12.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr12.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr12.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee12.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee12.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location12.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location12.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst13.Controls.Add(Me.lblManuell_setup_time_hst_date13)
        Me.pnlManuell_setup_time_hst13.Controls.Add(Me.lblManuell_setup_time_hst_part_no13)
        Me.pnlManuell_setup_time_hst13.Controls.Add(Me.lblManuell_setup_time_hst_order_nr13)
        Me.pnlManuell_setup_time_hst13.Controls.Add(Me.lblManuell_setup_time_employee13)
        Me.pnlManuell_setup_time_hst13.Controls.Add(Me.lblManuell_setup_time_location13)
        Me.lblManuell_setup_time_hst_date13.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date13.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no13.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no13.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr13.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr13.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee13.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee13.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location13.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location13.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst14.Controls.Add(Me.lblManuell_setup_time_hst_date14)
        Me.pnlManuell_setup_time_hst14.Controls.Add(Me.lblManuell_setup_time_hst_part_no14)
        Me.pnlManuell_setup_time_hst14.Controls.Add(Me.lblManuell_setup_time_hst_order_nr14)
        Me.pnlManuell_setup_time_hst14.Controls.Add(Me.lblManuell_setup_time_employee14)
        Me.pnlManuell_setup_time_hst14.Controls.Add(Me.lblManuell_setup_time_location14)
        Me.lblManuell_setup_time_hst_date14.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date14.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no14.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no14.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr14.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr14.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee14.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee14.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location14.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location14.Size = New System.Drawing.Size(72, 24)
        Me.tabpReg_manuell_setup_time.AutoScroll = True
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst1)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst2)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst3)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst4)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst5)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst6)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.pnlManuell_setup_time_hst7)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.gpbManuell_setup_time_hst)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time_cancel)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.lblReg_manuell_setup_time_head)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.txtReg_manuell_setup_time)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time0)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time1)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time2)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time3)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time4)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time5)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time6)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time7)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time8)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time9)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time_clear)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time_hst)
        Me.tabpReg_manuell_setup_time.Controls.Add(Me.btnReg_manuell_setup_time_dot)
        Me.pnlManuell_setup_time_hst1.Location = New System.Drawing.Point(6, 6)
        Me.pnlManuell_setup_time_hst1.Size = New System.Drawing.Size(558, 42)
        Me.pnlManuell_setup_time_hst2.Location = New System.Drawing.Point(6, 54)
        Me.pnlManuell_setup_time_hst2.Size = New System.Drawing.Size(558, 42)
        Me.pnlManuell_setup_time_hst3.Location = New System.Drawing.Point(6, 102)
        Me.pnlManuell_setup_time_hst3.Size = New System.Drawing.Size(558, 42)
        Me.pnlManuell_setup_time_hst4.Location = New System.Drawing.Point(6, 150)
        Me.pnlManuell_setup_time_hst4.Size = New System.Drawing.Size(480, 42)
        Me.pnlManuell_setup_time_hst5.Location = New System.Drawing.Point(6, 198)
        Me.pnlManuell_setup_time_hst5.Size = New System.Drawing.Size(480, 42)
        Me.pnlManuell_setup_time_hst6.Location = New System.Drawing.Point(6, 246)
        Me.pnlManuell_setup_time_hst6.Size = New System.Drawing.Size(558, 42)
        Me.pnlManuell_setup_time_hst7.Location = New System.Drawing.Point(6, 294)
        Me.pnlManuell_setup_time_hst7.Size = New System.Drawing.Size(558, 42)
        Me.gpbManuell_setup_time_hst.Location = New System.Drawing.Point(6, 342)
        Me.gpbManuell_setup_time_hst.Size = New System.Drawing.Size(824, 126)
        Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head.Location = New System.Drawing.Point(6, 474)
        Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head.Size = New System.Drawing.Size(176, 64)
        Me.btnReg_manuell_setup_time_cancel.Location = New System.Drawing.Point(188, 474)
        Me.btnReg_manuell_setup_time_cancel.Size = New System.Drawing.Size(90, 48)
        Me.lblReg_manuell_setup_time_head.Location = New System.Drawing.Point(284, 474)
        Me.lblReg_manuell_setup_time_head.Size = New System.Drawing.Size(120, 24)
        Me.txtReg_manuell_setup_time.Location = New System.Drawing.Point(410, 474)
        Me.txtReg_manuell_setup_time.Size = New System.Drawing.Size(220, 26)
        Me.btnReg_manuell_setup_time.Location = New System.Drawing.Point(636, 474)
        Me.btnReg_manuell_setup_time.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time0.Location = New System.Drawing.Point(6, 544)
        Me.btnReg_manuell_setup_time0.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time0.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time1.Location = New System.Drawing.Point(204, 544)
        Me.btnReg_manuell_setup_time1.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time1.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time2.Location = New System.Drawing.Point(402, 544)
        Me.btnReg_manuell_setup_time2.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time2.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time3.Location = New System.Drawing.Point(600, 544)
        Me.btnReg_manuell_setup_time3.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time3.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time4.Location = New System.Drawing.Point(6, 598)
        Me.btnReg_manuell_setup_time4.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time4.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time5.Location = New System.Drawing.Point(204, 598)
        Me.btnReg_manuell_setup_time5.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time5.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time6.Location = New System.Drawing.Point(402, 598)
        Me.btnReg_manuell_setup_time6.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time6.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time7.Location = New System.Drawing.Point(600, 598)
        Me.btnReg_manuell_setup_time7.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time7.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time8.Location = New System.Drawing.Point(6, 652)
        Me.btnReg_manuell_setup_time8.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time8.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time9.Location = New System.Drawing.Point(204, 652)
        Me.btnReg_manuell_setup_time9.Size = New System.Drawing.Size(192, 48)
        Me.btnReg_manuell_setup_time9.Text = "Reg manuell setup time"
        Me.btnReg_manuell_setup_time_clear.Location = New System.Drawing.Point(402, 652)
        Me.btnReg_manuell_setup_time_clear.Size = New System.Drawing.Size(90, 48)
        Me.btnReg_manuell_setup_time_clear.Text = "Clear"
        Me.btnReg_manuell_setup_time_hst.Location = New System.Drawing.Point(498, 652)
        Me.btnReg_manuell_setup_time_hst.Size = New System.Drawing.Size(90, 48)
        Me.btnReg_manuell_setup_time_dot.Location = New System.Drawing.Point(594, 652)
        Me.btnReg_manuell_setup_time_dot.Size = New System.Drawing.Size(90, 48)
        Me.btnReg_manuell_setup_time_dot.Text = "Dot"
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_hst_date1)
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_hst_part_no1)
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_hst_order_nr1)
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_employee1)
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_location1)
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_hst_head1)
        Me.pnlManuell_setup_time_hst1.Controls.Add(Me.lblManuell_setup_time_hst_time1)
        Me.lblManuell_setup_time_hst_date1.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date1.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no1.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no1.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr1.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr1.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee1.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee1.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location1.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location1.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_head1.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_head1.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time1.Location = New System.Drawing.Point(474, 6)
        Me.lblManuell_setup_time_hst_time1.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_hst_date2)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_hst_part_no2)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_hst_order_nr2)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_employee2)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_location2)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_hst_head2)
        Me.pnlManuell_setup_time_hst2.Controls.Add(Me.lblManuell_setup_time_hst_time2)
        Me.lblManuell_setup_time_hst_date2.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date2.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no2.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no2.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr2.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr2.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee2.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee2.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location2.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location2.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_head2.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time2.Location = New System.Drawing.Point(474, 6)
        Me.lblManuell_setup_time_hst_time2.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_hst_date3)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_hst_part_no3)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_hst_order_nr3)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_employee3)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_location3)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_hst_head3)
        Me.pnlManuell_setup_time_hst3.Controls.Add(Me.lblManuell_setup_time_hst_time3)
        Me.lblManuell_setup_time_hst_date3.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date3.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no3.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no3.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr3.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr3.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee3.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee3.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location3.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location3.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_head3.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time3.Location = New System.Drawing.Point(474, 6)
        Me.lblManuell_setup_time_hst_time3.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst4.Controls.Add(Me.lblManuell_setup_time_hst_date4)
        Me.pnlManuell_setup_time_hst4.Controls.Add(Me.lblManuell_setup_time_hst_part_no4)
        Me.pnlManuell_setup_time_hst4.Controls.Add(Me.lblManuell_setup_time_hst_order_nr4)
        Me.pnlManuell_setup_time_hst4.Controls.Add(Me.lblManuell_setup_time_employee4)
        Me.pnlManuell_setup_time_hst4.Controls.Add(Me.lblManuell_setup_time_location4)
        Me.pnlManuell_setup_time_hst4.Controls.Add(Me.lblManuell_setup_time_hst_time4)
        Me.lblManuell_setup_time_hst_date4.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date4.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no4.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no4.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr4.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr4.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee4.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee4.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location4.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location4.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time4.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_time4.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst5.Controls.Add(Me.lblManuell_setup_time_hst_date5)
        Me.pnlManuell_setup_time_hst5.Controls.Add(Me.lblManuell_setup_time_hst_part_no5)
        Me.pnlManuell_setup_time_hst5.Controls.Add(Me.lblManuell_setup_time_hst_order_nr5)
        Me.pnlManuell_setup_time_hst5.Controls.Add(Me.lblManuell_setup_time_employee5)
        Me.pnlManuell_setup_time_hst5.Controls.Add(Me.lblManuell_setup_time_location5)
        Me.pnlManuell_setup_time_hst5.Controls.Add(Me.lblManuell_setup_time_hst_time5)
        Me.lblManuell_setup_time_hst_date5.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date5.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no5.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no5.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr5.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr5.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee5.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee5.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location5.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location5.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time5.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_time5.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_hst_date6)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_hst_part_no6)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_hst_order_nr6)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_employee6)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_location6)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_hst_head6)
        Me.pnlManuell_setup_time_hst6.Controls.Add(Me.lblManuell_setup_time_hst_time6)
        Me.lblManuell_setup_time_hst_date6.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date6.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no6.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no6.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr6.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr6.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee6.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee6.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location6.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location6.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_head6.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_head6.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time6.Location = New System.Drawing.Point(474, 6)
        Me.lblManuell_setup_time_hst_time6.Size = New System.Drawing.Size(72, 24)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_hst_date7)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_hst_part_no7)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_hst_order_nr7)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_employee7)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_location7)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_hst_head7)
        Me.pnlManuell_setup_time_hst7.Controls.Add(Me.lblManuell_setup_time_hst_time7)
        Me.lblManuell_setup_time_hst_date7.Location = New System.Drawing.Point(6, 6)
        Me.lblManuell_setup_time_hst_date7.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_part_no7.Location = New System.Drawing.Point(84, 6)
        Me.lblManuell_setup_time_hst_part_no7.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_order_nr7.Location = New System.Drawing.Point(162, 6)
        Me.lblManuell_setup_time_hst_order_nr7.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_employee7.Location = New System.Drawing.Point(240, 6)
        Me.lblManuell_setup_time_employee7.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_location7.Location = New System.Drawing.Point(318, 6)
        Me.lblManuell_setup_time_location7.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_head7.Location = New System.Drawing.Point(396, 6)
        Me.lblManuell_setup_time_hst_head7.Size = New System.Drawing.Size(72, 24)
        Me.lblManuell_setup_time_hst_time7.Location = New System.Drawing.Point(474, 6)
        Me.lblManuell_setup_time_hst_time7.Size = New System.Drawing.Size(72, 24)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_date8)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_part_no8)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_order_nr8)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_head8)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.gpbManuell_setup_time_hst_head)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time8)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time9)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time10)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time11)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time12)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time13)
        Me.gpbManuell_setup_time_hst.Controls.Add(Me.lblManuell_setup_time_hst_time14)
        Me.lblManuell_setup_time_hst_date8.Location = New System.Drawing.Point(6, 20)
        Me.lblManuell_setup_time_hst_date8.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_part_no8.Location = New System.Drawing.Point(132, 20)
        Me.lblManuell_setup_time_hst_part_no8.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_order_nr8.Location = New System.Drawing.Point(258, 20)
        Me.lblManuell_setup_time_hst_order_nr8.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_head8.Location = New System.Drawing.Point(384, 20)
        Me.lblManuell_setup_time_hst_head8.Size = New System.Drawing.Size(120, 24)
        Me.gpbManuell_setup_time_hst_head.Location = New System.Drawing.Point(510, 20)
        Me.gpbManuell_setup_time_hst_head.Size = New System.Drawing.Size(176, 64)
        Me.lblManuell_setup_time_hst_time8.Location = New System.Drawing.Point(692, 20)
        Me.lblManuell_setup_time_hst_time8.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_time9.Location = New System.Drawing.Point(6, 90)
        Me.lblManuell_setup_time_hst_time9.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_time10.Location = New System.Drawing.Point(132, 90)
        Me.lblManuell_setup_time_hst_time10.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_time11.Location = New System.Drawing.Point(258, 90)
        Me.lblManuell_setup_time_hst_time11.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_time12.Location = New System.Drawing.Point(384, 90)
        Me.lblManuell_setup_time_hst_time12.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_time13.Location = New System.Drawing.Point(510, 90)
        Me.lblManuell_setup_time_hst_time13.Size = New System.Drawing.Size(120, 24)
        Me.lblManuell_setup_time_hst_time14.Location = New System.Drawing.Point(636, 90)
        Me.lblManuell_setup_time_hst_time14.Size = New System.Drawing.Size(120, 24)
        Me.gpbManuell_setup_time_hst_head.Controls.Add(Me.picManuell_setup_time_hst)
        Me.gpbManuell_setup_time_hst_head.Controls.Add(Me.lblManuell_setup_time_hst)
        Me.picManuell_setup_time_hst.Location = New System.Drawing.Point(6, 20)
        Me.picManuell_setup_time_hst.Size = New System.Drawing.Size(32, 32)
        Me.lblManuell_setup_time_hst.Location = New System.Drawing.Point(44, 20)
        Me.lblManuell_setup_time_hst.Size = New System.Drawing.Size(120, 24)
        Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head.Controls.Add(Me.picReg_manual_setup_time)
        Me.gpbReg_manual_setup_timegpblblReg_manual_setup_time_head.Controls.Add(Me.lblReg_manual_setup_time)
        Me.picReg_manual_setup_time.Location = New System.Drawing.Point(6, 20)
        Me.picReg_manual_setup_time.Size = New System.Drawing.Size(32, 32)
        Me.lblReg_manual_setup_time.Location = New System.Drawing.Point(44, 20)
        Me.lblReg_manual_setup_time.Size = New System.Drawing.Size(120, 24)
        Me.tabpMachine_stopped.AutoScroll = True
        Me.tabpMachine_stopped.Controls.Add(Me.gpbMachine_stopped)
        Me.tabpMachine_stopped.Controls.Add(Me.picMachine_stopped)
        Me.tabpMachine_stopped.Controls.Add(Me.lblMachine_stopped)
        Me.gpbMachine_stopped.Location = New System.Drawing.Point(6, 6)
        Me.gpbMachine_stopped.Size = New System.Drawing.Size(626, 80)
        Me.picMachine_stopped.Location = New System.Drawing.Point(638, 6)
        Me.picMachine_stopped.Size = New System.Drawing.Size(32, 32)
        Me.lblMachine_stopped.Location = New System.Drawing.Point(676, 6)
        Me.lblMachine_stopped.Size = New System.Drawing.Size(120, 24)
        Me.gpbMachine_stopped.Controls.Add(Me.lblMachine_stopped_total_stop_time)
        Me.gpbMachine_stopped.Controls.Add(Me.lblMachine_stopped_warning_text)
        Me.gpbMachine_stopped.Controls.Add(Me.lblMachine_stopped_time)
        Me.gpbMachine_stopped.Controls.Add(Me.lblMachine_stopped_stoptime)
        Me.gpbMachine_stopped.Controls.Add(Me.btnMachine_stopped_accept_stop)
        Me.lblMachine_stopped_total_stop_time.Location = New System.Drawing.Point(6, 20)
        Me.lblMachine_stopped_total_stop_time.Size = New System.Drawing.Size(120, 24)
        Me.lblMachine_stopped_warning_text.Location = New System.Drawing.Point(132, 20)
        Me.lblMachine_stopped_warning_text.Size = New System.Drawing.Size(120, 24)
        Me.lblMachine_stopped_time.Location = New System.Drawing.Point(258, 20)
        Me.lblMachine_stopped_time.Size = New System.Drawing.Size(120, 24)
        Me.lblMachine_stopped_stoptime.Location = New System.Drawing.Point(384, 20)
        Me.lblMachine_stopped_stoptime.Size = New System.Drawing.Size(120, 24)
        Me.btnMachine_stopped_accept_stop.Location = New System.Drawing.Point(510, 20)
        Me.btnMachine_stopped_accept_stop.Size = New System.Drawing.Size(104, 48)
        Me.tabpMachine_running_no_order.AutoScroll = True
        Me.tabpMachine_running_no_order.Controls.Add(Me.gpbMachine_running_no_order)
        Me.tabpMachine_running_no_order.Controls.Add(Me.picMachine_running_no_order)
        Me.tabpMachine_running_no_order.Controls.Add(Me.lblMachine_ro)
        Me.tabpMachine_running_no_order.Controls.Add(Me.lblMachine_stop_time_no_order)
        Me.tabpMachine_running_no_order.Controls.Add(Me.lblMachine_ro_mess)
        Me.tabpMachine_running_no_order.Controls.Add(Me.btnAccept)
        Me.gpbMachine_running_no_order.Location = New System.Drawing.Point(6, 6)
        Me.gpbMachine_running_no_order.Size = New System.Drawing.Size(120, 44)
        Me.picMachine_running_no_order.Location = New System.Drawing.Point(132, 6)
        Me.picMachine_running_no_order.Size = New System.Drawing.Size(32, 32)
        Me.lblMachine_ro.Location = New System.Drawing.Point(170, 6)
        Me.lblMachine_ro.Size = New System.Drawing.Size(120, 24)
        Me.lblMachine_stop_time_no_order.Location = New System.Drawing.Point(296, 6)
        Me.lblMachine_stop_time_no_order.Size = New System.Drawing.Size(120, 24)
        Me.lblMachine_ro_mess.Location = New System.Drawing.Point(422, 6)
        Me.lblMachine_ro_mess.Size = New System.Drawing.Size(120, 24)
        Me.btnAccept.Location = New System.Drawing.Point(6, 56)
        Me.btnAccept.Size = New System.Drawing.Size(120, 48)
        Me.tabpFollow_up.AutoScroll = True
        Me.tabpFollow_up.Controls.Add(Me.chFollow_up)
        Me.tabpFollow_up.Controls.Add(Me.gpbFollow_up_head)
        Me.tabpFollow_up.Controls.Add(Me.btnFollow_up_print)
        Me.tabpFollow_up.Controls.Add(Me.btnFollow_up_this_week)
        Me.tabpFollow_up.Controls.Add(Me.btnFollow_up_last_week)
        Me.tabpFollow_up.Controls.Add(Me.btnFollow_up_this_month)
        Me.tabpFollow_up.Controls.Add(Me.btnFollow_up_last_month)
        Me.chFollow_up.Location = New System.Drawing.Point(6, 6)
        Me.chFollow_up.Size = New System.Drawing.Size(620, 320)
        Me.gpbFollow_up_head.Location = New System.Drawing.Point(632, 6)
        Me.gpbFollow_up_head.Size = New System.Drawing.Size(176, 64)
        Me.btnFollow_up_print.Location = New System.Drawing.Point(6, 332)
        Me.btnFollow_up_print.Size = New System.Drawing.Size(90, 48)
        Me.btnFollow_up_this_week.Location = New System.Drawing.Point(102, 332)
        Me.btnFollow_up_this_week.Size = New System.Drawing.Size(90, 48)
        Me.btnFollow_up_last_week.Location = New System.Drawing.Point(198, 332)
        Me.btnFollow_up_last_week.Size = New System.Drawing.Size(90, 48)
        Me.btnFollow_up_this_month.Location = New System.Drawing.Point(294, 332)
        Me.btnFollow_up_this_month.Size = New System.Drawing.Size(96, 48)
        Me.btnFollow_up_last_month.Location = New System.Drawing.Point(396, 332)
        Me.btnFollow_up_last_month.Size = New System.Drawing.Size(96, 48)
        Me.gpbFollow_up_head.Controls.Add(Me.picFollow_up)
        Me.gpbFollow_up_head.Controls.Add(Me.lblFollow_up_head)
        Me.picFollow_up.Location = New System.Drawing.Point(6, 20)
        Me.picFollow_up.Size = New System.Drawing.Size(32, 32)
        Me.lblFollow_up_head.Location = New System.Drawing.Point(44, 20)
        Me.lblFollow_up_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpStart_order_by_parts.AutoScroll = True
        Me.tabpStart_order_by_parts.Controls.Add(Me.btnStart_order_parts)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbStart_order_by_parts)
        Me.tabpStart_order_by_parts.Controls.Add(Me.picStart_order_by_parts)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts)
        Me.tabpStart_order_by_parts.Controls.Add(Me.btnStart_order_by_op_id)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbStart_order_by_part_info)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_info)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_order_stop_reason)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_last_stop_reason)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_previous_week)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_previous_week)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_yesterday)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_yesterday)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_previous_shift)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_previous_shift)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_this_week)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_this_week)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_today)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_this_day)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbOPE_this_shift)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblOPE_this_shift)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblScrap_shift1)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblScrap_shift2)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbReal_time_per_piece)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbReal_time_per_piece2)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gpbReal_time_per_piece3)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblReal_time_per_piece)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gbpProd_header_1)
        Me.tabpStart_order_by_parts.Controls.Add(Me.gbpProd_header_1_stop_reason)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblProd_header_1_stop_reason)
        Me.tabpStart_order_by_parts.Controls.Add(Me.txtStart_orders_by_parts_SF180_cycle_factor)
        Me.tabpStart_order_by_parts.Controls.Add(Me.lblStart_orders_by_parts_SF180_cycle_factor)
        Me.tabpStart_order_by_parts.Controls.Add(Me.TableLayoutPanel37)
        Me.btnStart_order_parts.Location = New System.Drawing.Point(6, 6)
        Me.btnStart_order_parts.Size = New System.Drawing.Size(152, 48)
        Me.gpbStart_order_by_parts.Location = New System.Drawing.Point(6, 60)
        Me.gpbStart_order_by_parts.Size = New System.Drawing.Size(868, 474)
        Me.picStart_order_by_parts.Location = New System.Drawing.Point(6, 540)
        Me.picStart_order_by_parts.Size = New System.Drawing.Size(32, 32)
        Me.lblStart_order_by_parts.Location = New System.Drawing.Point(44, 540)
        Me.lblStart_order_by_parts.Size = New System.Drawing.Size(120, 24)
        Me.btnStart_order_by_op_id.Location = New System.Drawing.Point(170, 540)
        Me.btnStart_order_by_op_id.Size = New System.Drawing.Size(176, 48)
        Me.gpbStart_order_by_part_info.Location = New System.Drawing.Point(352, 540)
        Me.gpbStart_order_by_part_info.Size = New System.Drawing.Size(120, 44)
        Me.gpbOPE_info.Location = New System.Drawing.Point(478, 540)
        Me.gpbOPE_info.Size = New System.Drawing.Size(120, 44)
        Me.gpbOPE_order_stop_reason.Location = New System.Drawing.Point(604, 540)
        Me.gpbOPE_order_stop_reason.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_last_stop_reason.Location = New System.Drawing.Point(730, 540)
        Me.lblOPE_last_stop_reason.Size = New System.Drawing.Size(120, 24)
        Me.gpbOPE_previous_week.Location = New System.Drawing.Point(6, 594)
        Me.gpbOPE_previous_week.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_previous_week.Location = New System.Drawing.Point(132, 594)
        Me.lblOPE_previous_week.Size = New System.Drawing.Size(120, 24)
        Me.gpbOPE_yesterday.Location = New System.Drawing.Point(258, 594)
        Me.gpbOPE_yesterday.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_yesterday.Location = New System.Drawing.Point(384, 594)
        Me.lblOPE_yesterday.Size = New System.Drawing.Size(120, 24)
        Me.gpbOPE_previous_shift.Location = New System.Drawing.Point(510, 594)
        Me.gpbOPE_previous_shift.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_previous_shift.Location = New System.Drawing.Point(636, 594)
        Me.lblOPE_previous_shift.Size = New System.Drawing.Size(120, 24)
        Me.gpbOPE_this_week.Location = New System.Drawing.Point(6, 644)
        Me.gpbOPE_this_week.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_this_week.Location = New System.Drawing.Point(132, 644)
        Me.lblOPE_this_week.Size = New System.Drawing.Size(120, 24)
        Me.gpbOPE_today.Location = New System.Drawing.Point(258, 644)
        Me.gpbOPE_today.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_this_day.Location = New System.Drawing.Point(384, 644)
        Me.lblOPE_this_day.Size = New System.Drawing.Size(120, 24)
        Me.gpbOPE_this_shift.Location = New System.Drawing.Point(510, 644)
        Me.gpbOPE_this_shift.Size = New System.Drawing.Size(120, 44)
        Me.lblOPE_this_shift.Location = New System.Drawing.Point(636, 644)
        Me.lblOPE_this_shift.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_shift1.Location = New System.Drawing.Point(6, 694)
        Me.lblScrap_shift1.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_shift2.Location = New System.Drawing.Point(132, 694)
        Me.lblScrap_shift2.Size = New System.Drawing.Size(120, 24)
        Me.gpbReal_time_per_piece.Location = New System.Drawing.Point(258, 694)
        Me.gpbReal_time_per_piece.Size = New System.Drawing.Size(120, 44)
        Me.gpbReal_time_per_piece2.Location = New System.Drawing.Point(6, 744)
        Me.gpbReal_time_per_piece2.Size = New System.Drawing.Size(90, 56)
        Me.gpbReal_time_per_piece3.Location = New System.Drawing.Point(6, 806)
        Me.gpbReal_time_per_piece3.Size = New System.Drawing.Size(90, 56)
        Me.lblReal_time_per_piece.Location = New System.Drawing.Point(6, 868)
        Me.lblReal_time_per_piece.Size = New System.Drawing.Size(120, 24)
        Me.gbpProd_header_1.Location = New System.Drawing.Point(6, 898)
        Me.gbpProd_header_1.Size = New System.Drawing.Size(858, 364)
        Me.gbpProd_header_1_stop_reason.Location = New System.Drawing.Point(6, 1268)
        Me.gbpProd_header_1_stop_reason.Size = New System.Drawing.Size(120, 44)
        Me.lblProd_header_1_stop_reason.Location = New System.Drawing.Point(132, 1268)
        Me.lblProd_header_1_stop_reason.Size = New System.Drawing.Size(120, 24)
        Me.txtStart_orders_by_parts_SF180_cycle_factor.Location = New System.Drawing.Point(258, 1268)
        Me.txtStart_orders_by_parts_SF180_cycle_factor.Size = New System.Drawing.Size(220, 26)
        Me.lblStart_orders_by_parts_SF180_cycle_factor.Location = New System.Drawing.Point(484, 1268)
        Me.lblStart_orders_by_parts_SF180_cycle_factor.Size = New System.Drawing.Size(120, 24)
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(610, 1268)
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(40, 30)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_get_part)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_part_no)
        Me.gpbStart_order_by_parts.Controls.Add(Me.txtStart_order_by_parts_part_no)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_quantity)
        Me.gpbStart_order_by_parts.Controls.Add(Me.txtStart_order_by_parts_quantity)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_quantity_per_cycle)
        Me.gpbStart_order_by_parts.Controls.Add(Me.txtStart_order_by_parts_quantity_per_cycle)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_op_no)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_planned_unit_time)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_planned_setup_time)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_op_name)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_part_description)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_planned_speed)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_dot)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_0)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_1)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_2)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_3)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_4)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_5)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_6)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_7)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_8)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_9)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_part_description_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_planned_speed_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_planned_unit_time_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_planned_setup_time_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_op_name_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_op_no_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_cancel)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_clear)
        Me.gpbStart_order_by_parts.Controls.Add(Me.btnStart_order_by_parts_start)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_capacity_factor_text)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_capacity_factor)
        Me.gpbStart_order_by_parts.Controls.Add(Me.lblStart_order_by_parts_wo)
        Me.gpbStart_order_by_parts.Controls.Add(Me.txtStart_order_by_parts_workorder)
        Me.btnStart_order_by_parts_get_part.Location = New System.Drawing.Point(6, 20)
        Me.btnStart_order_by_parts_get_part.Size = New System.Drawing.Size(90, 48)
        Me.lblStart_order_by_parts_part_no.Location = New System.Drawing.Point(102, 20)
        Me.lblStart_order_by_parts_part_no.Size = New System.Drawing.Size(120, 24)
        Me.txtStart_order_by_parts_part_no.Location = New System.Drawing.Point(228, 20)
        Me.txtStart_order_by_parts_part_no.Size = New System.Drawing.Size(220, 26)
        Me.lblStart_order_by_parts_quantity.Location = New System.Drawing.Point(454, 20)
        Me.lblStart_order_by_parts_quantity.Size = New System.Drawing.Size(120, 24)
        Me.txtStart_order_by_parts_quantity.Location = New System.Drawing.Point(580, 20)
        Me.txtStart_order_by_parts_quantity.Size = New System.Drawing.Size(220, 26)
        Me.lblStart_order_by_parts_quantity_per_cycle.Location = New System.Drawing.Point(6, 74)
        Me.lblStart_order_by_parts_quantity_per_cycle.Size = New System.Drawing.Size(120, 24)
        Me.txtStart_order_by_parts_quantity_per_cycle.Location = New System.Drawing.Point(132, 74)
        Me.txtStart_order_by_parts_quantity_per_cycle.Size = New System.Drawing.Size(220, 26)
        Me.lblStart_order_by_parts_op_no.Location = New System.Drawing.Point(358, 74)
        Me.lblStart_order_by_parts_op_no.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_planned_unit_time.Location = New System.Drawing.Point(484, 74)
        Me.lblStart_order_by_parts_planned_unit_time.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_planned_setup_time.Location = New System.Drawing.Point(610, 74)
        Me.lblStart_order_by_parts_planned_setup_time.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_op_name.Location = New System.Drawing.Point(736, 74)
        Me.lblStart_order_by_parts_op_name.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_part_description.Location = New System.Drawing.Point(6, 106)
        Me.lblStart_order_by_parts_part_description.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_planned_speed.Location = New System.Drawing.Point(132, 106)
        Me.lblStart_order_by_parts_planned_speed.Size = New System.Drawing.Size(120, 24)
        Me.btnStart_order_by_parts_dot.Location = New System.Drawing.Point(142, 304)
        Me.btnStart_order_by_parts_dot.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_dot.Text = "."
        Me.btnStart_order_by_parts_0.Location = New System.Drawing.Point(74, 304)
        Me.btnStart_order_by_parts_0.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_0.Text = "0"
        Me.btnStart_order_by_parts_1.Location = New System.Drawing.Point(6, 248)
        Me.btnStart_order_by_parts_1.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_1.Text = "1"
        Me.btnStart_order_by_parts_2.Location = New System.Drawing.Point(74, 248)
        Me.btnStart_order_by_parts_2.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_2.Text = "2"
        Me.btnStart_order_by_parts_3.Location = New System.Drawing.Point(142, 248)
        Me.btnStart_order_by_parts_3.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_3.Text = "3"
        Me.btnStart_order_by_parts_4.Location = New System.Drawing.Point(6, 192)
        Me.btnStart_order_by_parts_4.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_4.Text = "4"
        Me.btnStart_order_by_parts_5.Location = New System.Drawing.Point(74, 192)
        Me.btnStart_order_by_parts_5.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_5.Text = "5"
        Me.btnStart_order_by_parts_6.Location = New System.Drawing.Point(142, 192)
        Me.btnStart_order_by_parts_6.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_6.Text = "6"
        Me.btnStart_order_by_parts_7.Location = New System.Drawing.Point(6, 136)
        Me.btnStart_order_by_parts_7.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_7.Text = "7"
        Me.btnStart_order_by_parts_8.Location = New System.Drawing.Point(74, 136)
        Me.btnStart_order_by_parts_8.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_8.Text = "8"
        Me.btnStart_order_by_parts_9.Location = New System.Drawing.Point(142, 136)
        Me.btnStart_order_by_parts_9.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_9.Text = "9"
        Me.lblStart_order_by_parts_part_description_text.Location = New System.Drawing.Point(6, 360)
        Me.lblStart_order_by_parts_part_description_text.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_planned_speed_text.Location = New System.Drawing.Point(132, 360)
        Me.lblStart_order_by_parts_planned_speed_text.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_planned_unit_time_text.Location = New System.Drawing.Point(258, 360)
        Me.lblStart_order_by_parts_planned_unit_time_text.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_planned_setup_time_text.Location = New System.Drawing.Point(384, 360)
        Me.lblStart_order_by_parts_planned_setup_time_text.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_op_name_text.Location = New System.Drawing.Point(510, 360)
        Me.lblStart_order_by_parts_op_name_text.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_op_no_text.Location = New System.Drawing.Point(636, 360)
        Me.lblStart_order_by_parts_op_no_text.Size = New System.Drawing.Size(120, 24)
        Me.btnStart_order_by_parts_cancel.Location = New System.Drawing.Point(762, 360)
        Me.btnStart_order_by_parts_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnStart_order_by_parts_clear.Location = New System.Drawing.Point(6, 304)
        Me.btnStart_order_by_parts_clear.Size = New System.Drawing.Size(64, 52)
        Me.btnStart_order_by_parts_clear.Text = "C"
        Me.btnStart_order_by_parts_start.Location = New System.Drawing.Point(6, 414)
        Me.btnStart_order_by_parts_start.Size = New System.Drawing.Size(90, 48)
        Me.lblStart_order_by_parts_capacity_factor_text.Location = New System.Drawing.Point(102, 414)
        Me.lblStart_order_by_parts_capacity_factor_text.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_capacity_factor.Location = New System.Drawing.Point(228, 414)
        Me.lblStart_order_by_parts_capacity_factor.Size = New System.Drawing.Size(120, 24)
        Me.lblStart_order_by_parts_wo.Location = New System.Drawing.Point(354, 414)
        Me.lblStart_order_by_parts_wo.Size = New System.Drawing.Size(120, 24)
        Me.txtStart_order_by_parts_workorder.Location = New System.Drawing.Point(480, 414)
        Me.txtStart_order_by_parts_workorder.Size = New System.Drawing.Size(220, 26)
        Me.gpbReal_time_per_piece2.Controls.Add(Me.lblReal_time_per_piece2)
        Me.lblReal_time_per_piece2.Location = New System.Drawing.Point(6, 20)
        Me.lblReal_time_per_piece2.Size = New System.Drawing.Size(72, 24)
        Me.gpbReal_time_per_piece3.Controls.Add(Me.lblReal_time_per_piece3)
        Me.lblReal_time_per_piece3.Location = New System.Drawing.Point(6, 20)
        Me.lblReal_time_per_piece3.Size = New System.Drawing.Size(72, 24)
        Me.gbpProd_header_1.Controls.Add(Me.dgv_prod_header_1)
        Me.gbpProd_header_1.Controls.Add(Me.txtProd_header_1)
        Me.dgv_prod_header_1.Location = New System.Drawing.Point(6, 20)
        Me.dgv_prod_header_1.Size = New System.Drawing.Size(840, 300)
        Me.txtProd_header_1.Location = New System.Drawing.Point(6, 326)
        Me.txtProd_header_1.Size = New System.Drawing.Size(220, 26)
        Me.TableLayoutPanel37.ColumnCount = 3
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel37.RowCount = 1
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpMaterial.AutoScroll = True
        Me.tabpMaterial.Controls.Add(Me.btnStat_stop_reason_print)
        Me.tabpMaterial.Controls.Add(Me.gpbMaterial)
        Me.tabpMaterial.Controls.Add(Me.dgvMateriel)
        Me.tabpMaterial.Controls.Add(Me.btnGet_material)
        Me.tabpMaterial.Controls.Add(Me.tlpMaterial)
        Me.btnStat_stop_reason_print.Location = New System.Drawing.Point(6, 6)
        Me.btnStat_stop_reason_print.Size = New System.Drawing.Size(192, 48)
        Me.gpbMaterial.Location = New System.Drawing.Point(6, 60)
        Me.gpbMaterial.Size = New System.Drawing.Size(840, 400)
        Me.dgvMateriel.Location = New System.Drawing.Point(6, 466)
        Me.dgvMateriel.Size = New System.Drawing.Size(840, 300)
        Me.btnGet_material.Location = New System.Drawing.Point(6, 772)
        Me.btnGet_material.Size = New System.Drawing.Size(112, 48)
        Me.tlpMaterial.Location = New System.Drawing.Point(124, 772)
        Me.tlpMaterial.Size = New System.Drawing.Size(608, 70)
        Me.tlpMaterial.Controls.Add(Me.gpbMaterial_head, 0, 0)
        Me.tlpMaterial.Controls.Add(Me.btnMaterial_show_order, 1, 0)
        Me.tlpMaterial.Controls.Add(Me.btnMaterial_order_return_material, 2, 0)
        Me.tlpMaterial.Controls.Add(Me.btnMaterial_cancel_rem_qty, 3, 0)
        Me.tlpMaterial.ColumnCount = 4
        Me.tlpMaterial.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpMaterial.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpMaterial.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpMaterial.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpMaterial.RowCount = 1
        Me.tlpMaterial.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.gpbMaterial_head.Size = New System.Drawing.Size(176, 64)
        Me.btnMaterial_show_order.Size = New System.Drawing.Size(96, 48)
        Me.btnMaterial_show_order.Text = "Show order"
        Me.btnMaterial_order_return_material.Size = New System.Drawing.Size(184, 48)
        Me.btnMaterial_cancel_rem_qty.Size = New System.Drawing.Size(128, 48)
        Me.gpbMaterial_head.Controls.Add(Me.picMaterial)
        Me.gpbMaterial_head.Controls.Add(Me.lblMaterial_head)
        Me.picMaterial.Location = New System.Drawing.Point(6, 20)
        Me.picMaterial.Size = New System.Drawing.Size(32, 32)
        Me.lblMaterial_head.Location = New System.Drawing.Point(44, 20)
        Me.lblMaterial_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpOEE.AutoScroll = True
        Me.tabpOEE.Controls.Add(Me.btnOEE_print)
        Me.tabpOEE.Controls.Add(Me.btnOEE_5w)
        Me.tabpOEE.Controls.Add(Me.chOEE)
        Me.tabpOEE.Controls.Add(Me.gpbOEE_head)
        Me.tabpOEE.Controls.Add(Me.btnOEE_50w)
        Me.tabpOEE.Controls.Add(Me.btnOEE_30w)
        Me.tabpOEE.Controls.Add(Me.btnOEE_20w)
        Me.tabpOEE.Controls.Add(Me.btnOEE_10w)
        Me.tabpOEE.Controls.Add(Me.lblConsumption_tool_10_search_head)
        Me.btnOEE_print.Location = New System.Drawing.Point(6, 6)
        Me.btnOEE_print.Size = New System.Drawing.Size(90, 48)
        Me.btnOEE_5w.Location = New System.Drawing.Point(102, 6)
        Me.btnOEE_5w.Size = New System.Drawing.Size(90, 48)
        Me.chOEE.Location = New System.Drawing.Point(198, 6)
        Me.chOEE.Size = New System.Drawing.Size(620, 320)
        Me.gpbOEE_head.Location = New System.Drawing.Point(6, 332)
        Me.gpbOEE_head.Size = New System.Drawing.Size(176, 64)
        Me.btnOEE_50w.Location = New System.Drawing.Point(188, 332)
        Me.btnOEE_50w.Size = New System.Drawing.Size(90, 48)
        Me.btnOEE_30w.Location = New System.Drawing.Point(284, 332)
        Me.btnOEE_30w.Size = New System.Drawing.Size(90, 48)
        Me.btnOEE_20w.Location = New System.Drawing.Point(380, 332)
        Me.btnOEE_20w.Size = New System.Drawing.Size(90, 48)
        Me.btnOEE_10w.Location = New System.Drawing.Point(476, 332)
        Me.btnOEE_10w.Size = New System.Drawing.Size(90, 48)
        Me.lblConsumption_tool_10_search_head.Location = New System.Drawing.Point(572, 332)
        Me.lblConsumption_tool_10_search_head.Size = New System.Drawing.Size(120, 24)
        Me.gpbOEE_head.Controls.Add(Me.picOEE)
        Me.gpbOEE_head.Controls.Add(Me.lblOEE)
        Me.picOEE.Location = New System.Drawing.Point(6, 20)
        Me.picOEE.Size = New System.Drawing.Size(32, 32)
        Me.lblOEE.Location = New System.Drawing.Point(44, 20)
        Me.lblOEE.Size = New System.Drawing.Size(120, 24)
        Me.tabpDocument.AutoScroll = True
        Me.tabpDocument.Controls.Add(Me.gpbDocument_viewer_head)
        Me.tabpDocument.Controls.Add(Me.gpbDocument_viewer)
        Me.tabpDocument.Controls.Add(Me.lblDocument_viewer)
        Me.tabpDocument.Controls.Add(Me.btnDocument_viewer_cancel)
        Me.tabpDocument.Controls.Add(Me.btnDocument_viewer)
        Me.gpbDocument_viewer_head.Location = New System.Drawing.Point(6, 6)
        Me.gpbDocument_viewer_head.Size = New System.Drawing.Size(176, 64)
        Me.gpbDocument_viewer.Location = New System.Drawing.Point(6, 76)
        Me.gpbDocument_viewer.Size = New System.Drawing.Size(840, 400)
        Me.lblDocument_viewer.Location = New System.Drawing.Point(6, 482)
        Me.lblDocument_viewer.Size = New System.Drawing.Size(120, 24)
        Me.btnDocument_viewer_cancel.Location = New System.Drawing.Point(132, 482)
        Me.btnDocument_viewer_cancel.Size = New System.Drawing.Size(120, 48)
        Me.btnDocument_viewer.Location = New System.Drawing.Point(258, 482)
        Me.btnDocument_viewer.Size = New System.Drawing.Size(90, 48)
        Me.gpbDocument_viewer_head.Controls.Add(Me.picDocument_viewer)
        Me.gpbDocument_viewer_head.Controls.Add(Me.lblDocument_viewer_head)
        Me.picDocument_viewer.Location = New System.Drawing.Point(6, 20)
        Me.picDocument_viewer.Size = New System.Drawing.Size(32, 32)
        Me.lblDocument_viewer_head.Location = New System.Drawing.Point(44, 20)
        Me.lblDocument_viewer_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpBatch.AutoScroll = True
        Me.tabpBatch.Controls.Add(Me.gpbBatch)
        Me.gpbBatch.Location = New System.Drawing.Point(6, 6)
        Me.gpbBatch.Size = New System.Drawing.Size(842, 476)
        Me.gpbBatch.Controls.Add(Me.btnBatch_save)
        Me.gpbBatch.Controls.Add(Me.btnBatch_cancel)
        Me.gpbBatch.Controls.Add(Me.btnBatch_dot)
        Me.gpbBatch.Controls.Add(Me.btnBatch_minus)
        Me.gpbBatch.Controls.Add(Me.btnBatch_divide)
        Me.gpbBatch.Controls.Add(Me.lblBatch_batch_no)
        Me.gpbBatch.Controls.Add(Me.btnBatch_backspace)
        Me.gpbBatch.Controls.Add(Me.btnBatch_ae)
        Me.gpbBatch.Controls.Add(Me.btnBatch_space)
        Me.gpbBatch.Controls.Add(Me.btnBatch_m)
        Me.gpbBatch.Controls.Add(Me.btnBatch_n)
        Me.gpbBatch.Controls.Add(Me.btnBatch_b)
        Me.gpbBatch.Controls.Add(Me.btnBatch_v)
        Me.gpbBatch.Controls.Add(Me.btnBatch_c)
        Me.gpbBatch.Controls.Add(Me.btnBatch_x)
        Me.gpbBatch.Controls.Add(Me.btnBatch_z)
        Me.gpbBatch.Controls.Add(Me.btnBatch_oo)
        Me.gpbBatch.Controls.Add(Me.btnBatch_l)
        Me.gpbBatch.Controls.Add(Me.btnBatch_k)
        Me.gpbBatch.Controls.Add(Me.btnBatch_j)
        Me.gpbBatch.Controls.Add(Me.btnBatch_h)
        Me.gpbBatch.Controls.Add(Me.btnBatch_g)
        Me.gpbBatch.Controls.Add(Me.btnBatch_f)
        Me.gpbBatch.Controls.Add(Me.btnBatch_d)
        Me.gpbBatch.Controls.Add(Me.btnBatch_s)
        Me.gpbBatch.Controls.Add(Me.btnBatch_a)
        Me.gpbBatch.Controls.Add(Me.btnBatch_aa)
        Me.gpbBatch.Controls.Add(Me.btnBatch_p)
        Me.gpbBatch.Controls.Add(Me.btnBatch_o)
        Me.gpbBatch.Controls.Add(Me.btnBatch_i)
        Me.gpbBatch.Controls.Add(Me.btnBatch_u)
        Me.gpbBatch.Controls.Add(Me.btnBatch_y)
        Me.gpbBatch.Controls.Add(Me.btnBatch_t)
        Me.gpbBatch.Controls.Add(Me.btnBatch_r)
        Me.gpbBatch.Controls.Add(Me.btnBatch_e)
        Me.gpbBatch.Controls.Add(Me.btnBatch_w)
        Me.gpbBatch.Controls.Add(Me.btnBatch_q)
        Me.gpbBatch.Controls.Add(Me.btnBatch_clear)
        Me.gpbBatch.Controls.Add(Me.btnBatch_0)
        Me.gpbBatch.Controls.Add(Me.btnBatch_1)
        Me.gpbBatch.Controls.Add(Me.btnBatch_2)
        Me.gpbBatch.Controls.Add(Me.btnBatch_3)
        Me.gpbBatch.Controls.Add(Me.btnBatch_4)
        Me.gpbBatch.Controls.Add(Me.btnBatch_5)
        Me.gpbBatch.Controls.Add(Me.btnBatch_6)
        Me.gpbBatch.Controls.Add(Me.btnBatch_7)
        Me.gpbBatch.Controls.Add(Me.btnBatch_8)
        Me.gpbBatch.Controls.Add(Me.btnBatch_9)
        Me.gpbBatch.Controls.Add(Me.txtBatch_batch_no)
        Me.gpbBatch.Controls.Add(Me.gpbBatch_head)
        Me.gpbBatch.Controls.Add(Me.txtBatch_batch_qty)
        Me.gpbBatch.Controls.Add(Me.lblBatch_batch_supplier)
        Me.gpbBatch.Controls.Add(Me.txtBatch_batch_supplier)
        Me.gpbBatch.Controls.Add(Me.btnBatch_shift)
        Me.gpbBatch.Controls.Add(Me.lblBatch_no)
        Me.gpbBatch.Controls.Add(Me.lblBatch_lev)
        Me.gpbBatch.Controls.Add(Me.lblBatch_qty)
        Me.gpbBatch.Controls.Add(Me.lblBatch_rest_qty)
        Me.gpbBatch.Controls.Add(Me.btnBatch_history)
        Me.btnBatch_save.Location = New System.Drawing.Point(6, 20)
        Me.btnBatch_save.Size = New System.Drawing.Size(90, 48)
        Me.btnBatch_cancel.Location = New System.Drawing.Point(102, 20)
        Me.btnBatch_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnBatch_dot.Location = New System.Drawing.Point(454, 218)
        Me.btnBatch_dot.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_dot.Text = "."
        Me.btnBatch_minus.Location = New System.Drawing.Point(566, 74)
        Me.btnBatch_minus.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_minus.Text = "-"
        Me.btnBatch_divide.Location = New System.Drawing.Point(510, 218)
        Me.btnBatch_divide.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_divide.Text = "/"
        Me.lblBatch_batch_no.Location = New System.Drawing.Point(6, 314)
        Me.lblBatch_batch_no.Size = New System.Drawing.Size(120, 24)
        Me.btnBatch_backspace.Location = New System.Drawing.Point(622, 74)
        Me.btnBatch_backspace.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_backspace.Text = "<-"
        Me.btnBatch_ae.Location = New System.Drawing.Point(566, 170)
        Me.btnBatch_ae.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_ae.Text = "Ä"
        Me.btnBatch_space.Location = New System.Drawing.Point(6, 266)
        Me.btnBatch_space.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_space.Text = "Space"
        Me.btnBatch_m.Location = New System.Drawing.Point(398, 218)
        Me.btnBatch_m.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_m.Text = "M"
        Me.btnBatch_n.Location = New System.Drawing.Point(342, 218)
        Me.btnBatch_n.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_n.Text = "N"
        Me.btnBatch_b.Location = New System.Drawing.Point(286, 218)
        Me.btnBatch_b.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_b.Text = "B"
        Me.btnBatch_v.Location = New System.Drawing.Point(230, 218)
        Me.btnBatch_v.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_v.Text = "V"
        Me.btnBatch_c.Location = New System.Drawing.Point(174, 218)
        Me.btnBatch_c.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_c.Text = "C"
        Me.btnBatch_x.Location = New System.Drawing.Point(118, 218)
        Me.btnBatch_x.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_x.Text = "X"
        Me.btnBatch_z.Location = New System.Drawing.Point(62, 218)
        Me.btnBatch_z.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_z.Text = "Z"
        Me.btnBatch_oo.Location = New System.Drawing.Point(510, 170)
        Me.btnBatch_oo.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_oo.Text = "Ö"
        Me.btnBatch_l.Location = New System.Drawing.Point(454, 170)
        Me.btnBatch_l.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_l.Text = "L"
        Me.btnBatch_k.Location = New System.Drawing.Point(398, 170)
        Me.btnBatch_k.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_k.Text = "K"
        Me.btnBatch_j.Location = New System.Drawing.Point(342, 170)
        Me.btnBatch_j.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_j.Text = "J"
        Me.btnBatch_h.Location = New System.Drawing.Point(286, 170)
        Me.btnBatch_h.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_h.Text = "H"
        Me.btnBatch_g.Location = New System.Drawing.Point(230, 170)
        Me.btnBatch_g.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_g.Text = "G"
        Me.btnBatch_f.Location = New System.Drawing.Point(174, 170)
        Me.btnBatch_f.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_f.Text = "F"
        Me.btnBatch_d.Location = New System.Drawing.Point(118, 170)
        Me.btnBatch_d.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_d.Text = "D"
        Me.btnBatch_s.Location = New System.Drawing.Point(62, 170)
        Me.btnBatch_s.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_s.Text = "S"
        Me.btnBatch_a.Location = New System.Drawing.Point(6, 170)
        Me.btnBatch_a.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_a.Text = "A"
        Me.btnBatch_aa.Location = New System.Drawing.Point(566, 122)
        Me.btnBatch_aa.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_aa.Text = "Å"
        Me.btnBatch_p.Location = New System.Drawing.Point(510, 122)
        Me.btnBatch_p.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_p.Text = "P"
        Me.btnBatch_o.Location = New System.Drawing.Point(454, 122)
        Me.btnBatch_o.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_o.Text = "O"
        Me.btnBatch_i.Location = New System.Drawing.Point(398, 122)
        Me.btnBatch_i.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_i.Text = "I"
        Me.btnBatch_u.Location = New System.Drawing.Point(342, 122)
        Me.btnBatch_u.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_u.Text = "U"
        Me.btnBatch_y.Location = New System.Drawing.Point(286, 122)
        Me.btnBatch_y.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_y.Text = "Y"
        Me.btnBatch_t.Location = New System.Drawing.Point(230, 122)
        Me.btnBatch_t.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_t.Text = "T"
        Me.btnBatch_r.Location = New System.Drawing.Point(174, 122)
        Me.btnBatch_r.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_r.Text = "R"
        Me.btnBatch_e.Location = New System.Drawing.Point(118, 122)
        Me.btnBatch_e.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_e.Text = "E"
        Me.btnBatch_w.Location = New System.Drawing.Point(62, 122)
        Me.btnBatch_w.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_w.Text = "W"
        Me.btnBatch_q.Location = New System.Drawing.Point(6, 122)
        Me.btnBatch_q.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_q.Text = "Q"
        Me.btnBatch_clear.Location = New System.Drawing.Point(678, 74)
        Me.btnBatch_clear.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_0.Location = New System.Drawing.Point(510, 74)
        Me.btnBatch_0.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_0.Text = "0"
        Me.btnBatch_1.Location = New System.Drawing.Point(6, 74)
        Me.btnBatch_1.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_1.Text = "1"
        Me.btnBatch_2.Location = New System.Drawing.Point(62, 74)
        Me.btnBatch_2.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_2.Text = "2"
        Me.btnBatch_3.Location = New System.Drawing.Point(118, 74)
        Me.btnBatch_3.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_3.Text = "3"
        Me.btnBatch_4.Location = New System.Drawing.Point(174, 74)
        Me.btnBatch_4.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_4.Text = "4"
        Me.btnBatch_5.Location = New System.Drawing.Point(230, 74)
        Me.btnBatch_5.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_5.Text = "5"
        Me.btnBatch_6.Location = New System.Drawing.Point(286, 74)
        Me.btnBatch_6.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_6.Text = "6"
        Me.btnBatch_7.Location = New System.Drawing.Point(342, 74)
        Me.btnBatch_7.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_7.Text = "7"
        Me.btnBatch_8.Location = New System.Drawing.Point(398, 74)
        Me.btnBatch_8.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_8.Text = "8"
        Me.btnBatch_9.Location = New System.Drawing.Point(454, 74)
        Me.btnBatch_9.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_9.Text = "9"
        Me.txtBatch_batch_no.Location = New System.Drawing.Point(132, 314)
        Me.txtBatch_batch_no.Size = New System.Drawing.Size(220, 26)
        Me.gpbBatch_head.Location = New System.Drawing.Point(358, 314)
        Me.gpbBatch_head.Size = New System.Drawing.Size(302, 64)
        Me.txtBatch_batch_qty.Location = New System.Drawing.Point(6, 384)
        Me.txtBatch_batch_qty.Size = New System.Drawing.Size(220, 26)
        Me.lblBatch_batch_supplier.Location = New System.Drawing.Point(232, 384)
        Me.lblBatch_batch_supplier.Size = New System.Drawing.Size(120, 24)
        Me.txtBatch_batch_supplier.Location = New System.Drawing.Point(358, 384)
        Me.txtBatch_batch_supplier.Size = New System.Drawing.Size(220, 26)
        Me.btnBatch_shift.Location = New System.Drawing.Point(6, 218)
        Me.btnBatch_shift.Size = New System.Drawing.Size(52, 44)
        Me.btnBatch_shift.Text = "Shift"
        Me.lblBatch_no.Location = New System.Drawing.Point(584, 384)
        Me.lblBatch_no.Size = New System.Drawing.Size(120, 24)
        Me.lblBatch_lev.Location = New System.Drawing.Point(710, 384)
        Me.lblBatch_lev.Size = New System.Drawing.Size(120, 24)
        Me.lblBatch_qty.Location = New System.Drawing.Point(6, 416)
        Me.lblBatch_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblBatch_rest_qty.Location = New System.Drawing.Point(132, 416)
        Me.lblBatch_rest_qty.Size = New System.Drawing.Size(120, 24)
        Me.btnBatch_history.Location = New System.Drawing.Point(258, 416)
        Me.btnBatch_history.Size = New System.Drawing.Size(90, 48)
        Me.gpbBatch_head.Controls.Add(Me.picBatch)
        Me.gpbBatch_head.Controls.Add(Me.lblBatch_head)
        Me.gpbBatch_head.Controls.Add(Me.lblBatch_batch_qty)
        Me.picBatch.Location = New System.Drawing.Point(6, 20)
        Me.picBatch.Size = New System.Drawing.Size(32, 32)
        Me.lblBatch_head.Location = New System.Drawing.Point(44, 20)
        Me.lblBatch_head.Size = New System.Drawing.Size(120, 24)
        Me.lblBatch_batch_qty.Location = New System.Drawing.Point(170, 20)
        Me.lblBatch_batch_qty.Size = New System.Drawing.Size(120, 24)
        Me.tabpWarning.AutoScroll = True
        Me.tabpWarning.Controls.Add(Me.pnlManual_machine)
        Me.tabpWarning.Controls.Add(Me.gpbWarning_head)
        Me.tabpWarning.Controls.Add(Me.btnWarning)
        Me.tabpWarning.Controls.Add(Me.Label1)
        Me.tabpWarning.Controls.Add(Me.btnShow_pallet_flag_reporting)
        Me.pnlManual_machine.Location = New System.Drawing.Point(6, 6)
        Me.pnlManual_machine.Size = New System.Drawing.Size(432, 66)
        Me.gpbWarning_head.Location = New System.Drawing.Point(444, 6)
        Me.gpbWarning_head.Size = New System.Drawing.Size(176, 64)
        Me.btnWarning.Location = New System.Drawing.Point(626, 6)
        Me.btnWarning.Size = New System.Drawing.Size(90, 48)
        Me.Label1.Location = New System.Drawing.Point(722, 6)
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.btnShow_pallet_flag_reporting.Location = New System.Drawing.Point(6, 78)
        Me.btnShow_pallet_flag_reporting.Size = New System.Drawing.Size(224, 48)
        Me.pnlManual_machine.Controls.Add(Me.btnManual_machine_stop_time)
        Me.pnlManual_machine.Controls.Add(Me.btnManual_machine_run_time)
        Me.btnManual_machine_stop_time.Location = New System.Drawing.Point(6, 6)
        Me.btnManual_machine_stop_time.Size = New System.Drawing.Size(208, 48)
        Me.btnManual_machine_run_time.Location = New System.Drawing.Point(220, 6)
        Me.btnManual_machine_run_time.Size = New System.Drawing.Size(200, 48)
        Me.gpbWarning_head.Controls.Add(Me.picWarning)
        Me.gpbWarning_head.Controls.Add(Me.lblWarning_head)
        Me.picWarning.Location = New System.Drawing.Point(6, 20)
        Me.picWarning.Size = New System.Drawing.Size(32, 32)
        Me.lblWarning_head.Location = New System.Drawing.Point(44, 20)
        Me.lblWarning_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpPallet.AutoScroll = True
        Me.tabpPallet.Controls.Add(Me.Button2)
        Me.tabpPallet.Controls.Add(Me.gpbPallet_flag)
        Me.tabpPallet.Controls.Add(Me.lbl_stop_today)
        Me.Button2.Location = New System.Drawing.Point(6, 6)
        Me.Button2.Size = New System.Drawing.Size(90, 48)
        Me.Button2.Text = "Button"
        Me.gpbPallet_flag.Location = New System.Drawing.Point(6, 60)
        Me.gpbPallet_flag.Size = New System.Drawing.Size(828, 546)
        Me.lbl_stop_today.Location = New System.Drawing.Point(6, 612)
        Me.lbl_stop_today.Size = New System.Drawing.Size(120, 24)
        Me.gpbPallet_flag.Controls.Add(Me.gpbPallet_flag_head)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_minus)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_dot)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_cancel)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_print)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_clear)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_0)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_1)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_2)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_3)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_4)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_5)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_6)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_7)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_8)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_9)
        Me.gpbPallet_flag.Controls.Add(Me.lblPallet_flag_good_qty)
        Me.gpbPallet_flag.Controls.Add(Me.lblPallet_flag_scrap_qty)
        Me.gpbPallet_flag.Controls.Add(Me.lblPallet_flag_prod_qty)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_scrap_qty)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_good_qty)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_prod_qty)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_reprint)
        Me.gpbPallet_flag.Controls.Add(Me.lblPallet_flag_machine_responsible)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_good_machine_responsible)
        Me.gpbPallet_flag.Controls.Add(Me.lblPallet_flag_print_Status)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_good_qty_2)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_good_qty_3)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_scrap_qty_2)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_scrap_qty_3)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_prod_qty_2)
        Me.gpbPallet_flag.Controls.Add(Me.txtPallet_flag_prod_qty_3)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_dates)
        Me.gpbPallet_flag.Controls.Add(Me.btnPallet_flag_change_printer)
        Me.gpbPallet_flag_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbPallet_flag_head.Size = New System.Drawing.Size(176, 64)
        Me.btnPallet_flag_minus.Location = New System.Drawing.Point(210, 258)
        Me.btnPallet_flag_minus.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_minus.Text = "-"
        Me.btnPallet_flag_dot.Location = New System.Drawing.Point(142, 258)
        Me.btnPallet_flag_dot.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_dot.Text = "."
        Me.btnPallet_flag_cancel.Location = New System.Drawing.Point(6, 314)
        Me.btnPallet_flag_cancel.Size = New System.Drawing.Size(104, 48)
        Me.btnPallet_flag_print.Location = New System.Drawing.Point(116, 314)
        Me.btnPallet_flag_print.Size = New System.Drawing.Size(96, 48)
        Me.btnPallet_flag_clear.Location = New System.Drawing.Point(6, 258)
        Me.btnPallet_flag_clear.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_clear.Text = "C"
        Me.btnPallet_flag_0.Location = New System.Drawing.Point(74, 258)
        Me.btnPallet_flag_0.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_0.Text = "0"
        Me.btnPallet_flag_1.Location = New System.Drawing.Point(6, 202)
        Me.btnPallet_flag_1.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_1.Text = "1"
        Me.btnPallet_flag_2.Location = New System.Drawing.Point(74, 202)
        Me.btnPallet_flag_2.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_2.Text = "2"
        Me.btnPallet_flag_3.Location = New System.Drawing.Point(142, 202)
        Me.btnPallet_flag_3.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_3.Text = "3"
        Me.btnPallet_flag_4.Location = New System.Drawing.Point(6, 146)
        Me.btnPallet_flag_4.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_4.Text = "4"
        Me.btnPallet_flag_5.Location = New System.Drawing.Point(74, 146)
        Me.btnPallet_flag_5.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_5.Text = "5"
        Me.btnPallet_flag_6.Location = New System.Drawing.Point(142, 146)
        Me.btnPallet_flag_6.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_6.Text = "6"
        Me.btnPallet_flag_7.Location = New System.Drawing.Point(6, 90)
        Me.btnPallet_flag_7.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_7.Text = "7"
        Me.btnPallet_flag_8.Location = New System.Drawing.Point(74, 90)
        Me.btnPallet_flag_8.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_8.Text = "8"
        Me.btnPallet_flag_9.Location = New System.Drawing.Point(142, 90)
        Me.btnPallet_flag_9.Size = New System.Drawing.Size(64, 52)
        Me.btnPallet_flag_9.Text = "9"
        Me.lblPallet_flag_good_qty.Location = New System.Drawing.Point(218, 314)
        Me.lblPallet_flag_good_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblPallet_flag_scrap_qty.Location = New System.Drawing.Point(344, 314)
        Me.lblPallet_flag_scrap_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblPallet_flag_prod_qty.Location = New System.Drawing.Point(470, 314)
        Me.lblPallet_flag_prod_qty.Size = New System.Drawing.Size(120, 24)
        Me.txtPallet_flag_scrap_qty.Location = New System.Drawing.Point(596, 314)
        Me.txtPallet_flag_scrap_qty.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_good_qty.Location = New System.Drawing.Point(6, 368)
        Me.txtPallet_flag_good_qty.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_prod_qty.Location = New System.Drawing.Point(232, 368)
        Me.txtPallet_flag_prod_qty.Size = New System.Drawing.Size(220, 26)
        Me.btnPallet_flag_reprint.Location = New System.Drawing.Point(458, 368)
        Me.btnPallet_flag_reprint.Size = New System.Drawing.Size(112, 48)
        Me.lblPallet_flag_machine_responsible.Location = New System.Drawing.Point(576, 368)
        Me.lblPallet_flag_machine_responsible.Size = New System.Drawing.Size(120, 24)
        Me.txtPallet_flag_good_machine_responsible.Location = New System.Drawing.Point(6, 422)
        Me.txtPallet_flag_good_machine_responsible.Size = New System.Drawing.Size(220, 26)
        Me.lblPallet_flag_print_Status.Location = New System.Drawing.Point(232, 422)
        Me.lblPallet_flag_print_Status.Size = New System.Drawing.Size(120, 24)
        Me.txtPallet_flag_good_qty_2.Location = New System.Drawing.Point(358, 422)
        Me.txtPallet_flag_good_qty_2.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_good_qty_3.Location = New System.Drawing.Point(584, 422)
        Me.txtPallet_flag_good_qty_3.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_scrap_qty_2.Location = New System.Drawing.Point(6, 454)
        Me.txtPallet_flag_scrap_qty_2.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_scrap_qty_3.Location = New System.Drawing.Point(232, 454)
        Me.txtPallet_flag_scrap_qty_3.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_prod_qty_2.Location = New System.Drawing.Point(458, 454)
        Me.txtPallet_flag_prod_qty_2.Size = New System.Drawing.Size(220, 26)
        Me.txtPallet_flag_prod_qty_3.Location = New System.Drawing.Point(6, 486)
        Me.txtPallet_flag_prod_qty_3.Size = New System.Drawing.Size(220, 26)
        Me.btnPallet_flag_dates.Location = New System.Drawing.Point(232, 486)
        Me.btnPallet_flag_dates.Size = New System.Drawing.Size(96, 48)
        Me.btnPallet_flag_change_printer.Location = New System.Drawing.Point(334, 486)
        Me.btnPallet_flag_change_printer.Size = New System.Drawing.Size(168, 48)
        Me.gpbPallet_flag_head.Controls.Add(Me.picPallet_flag)
        Me.gpbPallet_flag_head.Controls.Add(Me.lblPallet_flag_head)
        Me.picPallet_flag.Location = New System.Drawing.Point(6, 20)
        Me.picPallet_flag.Size = New System.Drawing.Size(32, 32)
        Me.lblPallet_flag_head.Location = New System.Drawing.Point(44, 20)
        Me.lblPallet_flag_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpFunctions.AutoScroll = True
        Me.tabpFunctions.Controls.Add(Me.gpbFunctions_head)
        Me.tabpFunctions.Controls.Add(Me.btnFunctions_down)
        Me.tabpFunctions.Controls.Add(Me.lblFunctions)
        Me.tabpFunctions.Controls.Add(Me.btnFunctions_cancel)
        Me.tabpFunctions.Controls.Add(Me.btnFunctions_save)
        Me.tabpFunctions.Controls.Add(Me.btnFunctions_up)
        Me.tabpFunctions.Controls.Add(Me.lstFunctions)
        Me.tabpFunctions.Controls.Add(Me.btnFunctions_show_manage_picking_list)
        Me.gpbFunctions_head.Location = New System.Drawing.Point(6, 6)
        Me.gpbFunctions_head.Size = New System.Drawing.Size(176, 64)
        Me.btnFunctions_down.Location = New System.Drawing.Point(188, 6)
        Me.btnFunctions_down.Size = New System.Drawing.Size(90, 48)
        Me.btnFunctions_down.Text = "Down"
        Me.lblFunctions.Location = New System.Drawing.Point(284, 6)
        Me.lblFunctions.Size = New System.Drawing.Size(120, 24)
        Me.btnFunctions_cancel.Location = New System.Drawing.Point(410, 6)
        Me.btnFunctions_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnFunctions_save.Location = New System.Drawing.Point(506, 6)
        Me.btnFunctions_save.Size = New System.Drawing.Size(90, 48)
        Me.btnFunctions_up.Location = New System.Drawing.Point(602, 6)
        Me.btnFunctions_up.Size = New System.Drawing.Size(90, 48)
        Me.btnFunctions_up.Text = "Up"
        Me.lstFunctions.Location = New System.Drawing.Point(6, 76)
        Me.lstFunctions.Size = New System.Drawing.Size(420, 260)
        Me.btnFunctions_show_manage_picking_list.Location = New System.Drawing.Point(432, 76)
        Me.btnFunctions_show_manage_picking_list.Size = New System.Drawing.Size(208, 48)
        Me.btnFunctions_show_manage_picking_list.Text = "Show manage picking list"
        Me.gpbFunctions_head.Controls.Add(Me.picFunctions)
        Me.gpbFunctions_head.Controls.Add(Me.lblFunctions_head)
        Me.picFunctions.Location = New System.Drawing.Point(6, 20)
        Me.picFunctions.Size = New System.Drawing.Size(32, 32)
        Me.lblFunctions_head.Location = New System.Drawing.Point(44, 20)
        Me.lblFunctions_head.Size = New System.Drawing.Size(120, 24)
        Me.tabpSF6.AutoScroll = True
        Me.tabpSF6.Controls.Add(Me.gpbSF6_head)
        Me.tabpSF6.Controls.Add(Me.btnSF6_dot)
        Me.tabpSF6.Controls.Add(Me.btnSF6_cancel)
        Me.tabpSF6.Controls.Add(Me.txtSF6_meter)
        Me.tabpSF6.Controls.Add(Me.btnSF6_save)
        Me.tabpSF6.Controls.Add(Me.btnSF6_clear)
        Me.tabpSF6.Controls.Add(Me.btnSF6_0)
        Me.tabpSF6.Controls.Add(Me.btnSF6_1)
        Me.tabpSF6.Controls.Add(Me.btnSF6_2)
        Me.tabpSF6.Controls.Add(Me.btnSF6_3)
        Me.tabpSF6.Controls.Add(Me.btnSF6_4)
        Me.tabpSF6.Controls.Add(Me.btnSF6_5)
        Me.tabpSF6.Controls.Add(Me.btnSF6_7)
        Me.tabpSF6.Controls.Add(Me.btnSF6_8)
        Me.tabpSF6.Controls.Add(Me.btnSF6_9)
        Me.tabpSF6.Controls.Add(Me.gpbSF6)
        Me.gpbSF6_head.Location = New System.Drawing.Point(6, 6)
        Me.gpbSF6_head.Size = New System.Drawing.Size(138, 56)
        Me.btnSF6_dot.Location = New System.Drawing.Point(142, 236)
        Me.btnSF6_dot.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_dot.Text = "."
        Me.btnSF6_cancel.Location = New System.Drawing.Point(6, 292)
        Me.btnSF6_cancel.Size = New System.Drawing.Size(90, 48)
        Me.txtSF6_meter.Location = New System.Drawing.Point(102, 292)
        Me.txtSF6_meter.Size = New System.Drawing.Size(220, 26)
        Me.btnSF6_save.Location = New System.Drawing.Point(328, 292)
        Me.btnSF6_save.Size = New System.Drawing.Size(90, 48)
        Me.btnSF6_clear.Location = New System.Drawing.Point(6, 236)
        Me.btnSF6_clear.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_clear.Text = "C"
        Me.btnSF6_0.Location = New System.Drawing.Point(74, 236)
        Me.btnSF6_0.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_0.Text = "0"
        Me.btnSF6_1.Location = New System.Drawing.Point(6, 180)
        Me.btnSF6_1.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_1.Text = "1"
        Me.btnSF6_2.Location = New System.Drawing.Point(74, 180)
        Me.btnSF6_2.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_2.Text = "2"
        Me.btnSF6_3.Location = New System.Drawing.Point(142, 180)
        Me.btnSF6_3.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_3.Text = "3"
        Me.btnSF6_4.Location = New System.Drawing.Point(6, 124)
        Me.btnSF6_4.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_4.Text = "4"
        Me.btnSF6_5.Location = New System.Drawing.Point(74, 124)
        Me.btnSF6_5.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_5.Text = "5"
        Me.btnSF6_7.Location = New System.Drawing.Point(6, 68)
        Me.btnSF6_7.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_7.Text = "7"
        Me.btnSF6_8.Location = New System.Drawing.Point(74, 68)
        Me.btnSF6_8.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_8.Text = "8"
        Me.btnSF6_9.Location = New System.Drawing.Point(142, 68)
        Me.btnSF6_9.Size = New System.Drawing.Size(64, 52)
        Me.btnSF6_9.Text = "9"
        Me.gpbSF6.Location = New System.Drawing.Point(6, 346)
        Me.gpbSF6.Size = New System.Drawing.Size(224, 80)
        Me.gpbSF6_head.Controls.Add(Me.lblSF6_head)
        Me.lblSF6_head.Location = New System.Drawing.Point(6, 20)
        Me.lblSF6_head.Size = New System.Drawing.Size(120, 24)
        Me.gpbSF6.Controls.Add(Me.lblSF6)
        Me.gpbSF6.Controls.Add(Me.picSF6)
        Me.gpbSF6.Controls.Add(Me.btnSF6_6)
        Me.lblSF6.Location = New System.Drawing.Point(6, 20)
        Me.lblSF6.Size = New System.Drawing.Size(72, 24)
        Me.picSF6.Location = New System.Drawing.Point(84, 20)
        Me.picSF6.Size = New System.Drawing.Size(32, 32)
        Me.btnSF6_6.Location = New System.Drawing.Point(122, 20)
        Me.btnSF6_6.Size = New System.Drawing.Size(90, 48)
        Me.btnSF6_6.Text = "6"
        Me.tabpSF7.AutoScroll = True
        Me.tabpSF7.Controls.Add(Me.lblSF7)
        Me.tabpSF7.Controls.Add(Me.picSF7)
        Me.tabpSF7.Controls.Add(Me.lblSF7_head)
        Me.tabpSF7.Controls.Add(Me.dgvSF7)
        Me.tabpSF7.Controls.Add(Me.txtSF7)
        Me.tabpSF7.Controls.Add(Me.btnSF7_cancel)
        Me.tabpSF7.Controls.Add(Me.btnStart_order_by_code)
        Me.tabpSF7.Controls.Add(Me.lblSF7_report_no)
        Me.tabpSF7.Controls.Add(Me.btnSF7_ready)
        Me.tabpSF7.Controls.Add(Me.btnSF7_keyboard)
        Me.tabpSF7.Controls.Add(Me.gbpSF71)
        Me.tabpSF7.Controls.Add(Me.btnPush_over_test)
        Me.tabpSF7.Controls.Add(Me.btnStart_order_by_search)
        Me.tabpSF7.Controls.Add(Me.GroupBox1)
        Me.tabpSF7.Controls.Add(Me.GroupBox2)
        Me.lblSF7.Location = New System.Drawing.Point(6, 6)
        Me.lblSF7.Size = New System.Drawing.Size(72, 24)
        Me.picSF7.Location = New System.Drawing.Point(84, 6)
        Me.picSF7.Size = New System.Drawing.Size(32, 32)
        Me.lblSF7_head.Location = New System.Drawing.Point(122, 6)
        Me.lblSF7_head.Size = New System.Drawing.Size(72, 24)
        Me.dgvSF7.Location = New System.Drawing.Point(6, 44)
        Me.dgvSF7.Size = New System.Drawing.Size(840, 300)
        Me.txtSF7.Location = New System.Drawing.Point(6, 350)
        Me.txtSF7.Size = New System.Drawing.Size(220, 26)
        Me.btnSF7_cancel.Location = New System.Drawing.Point(232, 350)
        Me.btnSF7_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnStart_order_by_code.Location = New System.Drawing.Point(328, 350)
        Me.btnStart_order_by_code.Size = New System.Drawing.Size(168, 48)
        Me.btnStart_order_by_code.Text = "Start order by code"
        Me.lblSF7_report_no.Location = New System.Drawing.Point(502, 350)
        Me.lblSF7_report_no.Size = New System.Drawing.Size(72, 24)
        Me.btnSF7_ready.Location = New System.Drawing.Point(580, 350)
        Me.btnSF7_ready.Size = New System.Drawing.Size(90, 48)
        Me.btnSF7_keyboard.Location = New System.Drawing.Point(676, 350)
        Me.btnSF7_keyboard.Size = New System.Drawing.Size(90, 48)
        Me.gbpSF71.Location = New System.Drawing.Point(6, 404)
        Me.gbpSF71.Size = New System.Drawing.Size(238, 58)
        Me.btnPush_over_test.Location = New System.Drawing.Point(6, 468)
        Me.btnPush_over_test.Size = New System.Drawing.Size(128, 48)
        Me.btnPush_over_test.Text = "Push over test"
        Me.btnStart_order_by_search.Location = New System.Drawing.Point(140, 468)
        Me.btnStart_order_by_search.Size = New System.Drawing.Size(184, 48)
        Me.btnStart_order_by_search.Text = "Start order by search"
        Me.GroupBox1.Location = New System.Drawing.Point(330, 468)
        Me.GroupBox1.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox2.Location = New System.Drawing.Point(456, 468)
        Me.GroupBox2.Size = New System.Drawing.Size(120, 44)
        Me.gbpSF71.Controls.Add(Me.txtSF71)
        Me.txtSF71.Location = New System.Drawing.Point(6, 20)
        Me.txtSF71.Size = New System.Drawing.Size(220, 26)
        Me.tabpInformation.AutoScroll = True
        Me.tabpInformation.Controls.Add(Me.gpbInformation_head)
        Me.tabpInformation.Controls.Add(Me.btnInformation_ok)
        Me.gpbInformation_head.Location = New System.Drawing.Point(6, 6)
        Me.gpbInformation_head.Size = New System.Drawing.Size(302, 64)
        Me.btnInformation_ok.Location = New System.Drawing.Point(314, 6)
        Me.btnInformation_ok.Size = New System.Drawing.Size(90, 48)
        Me.gpbInformation_head.Controls.Add(Me.picInformation)
        Me.gpbInformation_head.Controls.Add(Me.lblInformation_head)
        Me.gpbInformation_head.Controls.Add(Me.lblInformation)
        Me.picInformation.Location = New System.Drawing.Point(6, 20)
        Me.picInformation.Size = New System.Drawing.Size(32, 32)
        Me.lblInformation_head.Location = New System.Drawing.Point(44, 20)
        Me.lblInformation_head.Size = New System.Drawing.Size(120, 24)
        Me.lblInformation.Location = New System.Drawing.Point(170, 20)
        Me.lblInformation.Size = New System.Drawing.Size(120, 24)
        Me.tabpAutoScrap.AutoScroll = True
        Me.tabpAutoScrap.Controls.Add(Me.PictureBox2)
        Me.tabpAutoScrap.Controls.Add(Me.lblAuto_scrap_head)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_dot)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_cancel)
        Me.tabpAutoScrap.Controls.Add(Me.lblAuto_scrap_prod_meter)
        Me.tabpAutoScrap.Controls.Add(Me.txtAuto_scrap_prod_meter)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_save)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_clear)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_0)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_1)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_2)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_3)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_4)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_5)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_6)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_7)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_8)
        Me.tabpAutoScrap.Controls.Add(Me.btnAuto_scrap_9)
        Me.tabpAutoScrap.Controls.Add(Me.lblAuto_scrap_estimated_meter)
        Me.tabpAutoScrap.Controls.Add(Me.txtAuto_scrap_estimated_meter)
        Me.tabpAutoScrap.Controls.Add(Me.lblAuto_scrap_rolled_meter)
        Me.tabpAutoScrap.Controls.Add(Me.txtAuto_scrap_rolled_meter)
        Me.tabpAutoScrap.Controls.Add(Me.btnScrap_auto)
        Me.tabpAutoScrap.Controls.Add(Me.lblScrap_good_qty_text)
        Me.tabpAutoScrap.Controls.Add(Me.lblScrap_good_qty)
        Me.tabpAutoScrap.Controls.Add(Me.btnInfo)
        Me.tabpAutoScrap.Controls.Add(Me.lblNoOfCopies)
        Me.tabpAutoScrap.Controls.Add(Me.GroupBox3)
        Me.tabpAutoScrap.Controls.Add(Me.GroupBox4)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.lblAuto_scrap_head.Location = New System.Drawing.Point(44, 6)
        Me.lblAuto_scrap_head.Size = New System.Drawing.Size(120, 24)
        Me.btnAuto_scrap_dot.Location = New System.Drawing.Point(142, 212)
        Me.btnAuto_scrap_dot.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_dot.Text = "."
        Me.btnAuto_scrap_cancel.Location = New System.Drawing.Point(6, 268)
        Me.btnAuto_scrap_cancel.Size = New System.Drawing.Size(152, 48)
        Me.lblAuto_scrap_prod_meter.Location = New System.Drawing.Point(164, 268)
        Me.lblAuto_scrap_prod_meter.Size = New System.Drawing.Size(120, 24)
        Me.txtAuto_scrap_prod_meter.Location = New System.Drawing.Point(290, 268)
        Me.txtAuto_scrap_prod_meter.Size = New System.Drawing.Size(220, 26)
        Me.btnAuto_scrap_save.Location = New System.Drawing.Point(516, 268)
        Me.btnAuto_scrap_save.Size = New System.Drawing.Size(136, 48)
        Me.btnAuto_scrap_clear.Location = New System.Drawing.Point(6, 212)
        Me.btnAuto_scrap_clear.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_clear.Text = "C"
        Me.btnAuto_scrap_0.Location = New System.Drawing.Point(74, 212)
        Me.btnAuto_scrap_0.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_0.Text = "0"
        Me.btnAuto_scrap_1.Location = New System.Drawing.Point(6, 156)
        Me.btnAuto_scrap_1.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_1.Text = "1"
        Me.btnAuto_scrap_2.Location = New System.Drawing.Point(74, 156)
        Me.btnAuto_scrap_2.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_2.Text = "2"
        Me.btnAuto_scrap_3.Location = New System.Drawing.Point(142, 156)
        Me.btnAuto_scrap_3.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_3.Text = "3"
        Me.btnAuto_scrap_4.Location = New System.Drawing.Point(6, 100)
        Me.btnAuto_scrap_4.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_4.Text = "4"
        Me.btnAuto_scrap_5.Location = New System.Drawing.Point(74, 100)
        Me.btnAuto_scrap_5.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_5.Text = "5"
        Me.btnAuto_scrap_6.Location = New System.Drawing.Point(142, 100)
        Me.btnAuto_scrap_6.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_6.Text = "6"
        Me.btnAuto_scrap_7.Location = New System.Drawing.Point(6, 44)
        Me.btnAuto_scrap_7.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_7.Text = "7"
        Me.btnAuto_scrap_8.Location = New System.Drawing.Point(74, 44)
        Me.btnAuto_scrap_8.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_8.Text = "8"
        Me.btnAuto_scrap_9.Location = New System.Drawing.Point(142, 44)
        Me.btnAuto_scrap_9.Size = New System.Drawing.Size(64, 52)
        Me.btnAuto_scrap_9.Text = "9"
        Me.lblAuto_scrap_estimated_meter.Location = New System.Drawing.Point(658, 268)
        Me.lblAuto_scrap_estimated_meter.Size = New System.Drawing.Size(120, 24)
        Me.txtAuto_scrap_estimated_meter.Location = New System.Drawing.Point(6, 322)
        Me.txtAuto_scrap_estimated_meter.Size = New System.Drawing.Size(220, 26)
        Me.lblAuto_scrap_rolled_meter.Location = New System.Drawing.Point(232, 322)
        Me.lblAuto_scrap_rolled_meter.Size = New System.Drawing.Size(120, 24)
        Me.txtAuto_scrap_rolled_meter.Location = New System.Drawing.Point(358, 322)
        Me.txtAuto_scrap_rolled_meter.Size = New System.Drawing.Size(220, 26)
        Me.btnScrap_auto.Location = New System.Drawing.Point(584, 322)
        Me.btnScrap_auto.Size = New System.Drawing.Size(96, 48)
        Me.lblScrap_good_qty_text.Location = New System.Drawing.Point(686, 322)
        Me.lblScrap_good_qty_text.Size = New System.Drawing.Size(120, 24)
        Me.lblScrap_good_qty.Location = New System.Drawing.Point(6, 376)
        Me.lblScrap_good_qty.Size = New System.Drawing.Size(120, 24)
        Me.btnInfo.Location = New System.Drawing.Point(132, 376)
        Me.btnInfo.Size = New System.Drawing.Size(90, 48)
        Me.lblNoOfCopies.Location = New System.Drawing.Point(228, 376)
        Me.lblNoOfCopies.Size = New System.Drawing.Size(120, 24)
        Me.GroupBox3.Location = New System.Drawing.Point(354, 376)
        Me.GroupBox3.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox4.Location = New System.Drawing.Point(480, 376)
        Me.GroupBox4.Size = New System.Drawing.Size(120, 44)
        Me.tabpMan_at_machine.AutoScroll = True
        Me.tabpMan_at_machine.Controls.Add(Me.PictureBox1)
        Me.tabpMan_at_machine.Controls.Add(Me.txtNoOfCopies)
        Me.tabpMan_at_machine.Controls.Add(Me.txtToolX)
        Me.tabpMan_at_machine.Controls.Add(Me.gpbCVT)
        Me.tabpMan_at_machine.Controls.Add(Me.lblcvt)
        Me.tabpMan_at_machine.Controls.Add(Me.txtDebugInfo)
        Me.tabpMan_at_machine.Controls.Add(Me.btnManAtMachine_sign_out)
        Me.tabpMan_at_machine.Controls.Add(Me.btnManAtMachine_sign_in)
        Me.tabpMan_at_machine.Controls.Add(Me.lstManAtMachine_signed_in)
        Me.tabpMan_at_machine.Controls.Add(Me.lblCurrently_signed_in_at_machine_header)
        Me.tabpMan_at_machine.Controls.Add(Me.gpbMan_at_machine)
        Me.tabpMan_at_machine.Controls.Add(Me.lblFirst_name_last_name)
        Me.tabpMan_at_machine.Controls.Add(Me.lblStop_hst_machine)
        Me.tabpMan_at_machine.Controls.Add(Me.GroupBox5)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.txtNoOfCopies.Location = New System.Drawing.Point(44, 6)
        Me.txtNoOfCopies.Size = New System.Drawing.Size(220, 26)
        Me.txtToolX.Location = New System.Drawing.Point(270, 6)
        Me.txtToolX.Size = New System.Drawing.Size(220, 26)
        Me.gpbCVT.Location = New System.Drawing.Point(496, 6)
        Me.gpbCVT.Size = New System.Drawing.Size(120, 44)
        Me.lblcvt.Location = New System.Drawing.Point(622, 6)
        Me.lblcvt.Size = New System.Drawing.Size(120, 24)
        Me.txtDebugInfo.Location = New System.Drawing.Point(6, 56)
        Me.txtDebugInfo.Size = New System.Drawing.Size(220, 26)
        Me.btnManAtMachine_sign_out.Location = New System.Drawing.Point(232, 56)
        Me.btnManAtMachine_sign_out.Size = New System.Drawing.Size(184, 48)
        Me.btnManAtMachine_sign_in.Location = New System.Drawing.Point(422, 56)
        Me.btnManAtMachine_sign_in.Size = New System.Drawing.Size(176, 48)
        Me.lstManAtMachine_signed_in.Location = New System.Drawing.Point(6, 110)
        Me.lstManAtMachine_signed_in.Size = New System.Drawing.Size(420, 260)
        Me.lblCurrently_signed_in_at_machine_header.Location = New System.Drawing.Point(432, 110)
        Me.lblCurrently_signed_in_at_machine_header.Size = New System.Drawing.Size(120, 24)
        Me.gpbMan_at_machine.Location = New System.Drawing.Point(558, 110)
        Me.gpbMan_at_machine.Size = New System.Drawing.Size(238, 282)
        Me.lblFirst_name_last_name.Location = New System.Drawing.Point(6, 398)
        Me.lblFirst_name_last_name.Size = New System.Drawing.Size(120, 24)
        Me.lblStop_hst_machine.Location = New System.Drawing.Point(132, 398)
        Me.lblStop_hst_machine.Size = New System.Drawing.Size(120, 24)
        Me.GroupBox5.Location = New System.Drawing.Point(258, 398)
        Me.GroupBox5.Size = New System.Drawing.Size(120, 44)
        Me.gpbMan_at_machine.Controls.Add(Me.txtMan_at_machine_id)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_0)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_1)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_2)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_3)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_4)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_5)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_6)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_7)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_8)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_9)
        Me.gpbMan_at_machine.Controls.Add(Me.btnMan_at_machine_key_C)
        Me.txtMan_at_machine_id.Location = New System.Drawing.Point(6, 20)
        Me.txtMan_at_machine_id.Size = New System.Drawing.Size(220, 26)
        Me.btnMan_at_machine_key_0.Location = New System.Drawing.Point(74, 220)
        Me.btnMan_at_machine_key_0.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_0.Text = "0"
        Me.btnMan_at_machine_key_1.Location = New System.Drawing.Point(6, 164)
        Me.btnMan_at_machine_key_1.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_1.Text = "1"
        Me.btnMan_at_machine_key_2.Location = New System.Drawing.Point(74, 164)
        Me.btnMan_at_machine_key_2.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_2.Text = "2"
        Me.btnMan_at_machine_key_3.Location = New System.Drawing.Point(142, 164)
        Me.btnMan_at_machine_key_3.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_3.Text = "3"
        Me.btnMan_at_machine_key_4.Location = New System.Drawing.Point(6, 108)
        Me.btnMan_at_machine_key_4.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_4.Text = "4"
        Me.btnMan_at_machine_key_5.Location = New System.Drawing.Point(74, 108)
        Me.btnMan_at_machine_key_5.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_5.Text = "5"
        Me.btnMan_at_machine_key_6.Location = New System.Drawing.Point(142, 108)
        Me.btnMan_at_machine_key_6.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_6.Text = "6"
        Me.btnMan_at_machine_key_7.Location = New System.Drawing.Point(6, 52)
        Me.btnMan_at_machine_key_7.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_7.Text = "7"
        Me.btnMan_at_machine_key_8.Location = New System.Drawing.Point(74, 52)
        Me.btnMan_at_machine_key_8.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_8.Text = "8"
        Me.btnMan_at_machine_key_9.Location = New System.Drawing.Point(142, 52)
        Me.btnMan_at_machine_key_9.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_9.Text = "9"
        Me.btnMan_at_machine_key_C.Location = New System.Drawing.Point(6, 220)
        Me.btnMan_at_machine_key_C.Size = New System.Drawing.Size(64, 52)
        Me.btnMan_at_machine_key_C.Text = "C"
        Me.gpbMan_at_machine.Controls.Add(Me.btnKeyboard)
        Me.btnKeyboard.Location = New System.Drawing.Point(142, 220)
        Me.btnKeyboard.Size = New System.Drawing.Size(64, 52)
        Me.btnKeyboard.Text = "Keyboard"
        Me.tabpError_frequency.AutoScroll = True
        Me.tabpError_frequency.Controls.Add(Me.PictureBox3)
        Me.tabpError_frequency.Controls.Add(Me.lblDeviation_frequency_header)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_cancel)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_save)
        Me.tabpError_frequency.Controls.Add(Me.lblDeviation_info)
        Me.tabpError_frequency.Controls.Add(Me.lstError_frequency_deviations)
        Me.tabpError_frequency.Controls.Add(Me.lblError_frequency_status)
        Me.tabpError_frequency.Controls.Add(Me.txtError_frequency_qty)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_0)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_1)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_2)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_3)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_4)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_5)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_6)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_7)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_8)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_9)
        Me.tabpError_frequency.Controls.Add(Me.btnError_frequency_key_C)
        Me.tabpError_frequency.Controls.Add(Me.GroupBox6)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.lblDeviation_frequency_header.Location = New System.Drawing.Point(44, 6)
        Me.lblDeviation_frequency_header.Size = New System.Drawing.Size(120, 24)
        Me.btnError_frequency_cancel.Location = New System.Drawing.Point(170, 6)
        Me.btnError_frequency_cancel.Size = New System.Drawing.Size(90, 48)
        Me.btnError_frequency_save.Location = New System.Drawing.Point(266, 6)
        Me.btnError_frequency_save.Size = New System.Drawing.Size(90, 48)
        Me.lblDeviation_info.Location = New System.Drawing.Point(362, 6)
        Me.lblDeviation_info.Size = New System.Drawing.Size(120, 24)
        Me.lstError_frequency_deviations.Location = New System.Drawing.Point(6, 60)
        Me.lstError_frequency_deviations.Size = New System.Drawing.Size(420, 260)
        Me.lblError_frequency_status.Location = New System.Drawing.Point(432, 60)
        Me.lblError_frequency_status.Size = New System.Drawing.Size(120, 24)
        Me.txtError_frequency_qty.Location = New System.Drawing.Point(558, 60)
        Me.txtError_frequency_qty.Size = New System.Drawing.Size(220, 26)
        Me.btnError_frequency_key_0.Location = New System.Drawing.Point(74, 494)
        Me.btnError_frequency_key_0.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_0.Text = "0"
        Me.btnError_frequency_key_1.Location = New System.Drawing.Point(6, 438)
        Me.btnError_frequency_key_1.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_1.Text = "1"
        Me.btnError_frequency_key_2.Location = New System.Drawing.Point(74, 438)
        Me.btnError_frequency_key_2.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_2.Text = "2"
        Me.btnError_frequency_key_3.Location = New System.Drawing.Point(142, 438)
        Me.btnError_frequency_key_3.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_3.Text = "3"
        Me.btnError_frequency_key_4.Location = New System.Drawing.Point(6, 382)
        Me.btnError_frequency_key_4.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_4.Text = "4"
        Me.btnError_frequency_key_5.Location = New System.Drawing.Point(74, 382)
        Me.btnError_frequency_key_5.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_5.Text = "5"
        Me.btnError_frequency_key_6.Location = New System.Drawing.Point(142, 382)
        Me.btnError_frequency_key_6.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_6.Text = "6"
        Me.btnError_frequency_key_7.Location = New System.Drawing.Point(6, 326)
        Me.btnError_frequency_key_7.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_7.Text = "7"
        Me.btnError_frequency_key_8.Location = New System.Drawing.Point(74, 326)
        Me.btnError_frequency_key_8.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_8.Text = "8"
        Me.btnError_frequency_key_9.Location = New System.Drawing.Point(142, 326)
        Me.btnError_frequency_key_9.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_9.Text = "9"
        Me.btnError_frequency_key_C.Location = New System.Drawing.Point(6, 494)
        Me.btnError_frequency_key_C.Size = New System.Drawing.Size(64, 52)
        Me.btnError_frequency_key_C.Text = "C"
        Me.GroupBox6.Location = New System.Drawing.Point(6, 550)
        Me.GroupBox6.Size = New System.Drawing.Size(120, 44)
        Me.tabpManage_pickinglist.AutoScroll = True
        Me.tabpManage_pickinglist.Controls.Add(Me.PictureBox4)
        Me.tabpManage_pickinglist.Controls.Add(Me.dgvManage_pickinglist_pickinglist)
        Me.tabpManage_pickinglist.Controls.Add(Me.lblManage_pickinglist_header)
        Me.tabpManage_pickinglist.Controls.Add(Me.btnManage_picking_list_back)
        Me.tabpManage_pickinglist.Controls.Add(Me.btnManage_picking_list_delete_order)
        Me.tabpManage_pickinglist.Controls.Add(Me.dgvManage_pickinglist_error_log)
        Me.tabpManage_pickinglist.Controls.Add(Me.GroupBox7)
        Me.PictureBox4.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.dgvManage_pickinglist_pickinglist.Location = New System.Drawing.Point(6, 44)
        Me.dgvManage_pickinglist_pickinglist.Size = New System.Drawing.Size(840, 300)
        Me.lblManage_pickinglist_header.Location = New System.Drawing.Point(6, 350)
        Me.lblManage_pickinglist_header.Size = New System.Drawing.Size(120, 24)
        Me.btnManage_picking_list_back.Location = New System.Drawing.Point(132, 350)
        Me.btnManage_picking_list_back.Size = New System.Drawing.Size(208, 48)
        Me.btnManage_picking_list_back.Text = "Manage picking list back"
        Me.btnManage_picking_list_delete_order.Location = New System.Drawing.Point(346, 350)
        Me.btnManage_picking_list_delete_order.Size = New System.Drawing.Size(260, 48)
        Me.btnManage_picking_list_delete_order.Text = "Manage picking list delete order"
        Me.dgvManage_pickinglist_error_log.Location = New System.Drawing.Point(6, 404)
        Me.dgvManage_pickinglist_error_log.Size = New System.Drawing.Size(840, 300)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 710)
        Me.GroupBox7.Size = New System.Drawing.Size(120, 44)
        Me.tabpShow_info_grid.AutoScroll = True
        Me.tabpShow_info_grid.Controls.Add(Me.PictureBox5)
        Me.tabpShow_info_grid.Controls.Add(Me.PictureBox6)
        Me.tabpShow_info_grid.Controls.Add(Me.Label5)
        Me.tabpShow_info_grid.Controls.Add(Me.Label6)
        Me.tabpShow_info_grid.Controls.Add(Me.Label8)
        Me.tabpShow_info_grid.Controls.Add(Me.gbpMonitor_orders)
        Me.tabpShow_info_grid.Controls.Add(Me.btnManage_picking_list_delete_error)
        Me.tabpShow_info_grid.Controls.Add(Me.picRefresh_all_running_orders)
        Me.tabpShow_info_grid.Controls.Add(Me.lblDeviation_quantity)
        Me.tabpShow_info_grid.Controls.Add(Me.btnStop_reason_hst_last)
        Me.tabpShow_info_grid.Controls.Add(Me.btnStop_reason_hst_first)
        Me.tabpShow_info_grid.Controls.Add(Me.btnStop_reason_hst_down)
        Me.tabpShow_info_grid.Controls.Add(Me.btnStop_reason_hst_up)
        Me.tabpShow_info_grid.Controls.Add(Me.dgvShow_info)
        Me.tabpShow_info_grid.Controls.Add(Me.picShow_info_grid)
        Me.tabpShow_info_grid.Controls.Add(Me.lblShow_info_header)
        Me.tabpShow_info_grid.Controls.Add(Me.btnShow_info_cancel)
        Me.tabpShow_info_grid.Controls.Add(Me.btnShow_info_only_used)
        Me.tabpShow_info_grid.Controls.Add(Me.GroupBox8)
        Me.tabpShow_info_grid.Controls.Add(Me.GroupBox9)
        Me.tabpShow_info_grid.Controls.Add(Me.GroupBox10)
        Me.tabpShow_info_grid.Controls.Add(Me.GroupBox11)
        Me.PictureBox5.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.Location = New System.Drawing.Point(44, 6)
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.Label5.Location = New System.Drawing.Point(82, 6)
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label6.Location = New System.Drawing.Point(208, 6)
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label8.Location = New System.Drawing.Point(334, 6)
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.gbpMonitor_orders.Location = New System.Drawing.Point(460, 6)
        Me.gbpMonitor_orders.Size = New System.Drawing.Size(120, 44)
        Me.btnManage_picking_list_delete_error.Location = New System.Drawing.Point(586, 6)
        Me.btnManage_picking_list_delete_error.Size = New System.Drawing.Size(260, 48)
        Me.btnManage_picking_list_delete_error.Text = "Manage picking list delete error"
        Me.picRefresh_all_running_orders.Location = New System.Drawing.Point(6, 60)
        Me.picRefresh_all_running_orders.Size = New System.Drawing.Size(32, 32)
        Me.lblDeviation_quantity.Location = New System.Drawing.Point(44, 60)
        Me.lblDeviation_quantity.Size = New System.Drawing.Size(120, 24)
        Me.btnStop_reason_hst_last.Location = New System.Drawing.Point(170, 60)
        Me.btnStop_reason_hst_last.Size = New System.Drawing.Size(176, 48)
        Me.btnStop_reason_hst_last.Text = "Stop reason hst last"
        Me.btnStop_reason_hst_first.Location = New System.Drawing.Point(352, 60)
        Me.btnStop_reason_hst_first.Size = New System.Drawing.Size(184, 48)
        Me.btnStop_reason_hst_first.Text = "Stop reason hst first"
        Me.btnStop_reason_hst_down.Location = New System.Drawing.Point(542, 60)
        Me.btnStop_reason_hst_down.Size = New System.Drawing.Size(176, 48)
        Me.btnStop_reason_hst_down.Text = "Stop reason hst down"
        Me.btnStop_reason_hst_up.Location = New System.Drawing.Point(6, 114)
        Me.btnStop_reason_hst_up.Size = New System.Drawing.Size(160, 48)
        Me.btnStop_reason_hst_up.Text = "Stop reason hst up"
        Me.dgvShow_info.Location = New System.Drawing.Point(6, 168)
        Me.dgvShow_info.Size = New System.Drawing.Size(840, 300)
        Me.picShow_info_grid.Location = New System.Drawing.Point(6, 474)
        Me.picShow_info_grid.Size = New System.Drawing.Size(32, 32)
        Me.lblShow_info_header.Location = New System.Drawing.Point(44, 474)
        Me.lblShow_info_header.Size = New System.Drawing.Size(120, 24)
        Me.btnShow_info_cancel.Location = New System.Drawing.Point(170, 474)
        Me.btnShow_info_cancel.Size = New System.Drawing.Size(144, 48)
        Me.btnShow_info_cancel.Text = "Show info cancel"
        Me.btnShow_info_only_used.Location = New System.Drawing.Point(320, 474)
        Me.btnShow_info_only_used.Size = New System.Drawing.Size(168, 48)
        Me.btnShow_info_only_used.Text = "Show info only used"
        Me.GroupBox8.Location = New System.Drawing.Point(494, 474)
        Me.GroupBox8.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox9.Location = New System.Drawing.Point(620, 474)
        Me.GroupBox9.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox10.Location = New System.Drawing.Point(746, 474)
        Me.GroupBox10.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 528)
        Me.GroupBox11.Size = New System.Drawing.Size(120, 44)
        Me.tabpProcess_values.AutoScroll = True
        Me.tabpProcess_values.Controls.Add(Me.PictureBox7)
        Me.tabpProcess_values.Controls.Add(Me.PictureBox8)
        Me.tabpProcess_values.Controls.Add(Me.Button3)
        Me.tabpProcess_values.Controls.Add(Me.Label9)
        Me.tabpProcess_values.Controls.Add(Me.Label17)
        Me.tabpProcess_values.Controls.Add(Me.Label24)
        Me.tabpProcess_values.Controls.Add(Me.Label31)
        Me.tabpProcess_values.Controls.Add(Me.btnStock_balance_change_minus)
        Me.tabpProcess_values.Controls.Add(Me.btnStock_scrap)
        Me.tabpProcess_values.Controls.Add(Me.btnScrap_by_batch)
        Me.tabpProcess_values.Controls.Add(Me.btnSet_ADAM_output)
        Me.tabpProcess_values.Controls.Add(Me.btnStat_order_historical)
        Me.tabpProcess_values.Controls.Add(Me.gbpProcess_values)
        Me.tabpProcess_values.Controls.Add(Me.gbpLegend_documents)
        Me.tabpProcess_values.Controls.Add(Me.GroupBox12)
        Me.tabpProcess_values.Controls.Add(Me.GroupBox13)
        Me.tabpProcess_values.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpProcess_values.Controls.Add(Me.TableLayoutPanel2)
        Me.tabpProcess_values.Controls.Add(Me.TableLayoutPanel3)
        Me.tabpProcess_values.Controls.Add(Me.TableLayoutPanel4)
        Me.tabpProcess_values.Controls.Add(Me.TableLayoutPanel5)
        Me.PictureBox7.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.Location = New System.Drawing.Point(44, 6)
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.Button3.Location = New System.Drawing.Point(82, 6)
        Me.Button3.Size = New System.Drawing.Size(90, 48)
        Me.Button3.Text = "Button"
        Me.Label9.Location = New System.Drawing.Point(178, 6)
        Me.Label9.Size = New System.Drawing.Size(120, 24)
        Me.Label17.Location = New System.Drawing.Point(304, 6)
        Me.Label17.Size = New System.Drawing.Size(120, 24)
        Me.Label24.Location = New System.Drawing.Point(430, 6)
        Me.Label24.Size = New System.Drawing.Size(120, 24)
        Me.Label31.Location = New System.Drawing.Point(556, 6)
        Me.Label31.Size = New System.Drawing.Size(120, 24)
        Me.btnStock_balance_change_minus.Location = New System.Drawing.Point(6, 60)
        Me.btnStock_balance_change_minus.Size = New System.Drawing.Size(224, 48)
        Me.btnStock_scrap.Location = New System.Drawing.Point(236, 60)
        Me.btnStock_scrap.Size = New System.Drawing.Size(104, 48)
        Me.btnScrap_by_batch.Location = New System.Drawing.Point(346, 60)
        Me.btnScrap_by_batch.Size = New System.Drawing.Size(128, 48)
        Me.btnScrap_by_batch.Text = "Scrap by batch"
        Me.btnSet_ADAM_output.Location = New System.Drawing.Point(480, 60)
        Me.btnSet_ADAM_output.Size = New System.Drawing.Size(136, 48)
        Me.btnSet_ADAM_output.Text = "Set adam output"
        Me.btnStat_order_historical.Location = New System.Drawing.Point(622, 60)
        Me.btnStat_order_historical.Size = New System.Drawing.Size(184, 48)
        Me.gbpProcess_values.Location = New System.Drawing.Point(6, 114)
        Me.gbpProcess_values.Size = New System.Drawing.Size(864, 1942)
        Me.gbpLegend_documents.Location = New System.Drawing.Point(6, 2062)
        Me.gbpLegend_documents.Size = New System.Drawing.Size(516, 56)
        Me.GroupBox12.Location = New System.Drawing.Point(528, 2062)
        Me.GroupBox12.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox13.Location = New System.Drawing.Point(654, 2062)
        Me.GroupBox13.Size = New System.Drawing.Size(120, 44)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(780, 2062)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(826, 2062)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 2124)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(52, 2124)
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(98, 2124)
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(40, 30)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_heading)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_general_info)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_part_description_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_part_description)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_part_no_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_part_no)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_1)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_2)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_3)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_4)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_calc_order_ready_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_calc_order_ready)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_good_qty)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_remaining_qty_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_rem_time_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_remaining_qty)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_good_qty_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_rem_time)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_4_info)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_cp_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_cpk_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_cpk_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_cp_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_min_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_min_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_max_value)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_3_info)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_cp_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_cpk_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_cpk_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_cp_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_min_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_min_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_max_value)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_2_info)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_cp_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_cpk_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_cpk_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_cp_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_min_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_min_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_max_value)
        Me.gbpProcess_values.Controls.Add(Me.gbpProcess_values_chart_1_info)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_cpk_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_cpk_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_cp_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_cp_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_min_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_min_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_max_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_max_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_average_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_average_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_average_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_average_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_average_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_average_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_average_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_average_header)
        Me.gbpProcess_values.Controls.Add(Me.btnProcess_values_settings)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_lower_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_lower_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_upper_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_4_info_upper_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_lower_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_lower_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_upper_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_3_info_upper_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_lower_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_lower_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_upper_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_2_info_upper_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_lower_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_lower_bound_header)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_upper_bound_value)
        Me.gbpProcess_values.Controls.Add(Me.lblProcess_values_chart_1_info_upper_bound_header)
        Me.lblProcess_values_heading.Location = New System.Drawing.Point(6, 20)
        Me.lblProcess_values_heading.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_general_info.Location = New System.Drawing.Point(132, 20)
        Me.gbpProcess_values_general_info.Size = New System.Drawing.Size(120, 44)
        Me.lblProcess_values_part_description_value.Location = New System.Drawing.Point(258, 20)
        Me.lblProcess_values_part_description_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_part_description.Location = New System.Drawing.Point(384, 20)
        Me.lblProcess_values_part_description.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_part_no_value.Location = New System.Drawing.Point(510, 20)
        Me.lblProcess_values_part_no_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_part_no.Location = New System.Drawing.Point(636, 20)
        Me.lblProcess_values_part_no.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_chart_1.Location = New System.Drawing.Point(6, 70)
        Me.gbpProcess_values_chart_1.Size = New System.Drawing.Size(638, 352)
        Me.gbpProcess_values_chart_2.Location = New System.Drawing.Point(6, 428)
        Me.gbpProcess_values_chart_2.Size = New System.Drawing.Size(638, 352)
        Me.gbpProcess_values_chart_3.Location = New System.Drawing.Point(6, 786)
        Me.gbpProcess_values_chart_3.Size = New System.Drawing.Size(638, 352)
        Me.gbpProcess_values_chart_4.Location = New System.Drawing.Point(6, 1144)
        Me.gbpProcess_values_chart_4.Size = New System.Drawing.Size(638, 352)
        Me.lblProcess_values_calc_order_ready_value.Location = New System.Drawing.Point(6, 1502)
        Me.lblProcess_values_calc_order_ready_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_calc_order_ready.Location = New System.Drawing.Point(132, 1502)
        Me.lblProcess_values_calc_order_ready.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_good_qty.Location = New System.Drawing.Point(258, 1502)
        Me.lblProcess_values_good_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_remaining_qty_value.Location = New System.Drawing.Point(384, 1502)
        Me.lblProcess_values_remaining_qty_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_rem_time_value.Location = New System.Drawing.Point(510, 1502)
        Me.lblProcess_values_rem_time_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_remaining_qty.Location = New System.Drawing.Point(636, 1502)
        Me.lblProcess_values_remaining_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_good_qty_value.Location = New System.Drawing.Point(6, 1532)
        Me.lblProcess_values_good_qty_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_rem_time.Location = New System.Drawing.Point(132, 1532)
        Me.lblProcess_values_rem_time.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_chart_4_info.Location = New System.Drawing.Point(258, 1532)
        Me.gbpProcess_values_chart_4_info.Size = New System.Drawing.Size(120, 44)
        Me.lblProcess_values_chart_4_info_cp_header.Location = New System.Drawing.Point(384, 1532)
        Me.lblProcess_values_chart_4_info_cp_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_cpk_value.Location = New System.Drawing.Point(510, 1532)
        Me.lblProcess_values_chart_4_info_cpk_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_cpk_header.Location = New System.Drawing.Point(636, 1532)
        Me.lblProcess_values_chart_4_info_cpk_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_cp_value.Location = New System.Drawing.Point(6, 1582)
        Me.lblProcess_values_chart_4_info_cp_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_min_value.Location = New System.Drawing.Point(132, 1582)
        Me.lblProcess_values_chart_4_info_min_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_min_header.Location = New System.Drawing.Point(258, 1582)
        Me.lblProcess_values_chart_4_info_min_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_max_value.Location = New System.Drawing.Point(384, 1582)
        Me.lblProcess_values_chart_4_info_max_value.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_chart_3_info.Location = New System.Drawing.Point(510, 1582)
        Me.gbpProcess_values_chart_3_info.Size = New System.Drawing.Size(120, 44)
        Me.lblProcess_values_chart_3_info_cp_header.Location = New System.Drawing.Point(636, 1582)
        Me.lblProcess_values_chart_3_info_cp_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_cpk_value.Location = New System.Drawing.Point(6, 1632)
        Me.lblProcess_values_chart_3_info_cpk_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_cpk_header.Location = New System.Drawing.Point(132, 1632)
        Me.lblProcess_values_chart_3_info_cpk_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_cp_value.Location = New System.Drawing.Point(258, 1632)
        Me.lblProcess_values_chart_3_info_cp_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_min_value.Location = New System.Drawing.Point(384, 1632)
        Me.lblProcess_values_chart_3_info_min_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_min_header.Location = New System.Drawing.Point(510, 1632)
        Me.lblProcess_values_chart_3_info_min_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_max_value.Location = New System.Drawing.Point(636, 1632)
        Me.lblProcess_values_chart_3_info_max_value.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_chart_2_info.Location = New System.Drawing.Point(6, 1662)
        Me.gbpProcess_values_chart_2_info.Size = New System.Drawing.Size(120, 44)
        Me.lblProcess_values_chart_2_info_cp_header.Location = New System.Drawing.Point(132, 1662)
        Me.lblProcess_values_chart_2_info_cp_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_cpk_value.Location = New System.Drawing.Point(258, 1662)
        Me.lblProcess_values_chart_2_info_cpk_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_cpk_header.Location = New System.Drawing.Point(384, 1662)
        Me.lblProcess_values_chart_2_info_cpk_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_cp_value.Location = New System.Drawing.Point(510, 1662)
        Me.lblProcess_values_chart_2_info_cp_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_min_value.Location = New System.Drawing.Point(636, 1662)
        Me.lblProcess_values_chart_2_info_min_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_min_header.Location = New System.Drawing.Point(6, 1712)
        Me.lblProcess_values_chart_2_info_min_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_max_value.Location = New System.Drawing.Point(132, 1712)
        Me.lblProcess_values_chart_2_info_max_value.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_chart_1_info.Location = New System.Drawing.Point(258, 1712)
        Me.gbpProcess_values_chart_1_info.Size = New System.Drawing.Size(120, 44)
        Me.lblProcess_values_chart_1_info_cpk_value.Location = New System.Drawing.Point(384, 1712)
        Me.lblProcess_values_chart_1_info_cpk_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_cpk_header.Location = New System.Drawing.Point(510, 1712)
        Me.lblProcess_values_chart_1_info_cpk_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_cp_value.Location = New System.Drawing.Point(636, 1712)
        Me.lblProcess_values_chart_1_info_cp_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_cp_header.Location = New System.Drawing.Point(6, 1762)
        Me.lblProcess_values_chart_1_info_cp_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_min_value.Location = New System.Drawing.Point(132, 1762)
        Me.lblProcess_values_chart_1_info_min_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_min_header.Location = New System.Drawing.Point(258, 1762)
        Me.lblProcess_values_chart_1_info_min_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_max_value.Location = New System.Drawing.Point(384, 1762)
        Me.lblProcess_values_chart_1_info_max_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_max_header.Location = New System.Drawing.Point(510, 1762)
        Me.lblProcess_values_chart_1_info_max_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_average_value.Location = New System.Drawing.Point(636, 1762)
        Me.lblProcess_values_chart_4_info_average_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_average_header.Location = New System.Drawing.Point(6, 1792)
        Me.lblProcess_values_chart_4_info_average_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_average_value.Location = New System.Drawing.Point(132, 1792)
        Me.lblProcess_values_chart_3_info_average_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_average_header.Location = New System.Drawing.Point(258, 1792)
        Me.lblProcess_values_chart_3_info_average_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_average_value.Location = New System.Drawing.Point(384, 1792)
        Me.lblProcess_values_chart_2_info_average_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_average_header.Location = New System.Drawing.Point(510, 1792)
        Me.lblProcess_values_chart_2_info_average_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_average_value.Location = New System.Drawing.Point(636, 1792)
        Me.lblProcess_values_chart_1_info_average_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_average_header.Location = New System.Drawing.Point(6, 1822)
        Me.lblProcess_values_chart_1_info_average_header.Size = New System.Drawing.Size(120, 24)
        Me.btnProcess_values_settings.Location = New System.Drawing.Point(132, 1822)
        Me.btnProcess_values_settings.Size = New System.Drawing.Size(90, 48)
        Me.btnProcess_values_settings.Text = "Settings"
        Me.lblProcess_values_chart_4_info_lower_bound_value.Location = New System.Drawing.Point(228, 1822)
        Me.lblProcess_values_chart_4_info_lower_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_lower_bound_header.Location = New System.Drawing.Point(354, 1822)
        Me.lblProcess_values_chart_4_info_lower_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_upper_bound_value.Location = New System.Drawing.Point(480, 1822)
        Me.lblProcess_values_chart_4_info_upper_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_4_info_upper_bound_header.Location = New System.Drawing.Point(606, 1822)
        Me.lblProcess_values_chart_4_info_upper_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_lower_bound_value.Location = New System.Drawing.Point(732, 1822)
        Me.lblProcess_values_chart_3_info_lower_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_lower_bound_header.Location = New System.Drawing.Point(6, 1876)
        Me.lblProcess_values_chart_3_info_lower_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_upper_bound_value.Location = New System.Drawing.Point(132, 1876)
        Me.lblProcess_values_chart_3_info_upper_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_3_info_upper_bound_header.Location = New System.Drawing.Point(258, 1876)
        Me.lblProcess_values_chart_3_info_upper_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_lower_bound_value.Location = New System.Drawing.Point(384, 1876)
        Me.lblProcess_values_chart_2_info_lower_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_lower_bound_header.Location = New System.Drawing.Point(510, 1876)
        Me.lblProcess_values_chart_2_info_lower_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_upper_bound_value.Location = New System.Drawing.Point(636, 1876)
        Me.lblProcess_values_chart_2_info_upper_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_2_info_upper_bound_header.Location = New System.Drawing.Point(6, 1906)
        Me.lblProcess_values_chart_2_info_upper_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_lower_bound_value.Location = New System.Drawing.Point(132, 1906)
        Me.lblProcess_values_chart_1_info_lower_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_lower_bound_header.Location = New System.Drawing.Point(258, 1906)
        Me.lblProcess_values_chart_1_info_lower_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_upper_bound_value.Location = New System.Drawing.Point(384, 1906)
        Me.lblProcess_values_chart_1_info_upper_bound_value.Size = New System.Drawing.Size(120, 24)
        Me.lblProcess_values_chart_1_info_upper_bound_header.Location = New System.Drawing.Point(510, 1906)
        Me.lblProcess_values_chart_1_info_upper_bound_header.Size = New System.Drawing.Size(120, 24)
        Me.gbpProcess_values_chart_1.Controls.Add(Me.chProcess_values_chart_1)
        Me.chProcess_values_chart_1.Location = New System.Drawing.Point(6, 20)
        Me.chProcess_values_chart_1.Size = New System.Drawing.Size(620, 320)
        Me.gbpProcess_values_chart_2.Controls.Add(Me.chProcess_values_chart_2)
        Me.chProcess_values_chart_2.Location = New System.Drawing.Point(6, 20)
        Me.chProcess_values_chart_2.Size = New System.Drawing.Size(620, 320)
        Me.gbpProcess_values_chart_3.Controls.Add(Me.chProcess_values_chart_3)
        Me.chProcess_values_chart_3.Location = New System.Drawing.Point(6, 20)
        Me.chProcess_values_chart_3.Size = New System.Drawing.Size(620, 320)
        Me.gbpProcess_values_chart_4.Controls.Add(Me.chProcess_values_chart_4)
        Me.chProcess_values_chart_4.Location = New System.Drawing.Point(6, 20)
        Me.chProcess_values_chart_4.Size = New System.Drawing.Size(620, 320)
        Me.gbpLegend_documents.Controls.Add(Me.lblLegend_documents_part_revision)
        Me.gbpLegend_documents.Controls.Add(Me.lblLegend_documents_part_general)
        Me.gbpLegend_documents.Controls.Add(Me.lblLegend_documents_op)
        Me.gbpLegend_documents.Controls.Add(Me.lblLegend_documents_to)
        Me.lblLegend_documents_part_revision.Location = New System.Drawing.Point(6, 20)
        Me.lblLegend_documents_part_revision.Size = New System.Drawing.Size(120, 24)
        Me.lblLegend_documents_part_general.Location = New System.Drawing.Point(132, 20)
        Me.lblLegend_documents_part_general.Size = New System.Drawing.Size(120, 24)
        Me.lblLegend_documents_op.Location = New System.Drawing.Point(258, 20)
        Me.lblLegend_documents_op.Size = New System.Drawing.Size(120, 24)
        Me.lblLegend_documents_to.Location = New System.Drawing.Point(384, 20)
        Me.lblLegend_documents_to.Size = New System.Drawing.Size(120, 24)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpInfo_page.AutoScroll = True
        Me.tabpInfo_page.Controls.Add(Me.btnStart_order_by_part_keyboard)
        Me.tabpInfo_page.Controls.Add(Me.gpbDashboard)
        Me.tabpInfo_page.Controls.Add(Me.pbSF88_show_dashboard)
        Me.tabpInfo_page.Controls.Add(Me.gbpSF88_control)
        Me.tabpInfo_page.Controls.Add(Me.lblLast_update)
        Me.tabpInfo_page.Controls.Add(Me.tlpeTouch_smartslide)
        Me.tabpInfo_page.Controls.Add(Me.lblSmart_slide_loading_data)
        Me.tabpInfo_page.Controls.Add(Me.lblAlt_stopreason_group_lst_head)
        Me.tabpInfo_page.Controls.Add(Me.tblpScrap_history_heading)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_1)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_2)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_3)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_4)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_5)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_6)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_7)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_8)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_9)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_13)
        Me.tabpInfo_page.Controls.Add(Me.tlpStopreason_history_row_14)
        Me.tabpInfo_page.Controls.Add(Me.TableLayoutPanel6)
        Me.tabpInfo_page.Controls.Add(Me.TableLayoutPanel7)
        Me.btnStart_order_by_part_keyboard.Location = New System.Drawing.Point(6, 6)
        Me.btnStart_order_by_part_keyboard.Size = New System.Drawing.Size(240, 48)
        Me.btnStart_order_by_part_keyboard.Text = "Start order by part keyboard"
        Me.gpbDashboard.Location = New System.Drawing.Point(6, 60)
        Me.gpbDashboard.Size = New System.Drawing.Size(768, 94)
        Me.pbSF88_show_dashboard.Location = New System.Drawing.Point(780, 60)
        Me.pbSF88_show_dashboard.Size = New System.Drawing.Size(32, 32)
        Me.gbpSF88_control.Location = New System.Drawing.Point(6, 160)
        Me.gbpSF88_control.Size = New System.Drawing.Size(120, 44)
        Me.lblLast_update.Location = New System.Drawing.Point(132, 160)
        Me.lblLast_update.Size = New System.Drawing.Size(120, 24)
        Me.tlpeTouch_smartslide.Location = New System.Drawing.Point(6, 210)
        Me.tlpeTouch_smartslide.Size = New System.Drawing.Size(840, 400)
        Me.lblSmart_slide_loading_data.Location = New System.Drawing.Point(6, 616)
        Me.lblSmart_slide_loading_data.Size = New System.Drawing.Size(120, 24)
        Me.lblAlt_stopreason_group_lst_head.Location = New System.Drawing.Point(132, 616)
        Me.lblAlt_stopreason_group_lst_head.Size = New System.Drawing.Size(120, 24)
        Me.tblpScrap_history_heading.Location = New System.Drawing.Point(258, 616)
        Me.tblpScrap_history_heading.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_1.Location = New System.Drawing.Point(304, 616)
        Me.tlpStopreason_history_row_1.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_2.Location = New System.Drawing.Point(350, 616)
        Me.tlpStopreason_history_row_2.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_3.Location = New System.Drawing.Point(396, 616)
        Me.tlpStopreason_history_row_3.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_4.Location = New System.Drawing.Point(442, 616)
        Me.tlpStopreason_history_row_4.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_5.Location = New System.Drawing.Point(488, 616)
        Me.tlpStopreason_history_row_5.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_6.Location = New System.Drawing.Point(534, 616)
        Me.tlpStopreason_history_row_6.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_7.Location = New System.Drawing.Point(580, 616)
        Me.tlpStopreason_history_row_7.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_8.Location = New System.Drawing.Point(626, 616)
        Me.tlpStopreason_history_row_8.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_9.Location = New System.Drawing.Point(672, 616)
        Me.tlpStopreason_history_row_9.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_13.Location = New System.Drawing.Point(718, 616)
        Me.tlpStopreason_history_row_13.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_14.Location = New System.Drawing.Point(764, 616)
        Me.tlpStopreason_history_row_14.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(810, 616)
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(6, 652)
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(40, 30)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_qty_value)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_qty_header)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_target_value_value)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_target_value_header)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_good_qty_header)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_good_qty_value)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_time_value)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_time_header)
        Me.gpbDashboard.Controls.Add(Me.pbDashboard_hide_me)
        Me.gpbDashboard.Controls.Add(Me.pbDashboard_trafficlight)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_last_update)
        Me.lblDashboard_difference_qty_value.Location = New System.Drawing.Point(6, 20)
        Me.lblDashboard_difference_qty_value.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_difference_qty_header.Location = New System.Drawing.Point(132, 20)
        Me.lblDashboard_difference_qty_header.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_target_value_value.Location = New System.Drawing.Point(258, 20)
        Me.lblDashboard_target_value_value.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_target_value_header.Location = New System.Drawing.Point(384, 20)
        Me.lblDashboard_target_value_header.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_good_qty_header.Location = New System.Drawing.Point(510, 20)
        Me.lblDashboard_good_qty_header.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_good_qty_value.Location = New System.Drawing.Point(636, 20)
        Me.lblDashboard_good_qty_value.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_difference_time_value.Location = New System.Drawing.Point(6, 50)
        Me.lblDashboard_difference_time_value.Size = New System.Drawing.Size(120, 24)
        Me.lblDashboard_difference_time_header.Location = New System.Drawing.Point(132, 50)
        Me.lblDashboard_difference_time_header.Size = New System.Drawing.Size(120, 24)
        Me.pbDashboard_hide_me.Location = New System.Drawing.Point(258, 50)
        Me.pbDashboard_hide_me.Size = New System.Drawing.Size(32, 32)
        Me.pbDashboard_trafficlight.Location = New System.Drawing.Point(296, 50)
        Me.pbDashboard_trafficlight.Size = New System.Drawing.Size(32, 32)
        Me.lblDashboard_last_update.Location = New System.Drawing.Point(334, 50)
        Me.lblDashboard_last_update.Size = New System.Drawing.Size(120, 24)
        Me.tlpeTouch_smartslide.ColumnCount = 3
        Me.tlpeTouch_smartslide.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpeTouch_smartslide.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpeTouch_smartslide.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpeTouch_smartslide.RowCount = 1
        Me.tlpeTouch_smartslide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tblpScrap_history_heading.ColumnCount = 3
        Me.tblpScrap_history_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tblpScrap_history_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tblpScrap_history_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tblpScrap_history_heading.RowCount = 1
        Me.tblpScrap_history_heading.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_1.ColumnCount = 3
        Me.tlpStopreason_history_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_1.RowCount = 1
        Me.tlpStopreason_history_row_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_2.ColumnCount = 3
        Me.tlpStopreason_history_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_2.RowCount = 1
        Me.tlpStopreason_history_row_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_3.ColumnCount = 3
        Me.tlpStopreason_history_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_3.RowCount = 1
        Me.tlpStopreason_history_row_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_4.ColumnCount = 3
        Me.tlpStopreason_history_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_4.RowCount = 1
        Me.tlpStopreason_history_row_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_5.ColumnCount = 3
        Me.tlpStopreason_history_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_5.RowCount = 1
        Me.tlpStopreason_history_row_5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_6.ColumnCount = 3
        Me.tlpStopreason_history_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_6.RowCount = 1
        Me.tlpStopreason_history_row_6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_7.ColumnCount = 3
        Me.tlpStopreason_history_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_7.RowCount = 1
        Me.tlpStopreason_history_row_7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_8.ColumnCount = 3
        Me.tlpStopreason_history_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_8.RowCount = 1
        Me.tlpStopreason_history_row_8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_9.ColumnCount = 3
        Me.tlpStopreason_history_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_9.RowCount = 1
        Me.tlpStopreason_history_row_9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_13.ColumnCount = 3
        Me.tlpStopreason_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_13.RowCount = 1
        Me.tlpStopreason_history_row_13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_14.ColumnCount = 3
        Me.tlpStopreason_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_14.RowCount = 1
        Me.tlpStopreason_history_row_14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpSF99_planned_orders.AutoScroll = True
        Me.tabpSF99_planned_orders.Controls.Add(Me.PictureBox9)
        Me.tabpSF99_planned_orders.Controls.Add(Me.Label2)
        Me.tabpSF99_planned_orders.Controls.Add(Me.tlpStopreason_history_row_10)
        Me.tabpSF99_planned_orders.Controls.Add(Me.tlpStopreason_history_row_11)
        Me.tabpSF99_planned_orders.Controls.Add(Me.tlpStopreason_history_row_12)
        Me.tabpSF99_planned_orders.Controls.Add(Me.tlpProduction_order_header_1)
        Me.tabpSF99_planned_orders.Controls.Add(Me.tlpProduction_order_header_2)
        Me.tabpSF99_planned_orders.Controls.Add(Me.btnSF99_report_scrap)
        Me.tabpSF99_planned_orders.Controls.Add(Me.btnSF99_column_settings)
        Me.tabpSF99_planned_orders.Controls.Add(Me.gpbSF99_planned_orders_header)
        Me.tabpSF99_planned_orders.Controls.Add(Me.pbSF99_planned_order_header_pic)
        Me.tabpSF99_planned_orders.Controls.Add(Me.lblSF99_planned_orders_header)
        Me.tabpSF99_planned_orders.Controls.Add(Me.btnSF99_reload_planned_orders)
        Me.tabpSF99_planned_orders.Controls.Add(Me.btnSF99_scroll_bottom)
        Me.tabpSF99_planned_orders.Controls.Add(Me.GroupBox15)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel8)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel9)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel11)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel12)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel14)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel21)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel22)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel23)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel24)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel25)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel26)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel27)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel28)
        Me.tabpSF99_planned_orders.Controls.Add(Me.TableLayoutPanel29)
        Me.PictureBox9.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.Label2.Location = New System.Drawing.Point(44, 6)
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.tlpStopreason_history_row_10.Location = New System.Drawing.Point(170, 6)
        Me.tlpStopreason_history_row_10.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_11.Location = New System.Drawing.Point(216, 6)
        Me.tlpStopreason_history_row_11.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_12.Location = New System.Drawing.Point(262, 6)
        Me.tlpStopreason_history_row_12.Size = New System.Drawing.Size(40, 30)
        Me.tlpProduction_order_header_1.Location = New System.Drawing.Point(308, 6)
        Me.tlpProduction_order_header_1.Size = New System.Drawing.Size(40, 30)
        Me.tlpProduction_order_header_2.Location = New System.Drawing.Point(354, 6)
        Me.tlpProduction_order_header_2.Size = New System.Drawing.Size(40, 30)
        Me.btnSF99_report_scrap.Location = New System.Drawing.Point(400, 6)
        Me.btnSF99_report_scrap.Size = New System.Drawing.Size(152, 48)
        Me.btnSF99_column_settings.Location = New System.Drawing.Point(558, 6)
        Me.btnSF99_column_settings.Size = New System.Drawing.Size(176, 48)
        Me.gpbSF99_planned_orders_header.Location = New System.Drawing.Point(740, 6)
        Me.gpbSF99_planned_orders_header.Size = New System.Drawing.Size(120, 44)
        Me.pbSF99_planned_order_header_pic.Location = New System.Drawing.Point(6, 60)
        Me.pbSF99_planned_order_header_pic.Size = New System.Drawing.Size(32, 32)
        Me.lblSF99_planned_orders_header.Location = New System.Drawing.Point(44, 60)
        Me.lblSF99_planned_orders_header.Size = New System.Drawing.Size(120, 24)
        Me.btnSF99_reload_planned_orders.Location = New System.Drawing.Point(170, 60)
        Me.btnSF99_reload_planned_orders.Size = New System.Drawing.Size(224, 48)
        Me.btnSF99_scroll_bottom.Location = New System.Drawing.Point(400, 60)
        Me.btnSF99_scroll_bottom.Size = New System.Drawing.Size(160, 48)
        Me.btnSF99_scroll_bottom.Text = "Sf99 scroll bottom"
        Me.GroupBox15.Location = New System.Drawing.Point(566, 60)
        Me.GroupBox15.Size = New System.Drawing.Size(120, 44)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(692, 60)
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(738, 60)
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(784, 60)
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(830, 60)
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(6, 114)
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(52, 114)
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(98, 114)
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(144, 114)
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(190, 114)
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(236, 114)
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(282, 114)
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(328, 114)
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(374, 114)
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(420, 114)
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(40, 30)
        Me.tlpStopreason_history_row_10.ColumnCount = 3
        Me.tlpStopreason_history_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_10.RowCount = 1
        Me.tlpStopreason_history_row_10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_11.ColumnCount = 3
        Me.tlpStopreason_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_11.RowCount = 1
        Me.tlpStopreason_history_row_11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_12.ColumnCount = 3
        Me.tlpStopreason_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpStopreason_history_row_12.RowCount = 1
        Me.tlpStopreason_history_row_12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_1.ColumnCount = 3
        Me.tlpProduction_order_header_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_1.RowCount = 1
        Me.tlpProduction_order_header_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_2.ColumnCount = 3
        Me.tlpProduction_order_header_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpProduction_order_header_2.RowCount = 1
        Me.tlpProduction_order_header_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel23.ColumnCount = 3
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel24.ColumnCount = 3
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel25.ColumnCount = 3
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel27.ColumnCount = 3
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel27.RowCount = 1
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel28.ColumnCount = 3
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel29.ColumnCount = 3
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel29.RowCount = 1
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpChange_printer.AutoScroll = True
        Me.tabpChange_printer.Controls.Add(Me.picChange_printer)
        Me.tabpChange_printer.Controls.Add(Me.lblChange_printer)
        Me.tabpChange_printer.Controls.Add(Me.lstPrinters)
        Me.tabpChange_printer.Controls.Add(Me.btnChange_printer)
        Me.tabpChange_printer.Controls.Add(Me.btnStart_order_by_search_RO)
        Me.picChange_printer.Location = New System.Drawing.Point(6, 6)
        Me.picChange_printer.Size = New System.Drawing.Size(32, 32)
        Me.lblChange_printer.Location = New System.Drawing.Point(44, 6)
        Me.lblChange_printer.Size = New System.Drawing.Size(120, 24)
        Me.lstPrinters.Location = New System.Drawing.Point(170, 6)
        Me.lstPrinters.Size = New System.Drawing.Size(420, 260)
        Me.btnChange_printer.Location = New System.Drawing.Point(596, 6)
        Me.btnChange_printer.Size = New System.Drawing.Size(128, 48)
        Me.btnStart_order_by_search_RO.Location = New System.Drawing.Point(6, 272)
        Me.btnStart_order_by_search_RO.Size = New System.Drawing.Size(208, 48)
        Me.tabpStatistics_stop_reason.AutoScroll = True
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason1)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason2)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason3)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_last_week)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_last_month)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_this_month)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_this_week)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.dgvStatistics_historical_orders)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_from_grid)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.chStop_reason)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.gpbStatistics_stop_reason_head)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.chkbtnStat_stop_reason_pareto)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_today)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_30)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_60)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_90)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_365)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_7d)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_24h)
        Me.tabpStatistics_stop_reason.Controls.Add(Me.btnStat_stop_reason_order)
        Me.btnStat_stop_reason1.Location = New System.Drawing.Point(6, 6)
        Me.btnStat_stop_reason1.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason1.Text = "Stat stop reason"
        Me.btnStat_stop_reason2.Location = New System.Drawing.Point(156, 6)
        Me.btnStat_stop_reason2.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason2.Text = "Stat stop reason"
        Me.btnStat_stop_reason3.Location = New System.Drawing.Point(306, 6)
        Me.btnStat_stop_reason3.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason3.Text = "Stat stop reason"
        Me.btnStat_stop_reason_last_week.Location = New System.Drawing.Point(456, 6)
        Me.btnStat_stop_reason_last_week.Size = New System.Drawing.Size(224, 48)
        Me.btnStat_stop_reason_last_month.Location = New System.Drawing.Point(6, 60)
        Me.btnStat_stop_reason_last_month.Size = New System.Drawing.Size(232, 48)
        Me.btnStat_stop_reason_this_month.Location = New System.Drawing.Point(244, 60)
        Me.btnStat_stop_reason_this_month.Size = New System.Drawing.Size(232, 48)
        Me.btnStat_stop_reason_this_week.Location = New System.Drawing.Point(482, 60)
        Me.btnStat_stop_reason_this_week.Size = New System.Drawing.Size(224, 48)
        Me.dgvStatistics_historical_orders.Location = New System.Drawing.Point(6, 114)
        Me.dgvStatistics_historical_orders.Size = New System.Drawing.Size(840, 300)
        Me.btnStat_stop_reason_from_grid.Location = New System.Drawing.Point(6, 420)
        Me.btnStat_stop_reason_from_grid.Size = New System.Drawing.Size(224, 48)
        Me.btnStat_stop_reason_from_grid.Text = "Stat stop reason from grid"
        Me.chStop_reason.Location = New System.Drawing.Point(236, 420)
        Me.chStop_reason.Size = New System.Drawing.Size(620, 320)
        Me.gpbStatistics_stop_reason_head.Location = New System.Drawing.Point(6, 746)
        Me.gpbStatistics_stop_reason_head.Size = New System.Drawing.Size(50, 64)
        Me.chkbtnStat_stop_reason_pareto.Location = New System.Drawing.Point(62, 746)
        Me.chkbtnStat_stop_reason_pareto.Size = New System.Drawing.Size(80, 26)
        Me.btnStat_stop_reason_today.Location = New System.Drawing.Point(148, 746)
        Me.btnStat_stop_reason_today.Size = New System.Drawing.Size(192, 48)
        Me.btnStat_stop_reason_30.Location = New System.Drawing.Point(346, 746)
        Me.btnStat_stop_reason_30.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason_60.Location = New System.Drawing.Point(496, 746)
        Me.btnStat_stop_reason_60.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason_90.Location = New System.Drawing.Point(646, 746)
        Me.btnStat_stop_reason_90.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason_365.Location = New System.Drawing.Point(6, 816)
        Me.btnStat_stop_reason_365.Size = New System.Drawing.Size(144, 48)
        Me.btnStat_stop_reason_7d.Location = New System.Drawing.Point(156, 816)
        Me.btnStat_stop_reason_7d.Size = New System.Drawing.Size(168, 48)
        Me.btnStat_stop_reason_24h.Location = New System.Drawing.Point(330, 816)
        Me.btnStat_stop_reason_24h.Size = New System.Drawing.Size(176, 48)
        Me.btnStat_stop_reason_order.Location = New System.Drawing.Point(512, 816)
        Me.btnStat_stop_reason_order.Size = New System.Drawing.Size(192, 48)
        Me.gpbStatistics_stop_reason_head.Controls.Add(Me.picStatistics_stop_reason)
        Me.picStatistics_stop_reason.Location = New System.Drawing.Point(6, 20)
        Me.picStatistics_stop_reason.Size = New System.Drawing.Size(32, 32)
        Me.tabpSF114.AutoScroll = True
        Me.tabpSF114.Controls.Add(Me.PictureBox10)
        Me.tabpSF114.Controls.Add(Me.btnSF99_scroll_down)
        Me.tabpSF114.Controls.Add(Me.btnSF99_scroll_top)
        Me.tabpSF114.Controls.Add(Me.btnSF99_scroll_up)
        Me.tabpSF114.Controls.Add(Me.btnSF99_font_size)
        Me.tabpSF114.Controls.Add(Me.btnSF99_rightmost_cell)
        Me.tabpSF114.Controls.Add(Me.btnSF99_single_step_right)
        Me.tabpSF114.Controls.Add(Me.btnSF99_single_step_left)
        Me.tabpSF114.Controls.Add(Me.btnSF99_leftmost_cell)
        Me.tabpSF114.Controls.Add(Me.gpbSF114_block_info)
        Me.tabpSF114.Controls.Add(Me.gpbSF114_alarms)
        Me.tabpSF114.Controls.Add(Me.lblSF114_current_alarm)
        Me.tabpSF114.Controls.Add(Me.lblSF114_previous_alarm_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_current_alarm_header)
        Me.tabpSF114.Controls.Add(Me.gpbSF114_running_orders)
        Me.tabpSF114.Controls.Add(Me.lblSF114_percent_ready)
        Me.tabpSF114.Controls.Add(Me.pgbSF114_percent_ready)
        Me.tabpSF114.Controls.Add(Me.lblSF114_running_orders_marker)
        Me.tabpSF114.Controls.Add(Me.lblSF114_real_cycle_time_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_real_cycle_time_header_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_cycle_time_guideline_value_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_cycle_time_guideline_value_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_block_heading)
        Me.tabpSF114.Controls.Add(Me.lblSF114_machine_heading)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_target_percent_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_1_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_8_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_24_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_24_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_target_percent_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_8_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_1_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_24_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_24_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_8_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_target_percent_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_1_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_8_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_block_target_percent_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_scrap_machine_1_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_target_machine_percent_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_1_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_8_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_24_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_block_24_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_target_block_percent_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_block_8_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_block_1_hour_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_block_24_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_24_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_block_8_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_target_percent_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_block_1_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_8_hour_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_target_block_percent_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_oee_machine_1_hour_header)
        Me.tabpSF114.Controls.Add(Me.gpbSF114_header)
        Me.tabpSF114.Controls.Add(Me.lblSF114_main_header)
        Me.tabpSF114.Controls.Add(Me.tlpSF114_alarms)
        Me.tabpSF114.Controls.Add(Me.lblSF114_calculated_ready_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_calculated_ready_heading)
        Me.tabpSF114.Controls.Add(Me.lblSF114_planned_ready_value)
        Me.tabpSF114.Controls.Add(Me.lblSF114_planned_ready_heading)
        Me.tabpSF114.Controls.Add(Me.TableLayoutPanel13)
        Me.tabpSF114.Controls.Add(Me.TableLayoutPanel32)
        Me.tabpSF114.Controls.Add(Me.TableLayoutPanel34)
        Me.tabpSF114.Controls.Add(Me.TableLayoutPanel35)
        Me.tabpSF114.Controls.Add(Me.TableLayoutPanel36)
        Me.tabpSF114.Controls.Add(Me.TableLayoutPanel38)
        Me.PictureBox10.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.btnSF99_scroll_down.Location = New System.Drawing.Point(44, 6)
        Me.btnSF99_scroll_down.Size = New System.Drawing.Size(144, 48)
        Me.btnSF99_scroll_down.Text = "Sf99 scroll down"
        Me.btnSF99_scroll_top.Location = New System.Drawing.Point(194, 6)
        Me.btnSF99_scroll_top.Size = New System.Drawing.Size(136, 48)
        Me.btnSF99_scroll_top.Text = "Sf99 scroll top"
        Me.btnSF99_scroll_up.Location = New System.Drawing.Point(336, 6)
        Me.btnSF99_scroll_up.Size = New System.Drawing.Size(128, 48)
        Me.btnSF99_scroll_up.Text = "Sf99 scroll up"
        Me.btnSF99_font_size.Location = New System.Drawing.Point(470, 6)
        Me.btnSF99_font_size.Size = New System.Drawing.Size(128, 48)
        Me.btnSF99_rightmost_cell.Location = New System.Drawing.Point(604, 6)
        Me.btnSF99_rightmost_cell.Size = New System.Drawing.Size(168, 48)
        Me.btnSF99_rightmost_cell.Text = "Sf99 rightmost cell"
        Me.btnSF99_single_step_right.Location = New System.Drawing.Point(6, 60)
        Me.btnSF99_single_step_right.Size = New System.Drawing.Size(192, 48)
        Me.btnSF99_single_step_right.Text = "Sf99 single step right"
        Me.btnSF99_single_step_left.Location = New System.Drawing.Point(204, 60)
        Me.btnSF99_single_step_left.Size = New System.Drawing.Size(184, 48)
        Me.btnSF99_single_step_left.Text = "Sf99 single step left"
        Me.btnSF99_leftmost_cell.Location = New System.Drawing.Point(394, 60)
        Me.btnSF99_leftmost_cell.Size = New System.Drawing.Size(160, 48)
        Me.btnSF99_leftmost_cell.Text = "Sf99 leftmost cell"
        Me.gpbSF114_block_info.Location = New System.Drawing.Point(560, 60)
        Me.gpbSF114_block_info.Size = New System.Drawing.Size(120, 44)
        Me.gpbSF114_alarms.Location = New System.Drawing.Point(686, 60)
        Me.gpbSF114_alarms.Size = New System.Drawing.Size(120, 44)
        Me.lblSF114_current_alarm.Location = New System.Drawing.Point(6, 114)
        Me.lblSF114_current_alarm.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_previous_alarm_header.Location = New System.Drawing.Point(84, 114)
        Me.lblSF114_previous_alarm_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_current_alarm_header.Location = New System.Drawing.Point(162, 114)
        Me.lblSF114_current_alarm_header.Size = New System.Drawing.Size(72, 24)
        Me.gpbSF114_running_orders.Location = New System.Drawing.Point(6, 144)
        Me.gpbSF114_running_orders.Size = New System.Drawing.Size(840, 400)
        Me.lblSF114_percent_ready.Location = New System.Drawing.Point(6, 550)
        Me.lblSF114_percent_ready.Size = New System.Drawing.Size(72, 24)
        Me.pgbSF114_percent_ready.Location = New System.Drawing.Point(84, 550)
        Me.pgbSF114_percent_ready.Size = New System.Drawing.Size(200, 20)
        Me.lblSF114_running_orders_marker.Location = New System.Drawing.Point(290, 550)
        Me.lblSF114_running_orders_marker.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_real_cycle_time_header.Location = New System.Drawing.Point(368, 550)
        Me.lblSF114_real_cycle_time_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_real_cycle_time_header_value.Location = New System.Drawing.Point(446, 550)
        Me.lblSF114_real_cycle_time_header_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_cycle_time_guideline_value_header.Location = New System.Drawing.Point(524, 550)
        Me.lblSF114_cycle_time_guideline_value_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_cycle_time_guideline_value_value.Location = New System.Drawing.Point(602, 550)
        Me.lblSF114_cycle_time_guideline_value_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_header.Location = New System.Drawing.Point(680, 550)
        Me.lblSF114_scrap_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_block_heading.Location = New System.Drawing.Point(758, 550)
        Me.lblSF114_block_heading.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_machine_heading.Location = New System.Drawing.Point(6, 580)
        Me.lblSF114_machine_heading.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_target_percent_value.Location = New System.Drawing.Point(84, 580)
        Me.lblSF114_scrap_machine_target_percent_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_1_hour_value.Location = New System.Drawing.Point(162, 580)
        Me.lblSF114_scrap_machine_1_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_8_hour_value.Location = New System.Drawing.Point(240, 580)
        Me.lblSF114_scrap_machine_8_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_24_hour_value.Location = New System.Drawing.Point(318, 580)
        Me.lblSF114_scrap_machine_24_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_24_hour_value.Location = New System.Drawing.Point(396, 580)
        Me.lblSF114_scrap_block_24_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_target_percent_value.Location = New System.Drawing.Point(474, 580)
        Me.lblSF114_scrap_block_target_percent_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_8_hour_value.Location = New System.Drawing.Point(552, 580)
        Me.lblSF114_scrap_block_8_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_1_hour_value.Location = New System.Drawing.Point(630, 580)
        Me.lblSF114_scrap_block_1_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_24_hour_header.Location = New System.Drawing.Point(708, 580)
        Me.lblSF114_scrap_block_24_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_24_hour_header.Location = New System.Drawing.Point(786, 580)
        Me.lblSF114_scrap_machine_24_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_8_hour_header.Location = New System.Drawing.Point(6, 610)
        Me.lblSF114_scrap_block_8_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_target_percent_header.Location = New System.Drawing.Point(84, 610)
        Me.lblSF114_scrap_machine_target_percent_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_1_hour_header.Location = New System.Drawing.Point(162, 610)
        Me.lblSF114_scrap_block_1_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_8_hour_header.Location = New System.Drawing.Point(240, 610)
        Me.lblSF114_scrap_machine_8_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_block_target_percent_header.Location = New System.Drawing.Point(318, 610)
        Me.lblSF114_scrap_block_target_percent_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_scrap_machine_1_hour_header.Location = New System.Drawing.Point(396, 610)
        Me.lblSF114_scrap_machine_1_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_target_machine_percent_value.Location = New System.Drawing.Point(474, 610)
        Me.lblSF114_oee_target_machine_percent_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_1_hour_value.Location = New System.Drawing.Point(552, 610)
        Me.lblSF114_oee_machine_1_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_8_hour_value.Location = New System.Drawing.Point(630, 610)
        Me.lblSF114_oee_machine_8_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_24_hour_value.Location = New System.Drawing.Point(708, 610)
        Me.lblSF114_oee_machine_24_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_block_24_hour_value.Location = New System.Drawing.Point(786, 610)
        Me.lblSF114_oee_block_24_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_target_block_percent_value.Location = New System.Drawing.Point(6, 640)
        Me.lblSF114_oee_target_block_percent_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_block_8_hour_value.Location = New System.Drawing.Point(84, 640)
        Me.lblSF114_oee_block_8_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_block_1_hour_value.Location = New System.Drawing.Point(162, 640)
        Me.lblSF114_oee_block_1_hour_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_block_24_hour_header.Location = New System.Drawing.Point(240, 640)
        Me.lblSF114_oee_block_24_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_24_hour_header.Location = New System.Drawing.Point(318, 640)
        Me.lblSF114_oee_machine_24_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_block_8_hour_header.Location = New System.Drawing.Point(396, 640)
        Me.lblSF114_oee_block_8_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_target_percent_header.Location = New System.Drawing.Point(474, 640)
        Me.lblSF114_oee_machine_target_percent_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_block_1_hour_header.Location = New System.Drawing.Point(552, 640)
        Me.lblSF114_oee_block_1_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_8_hour_header.Location = New System.Drawing.Point(630, 640)
        Me.lblSF114_oee_machine_8_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_target_block_percent_header.Location = New System.Drawing.Point(708, 640)
        Me.lblSF114_oee_target_block_percent_header.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_oee_machine_1_hour_header.Location = New System.Drawing.Point(786, 640)
        Me.lblSF114_oee_machine_1_hour_header.Size = New System.Drawing.Size(72, 24)
        Me.gpbSF114_header.Location = New System.Drawing.Point(6, 670)
        Me.gpbSF114_header.Size = New System.Drawing.Size(120, 44)
        Me.lblSF114_main_header.Location = New System.Drawing.Point(132, 670)
        Me.lblSF114_main_header.Size = New System.Drawing.Size(72, 24)
        Me.tlpSF114_alarms.Location = New System.Drawing.Point(6, 720)
        Me.tlpSF114_alarms.Size = New System.Drawing.Size(840, 400)
        Me.lblSF114_calculated_ready_value.Location = New System.Drawing.Point(6, 1126)
        Me.lblSF114_calculated_ready_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_calculated_ready_heading.Location = New System.Drawing.Point(84, 1126)
        Me.lblSF114_calculated_ready_heading.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_planned_ready_value.Location = New System.Drawing.Point(162, 1126)
        Me.lblSF114_planned_ready_value.Size = New System.Drawing.Size(72, 24)
        Me.lblSF114_planned_ready_heading.Location = New System.Drawing.Point(240, 1126)
        Me.lblSF114_planned_ready_heading.Size = New System.Drawing.Size(72, 24)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(318, 1126)
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(364, 1126)
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(410, 1126)
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(456, 1126)
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(502, 1126)
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(548, 1126)
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(40, 30)
        Me.tlpSF114_alarms.ColumnCount = 3
        Me.tlpSF114_alarms.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF114_alarms.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF114_alarms.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF114_alarms.RowCount = 1
        Me.tlpSF114_alarms.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel32.ColumnCount = 3
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel32.RowCount = 1
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel34.ColumnCount = 3
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel34.RowCount = 1
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel35.ColumnCount = 3
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel36.ColumnCount = 3
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel36.RowCount = 1
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel38.ColumnCount = 3
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel38.RowCount = 1
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpHistorical_orders.AutoScroll = True
        Me.tabpHistorical_orders.Controls.Add(Me.PictureBox11)
        Me.tabpHistorical_orders.Controls.Add(Me.PictureBox12)
        Me.tabpHistorical_orders.Controls.Add(Me.Label3)
        Me.tabpHistorical_orders.Controls.Add(Me.btnCancel_rem_qty)
        Me.tabpHistorical_orders.Controls.Add(Me.tlpHistorical_orders)
        Me.tabpHistorical_orders.Controls.Add(Me.lblHistorical_orders_header)
        Me.tabpHistorical_orders.Controls.Add(Me.chkExtended_logging_enabled)
        Me.tabpHistorical_orders.Controls.Add(Me.GroupBox14)
        Me.tabpHistorical_orders.Controls.Add(Me.GroupBox16)
        Me.tabpHistorical_orders.Controls.Add(Me.TableLayoutPanel10)
        Me.tabpHistorical_orders.Controls.Add(Me.TableLayoutPanel33)
        Me.PictureBox11.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox12.Location = New System.Drawing.Point(44, 6)
        Me.PictureBox12.Size = New System.Drawing.Size(32, 32)
        Me.Label3.Location = New System.Drawing.Point(82, 6)
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.btnCancel_rem_qty.Location = New System.Drawing.Point(208, 6)
        Me.btnCancel_rem_qty.Size = New System.Drawing.Size(128, 48)
        Me.tlpHistorical_orders.Location = New System.Drawing.Point(6, 60)
        Me.tlpHistorical_orders.Size = New System.Drawing.Size(840, 400)
        Me.lblHistorical_orders_header.Location = New System.Drawing.Point(6, 466)
        Me.lblHistorical_orders_header.Size = New System.Drawing.Size(120, 24)
        Me.chkExtended_logging_enabled.Location = New System.Drawing.Point(132, 466)
        Me.chkExtended_logging_enabled.Size = New System.Drawing.Size(80, 26)
        Me.GroupBox14.Location = New System.Drawing.Point(218, 466)
        Me.GroupBox14.Size = New System.Drawing.Size(120, 44)
        Me.GroupBox16.Location = New System.Drawing.Point(344, 466)
        Me.GroupBox16.Size = New System.Drawing.Size(120, 44)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(470, 466)
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(516, 466)
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(40, 30)
        Me.tlpHistorical_orders.ColumnCount = 3
        Me.tlpHistorical_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpHistorical_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpHistorical_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpHistorical_orders.RowCount = 1
        Me.tlpHistorical_orders.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpAlternative_startpage.AutoScroll = True
        Me.tabpAlternative_startpage.Controls.Add(Me.tlpSF238)
        Me.tabpAlternative_startpage.Controls.Add(Me.TableLayoutPanel15)
        Me.tabpAlternative_startpage.Controls.Add(Me.TableLayoutPanel16)
        Me.tabpAlternative_startpage.Controls.Add(Me.gpbRO_resource)
        Me.tabpAlternative_startpage.Controls.Add(Me.lblRO_last_stop_reason)
        Me.tabpAlternative_startpage.Controls.Add(Me.lblRO_SuO)
        Me.tabpAlternative_startpage.Controls.Add(Me.lblRO_TAK)
        Me.tabpAlternative_startpage.Controls.Add(Me.btnSF217_add_qty)
        Me.tabpAlternative_startpage.Controls.Add(Me.btnSF217_subtract_qty)
        Me.tabpAlternative_startpage.Controls.Add(Me.lblLegend_documents_man_doc)
        Me.tabpAlternative_startpage.Controls.Add(Me.btnSF220)
        Me.tabpAlternative_startpage.Controls.Add(Me.lblWS_status)
        Me.tabpAlternative_startpage.Controls.Add(Me.btnHide_short_stops)
        Me.tabpAlternative_startpage.Controls.Add(Me.btnSF247_pallet_flag)
        Me.tlpSF238.Location = New System.Drawing.Point(6, 6)
        Me.tlpSF238.Size = New System.Drawing.Size(840, 400)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(6, 412)
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(40, 30)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(52, 412)
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(40, 30)
        Me.gpbRO_resource.Location = New System.Drawing.Point(98, 412)
        Me.gpbRO_resource.Size = New System.Drawing.Size(738, 134)
        Me.lblRO_last_stop_reason.Location = New System.Drawing.Point(6, 552)
        Me.lblRO_last_stop_reason.Size = New System.Drawing.Size(120, 24)
        Me.lblRO_SuO.Location = New System.Drawing.Point(132, 552)
        Me.lblRO_SuO.Size = New System.Drawing.Size(120, 24)
        Me.lblRO_TAK.Location = New System.Drawing.Point(258, 552)
        Me.lblRO_TAK.Size = New System.Drawing.Size(120, 24)
        Me.btnSF217_add_qty.Location = New System.Drawing.Point(384, 552)
        Me.btnSF217_add_qty.Size = New System.Drawing.Size(120, 48)
        Me.btnSF217_add_qty.Text = "Sf217 add qty"
        Me.btnSF217_subtract_qty.Location = New System.Drawing.Point(510, 552)
        Me.btnSF217_subtract_qty.Size = New System.Drawing.Size(160, 48)
        Me.btnSF217_subtract_qty.Text = "Sf217 subtract qty"
        Me.lblLegend_documents_man_doc.Location = New System.Drawing.Point(676, 552)
        Me.lblLegend_documents_man_doc.Size = New System.Drawing.Size(120, 24)
        Me.btnSF220.Location = New System.Drawing.Point(6, 606)
        Me.btnSF220.Size = New System.Drawing.Size(90, 48)
        Me.lblWS_status.Location = New System.Drawing.Point(102, 606)
        Me.lblWS_status.Size = New System.Drawing.Size(120, 24)
        Me.btnHide_short_stops.Location = New System.Drawing.Point(228, 606)
        Me.btnHide_short_stops.Size = New System.Drawing.Size(144, 48)
        Me.btnSF247_pallet_flag.Location = New System.Drawing.Point(378, 606)
        Me.btnSF247_pallet_flag.Size = New System.Drawing.Size(152, 48)
        Me.tlpSF238.ColumnCount = 3
        Me.tlpSF238.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF238.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF238.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpSF238.RowCount = 1
        Me.tlpSF238.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.gpbRO_resource.Controls.Add(Me.btnRO_resource_status_stopped)
        Me.gpbRO_resource.Controls.Add(Me.btnRO_resource_status_uncoded_stops)
        Me.gpbRO_resource.Controls.Add(Me.btnRO_resource_status_running)
        Me.gpbRO_resource.Controls.Add(Me.btnRO_resource_status_current_machine)
        Me.btnRO_resource_status_stopped.Location = New System.Drawing.Point(6, 20)
        Me.btnRO_resource_status_stopped.Size = New System.Drawing.Size(224, 48)
        Me.btnRO_resource_status_uncoded_stops.Location = New System.Drawing.Point(236, 20)
        Me.btnRO_resource_status_uncoded_stops.Size = New System.Drawing.Size(260, 48)
        Me.btnRO_resource_status_running.Location = New System.Drawing.Point(502, 20)
        Me.btnRO_resource_status_running.Size = New System.Drawing.Size(224, 48)
        Me.btnRO_resource_status_current_machine.Location = New System.Drawing.Point(6, 74)
        Me.btnRO_resource_status_current_machine.Size = New System.Drawing.Size(260, 48)
        Me.tabpMachine_list.AutoScroll = True
        Me.tabpMachine_list.Controls.Add(Me.lblLegend_documents_pg_doc)
        Me.tabpMachine_list.Controls.Add(Me.gpbMachine_list)
        Me.tabpMachine_list.Controls.Add(Me.picMachine_list)
        Me.tabpMachine_list.Controls.Add(Me.lblMachine_list)
        Me.tabpMachine_list.Controls.Add(Me.btnMachine_Abort)
        Me.tabpMachine_list.Controls.Add(Me.btnSave_machine)
        Me.tabpMachine_list.Controls.Add(Me.lstMachines)
        Me.tabpMachine_list.Controls.Add(Me.btnIA_blocking_first_piece_approval)
        Me.tabpMachine_list.Controls.Add(Me.pbHD1)
        Me.tabpMachine_list.Controls.Add(Me.pbHD2)
        Me.tabpMachine_list.Controls.Add(Me.pbHD3)
        Me.tabpMachine_list.Controls.Add(Me.pbHD4)
        Me.tabpMachine_list.Controls.Add(Me.pbHD5)
        Me.tabpMachine_list.Controls.Add(Me.pbHD6)
        Me.tabpMachine_list.Controls.Add(Me.pbHD7)
        Me.tabpMachine_list.Controls.Add(Me.pbHD8)
        Me.tabpMachine_list.Controls.Add(Me.pbHD9)
        Me.tabpMachine_list.Controls.Add(Me.pbHD10)
        Me.tabpMachine_list.Controls.Add(Me.pbHD11)
        Me.tabpMachine_list.Controls.Add(Me.pbHD12)
        Me.lblLegend_documents_pg_doc.Location = New System.Drawing.Point(6, 6)
        Me.lblLegend_documents_pg_doc.Size = New System.Drawing.Size(120, 24)
        Me.gpbMachine_list.Location = New System.Drawing.Point(132, 6)
        Me.gpbMachine_list.Size = New System.Drawing.Size(138, 56)
        Me.picMachine_list.Location = New System.Drawing.Point(276, 6)
        Me.picMachine_list.Size = New System.Drawing.Size(32, 32)
        Me.lblMachine_list.Location = New System.Drawing.Point(314, 6)
        Me.lblMachine_list.Size = New System.Drawing.Size(120, 24)
        Me.btnMachine_Abort.Location = New System.Drawing.Point(440, 6)
        Me.btnMachine_Abort.Size = New System.Drawing.Size(120, 48)
        Me.btnSave_machine.Location = New System.Drawing.Point(566, 6)
        Me.btnSave_machine.Size = New System.Drawing.Size(112, 48)
        Me.lstMachines.Location = New System.Drawing.Point(6, 68)
        Me.lstMachines.Size = New System.Drawing.Size(420, 260)
        Me.btnIA_blocking_first_piece_approval.Location = New System.Drawing.Point(432, 68)
        Me.btnIA_blocking_first_piece_approval.Size = New System.Drawing.Size(260, 48)
        Me.pbHD1.Location = New System.Drawing.Point(698, 68)
        Me.pbHD1.Size = New System.Drawing.Size(32, 32)
        Me.pbHD2.Location = New System.Drawing.Point(736, 68)
        Me.pbHD2.Size = New System.Drawing.Size(32, 32)
        Me.pbHD3.Location = New System.Drawing.Point(774, 68)
        Me.pbHD3.Size = New System.Drawing.Size(32, 32)
        Me.pbHD4.Location = New System.Drawing.Point(812, 68)
        Me.pbHD4.Size = New System.Drawing.Size(32, 32)
        Me.pbHD5.Location = New System.Drawing.Point(6, 334)
        Me.pbHD5.Size = New System.Drawing.Size(32, 32)
        Me.pbHD6.Location = New System.Drawing.Point(44, 334)
        Me.pbHD6.Size = New System.Drawing.Size(32, 32)
        Me.pbHD7.Location = New System.Drawing.Point(82, 334)
        Me.pbHD7.Size = New System.Drawing.Size(32, 32)
        Me.pbHD8.Location = New System.Drawing.Point(120, 334)
        Me.pbHD8.Size = New System.Drawing.Size(32, 32)
        Me.pbHD9.Location = New System.Drawing.Point(158, 334)
        Me.pbHD9.Size = New System.Drawing.Size(32, 32)
        Me.pbHD10.Location = New System.Drawing.Point(196, 334)
        Me.pbHD10.Size = New System.Drawing.Size(32, 32)
        Me.pbHD11.Location = New System.Drawing.Point(234, 334)
        Me.pbHD11.Size = New System.Drawing.Size(32, 32)
        Me.pbHD12.Location = New System.Drawing.Point(272, 334)
        Me.pbHD12.Size = New System.Drawing.Size(32, 32)
        Me.gpbMachine_list.Controls.Add(Me.lblMachine_list_info)
        Me.lblMachine_list_info.Location = New System.Drawing.Point(6, 20)
        Me.lblMachine_list_info.Size = New System.Drawing.Size(120, 24)
        Me.tabpOrder.AutoScroll = True
        Me.tabpOrder.Controls.Add(Me.start_torder)
        Me.tabpOrder.Controls.Add(Me.stop_torder)
        Me.tabpOrder.Controls.Add(Me.order_up)
        Me.tabpOrder.Controls.Add(Me.order_down)
        Me.tabpOrder.Controls.Add(Me.tlpRunning_order_header)
        Me.tabpOrder.Controls.Add(Me.ro_Panel1)
        Me.tabpOrder.Controls.Add(Me.ro_panel2)
        Me.tabpOrder.Controls.Add(Me.tlpPlanned_order_heading)
        Me.tabpOrder.Controls.Add(Me.po_panel1)
        Me.tabpOrder.Controls.Add(Me.po_Panel2)
        Me.tabpOrder.Controls.Add(Me.po_Panel3)
        Me.tabpOrder.Controls.Add(Me.po_Panel4)
        Me.tabpOrder.Controls.Add(Me.po_panel5)
        Me.tabpOrder.Controls.Add(Me.lblOrder)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_scrap)
        Me.tabpOrder.Controls.Add(Me.Lbl_order_scrap)
        Me.tabpOrder.Controls.Add(Me.imgOrder_pl_material1)
        Me.tabpOrder.Controls.Add(Me.imgOrder_pl_material2)
        Me.tabpOrder.Controls.Add(Me.imgOrder_pl_material3)
        Me.tabpOrder.Controls.Add(Me.imgOrder_pl_material4)
        Me.tabpOrder.Controls.Add(Me.imgOrder_pl_material5)
        Me.tabpOrder.Controls.Add(Me.lblOrder_coming)
        Me.tabpOrder.Controls.Add(Me.btnOrder_function)
        Me.tabpOrder.Controls.Add(Me.pb_SortOrderDefault)
        Me.tabpOrder.Controls.Add(Me.btnOrder_material)
        Me.tabpOrder.Controls.Add(Me.TableLayoutPanel30)
        Me.tabpOrder.Controls.Add(Me.lblPO_config_info)
        Me.tabpOrder.Controls.Add(Me.lblRO_config_info)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_running_torder)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_coming_torders)
        Me.tabpOrder.Controls.Add(Me.gbpOrder_machine_status)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_stop_reason)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_number_today)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_Muo)
        Me.tabpOrder.Controls.Add(Me.p_today)
        Me.tabpOrder.Controls.Add(Me.lbl_m_order)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_machine_eff)
        Me.tabpOrder.Controls.Add(Me.gbpDepartment)
        Me.tabpOrder.Controls.Add(Me.gbpMachine_id)
        Me.tabpOrder.Controls.Add(Me.btnMachine_s)
        Me.tabpOrder.Controls.Add(Me.btnMachine_suo)
        Me.tabpOrder.Controls.Add(Me.btnMachine_running)
        Me.tabpOrder.Controls.Add(Me.m_status_sign)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_ready)
        Me.tabpOrder.Controls.Add(Me.lbl_calc_order_ready)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_rest_time)
        Me.tabpOrder.Controls.Add(Me.lbl_rem_time_order)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_suo)
        Me.tabpOrder.Controls.Add(Me.lblSuo)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_stop_today)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_prod_order)
        Me.tabpOrder.Controls.Add(Me.lbl_prod_qty_order)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_real_ctime)
        Me.tabpOrder.Controls.Add(Me.lbl_real_cycle)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_plan_ctime)
        Me.tabpOrder.Controls.Add(Me.lblPlan_ctime)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_prod_no_procent)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_used_time)
        Me.tabpOrder.Controls.Add(Me.gpbOrder_TAK_today)
        Me.tabpOrder.Controls.Add(Me.lblprod_qty)
        Me.tabpOrder.Controls.Add(Me.chMachine_today_rapport)
        Me.tabpOrder.Controls.Add(Me.chMachine_today_tak_report)
        Me.start_torder.Location = New System.Drawing.Point(6, 6)
        Me.start_torder.Size = New System.Drawing.Size(112, 190)
        Me.stop_torder.Location = New System.Drawing.Point(124, 6)
        Me.stop_torder.Size = New System.Drawing.Size(104, 48)
        Me.order_up.Location = New System.Drawing.Point(234, 6)
        Me.order_up.Size = New System.Drawing.Size(90, 48)
        Me.order_up.Text = "Up"
        Me.order_down.Location = New System.Drawing.Point(330, 6)
        Me.order_down.Size = New System.Drawing.Size(90, 48)
        Me.order_down.Text = "Down"
        Me.tlpRunning_order_header.Location = New System.Drawing.Point(6, 202)
        Me.tlpRunning_order_header.Size = New System.Drawing.Size(546, 30)
        Me.ro_Panel1.Location = New System.Drawing.Point(6, 238)
        Me.ro_Panel1.Size = New System.Drawing.Size(876, 48)
        Me.ro_panel2.Location = New System.Drawing.Point(6, 292)
        Me.ro_panel2.Size = New System.Drawing.Size(876, 48)
        Me.tlpPlanned_order_heading.Location = New System.Drawing.Point(6, 346)
        Me.tlpPlanned_order_heading.Size = New System.Drawing.Size(546, 30)
        Me.po_panel1.Location = New System.Drawing.Point(6, 382)
        Me.po_panel1.Size = New System.Drawing.Size(758, 56)
        Me.po_Panel2.Location = New System.Drawing.Point(6, 444)
        Me.po_Panel2.Size = New System.Drawing.Size(758, 56)
        Me.po_Panel3.Location = New System.Drawing.Point(6, 506)
        Me.po_Panel3.Size = New System.Drawing.Size(758, 56)
        Me.po_Panel4.Location = New System.Drawing.Point(6, 568)
        Me.po_Panel4.Size = New System.Drawing.Size(758, 56)
        Me.po_panel5.Location = New System.Drawing.Point(6, 630)
        Me.po_panel5.Size = New System.Drawing.Size(758, 56)
        Me.lblOrder.Location = New System.Drawing.Point(6, 692)
        Me.lblOrder.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_scrap.Location = New System.Drawing.Point(132, 692)
        Me.gpbOrder_scrap.Size = New System.Drawing.Size(120, 44)
        Me.Lbl_order_scrap.Location = New System.Drawing.Point(258, 692)
        Me.Lbl_order_scrap.Size = New System.Drawing.Size(120, 24)
        Me.imgOrder_pl_material1.Location = New System.Drawing.Point(384, 692)
        Me.imgOrder_pl_material1.Size = New System.Drawing.Size(24, 24)
        Me.imgOrder_pl_material2.Location = New System.Drawing.Point(414, 692)
        Me.imgOrder_pl_material2.Size = New System.Drawing.Size(24, 24)
        Me.imgOrder_pl_material3.Location = New System.Drawing.Point(444, 692)
        Me.imgOrder_pl_material3.Size = New System.Drawing.Size(24, 24)
        Me.imgOrder_pl_material4.Location = New System.Drawing.Point(474, 692)
        Me.imgOrder_pl_material4.Size = New System.Drawing.Size(24, 24)
        Me.imgOrder_pl_material5.Location = New System.Drawing.Point(504, 692)
        Me.imgOrder_pl_material5.Size = New System.Drawing.Size(24, 24)
        Me.lblOrder_coming.Location = New System.Drawing.Point(534, 692)
        Me.lblOrder_coming.Size = New System.Drawing.Size(120, 24)
        Me.btnOrder_function.Location = New System.Drawing.Point(660, 692)
        Me.btnOrder_function.Size = New System.Drawing.Size(90, 48)
        Me.pb_SortOrderDefault.Location = New System.Drawing.Point(756, 692)
        Me.pb_SortOrderDefault.Size = New System.Drawing.Size(32, 32)
        Me.btnOrder_material.Location = New System.Drawing.Point(6, 746)
        Me.btnOrder_material.Size = New System.Drawing.Size(90, 48)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(102, 746)
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(40, 30)
        Me.lblPO_config_info.Location = New System.Drawing.Point(148, 746)
        Me.lblPO_config_info.Size = New System.Drawing.Size(120, 24)
        Me.lblRO_config_info.Location = New System.Drawing.Point(274, 746)
        Me.lblRO_config_info.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_running_torder.Location = New System.Drawing.Point(400, 746)
        Me.gpbOrder_running_torder.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_coming_torders.Location = New System.Drawing.Point(526, 746)
        Me.gpbOrder_coming_torders.Size = New System.Drawing.Size(120, 44)
        Me.gbpOrder_machine_status.Location = New System.Drawing.Point(652, 746)
        Me.gbpOrder_machine_status.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_stop_reason.Location = New System.Drawing.Point(6, 800)
        Me.gpbOrder_stop_reason.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_number_today.Location = New System.Drawing.Point(132, 800)
        Me.gpbOrder_number_today.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_Muo.Location = New System.Drawing.Point(258, 800)
        Me.gpbOrder_Muo.Size = New System.Drawing.Size(120, 44)
        Me.p_today.Location = New System.Drawing.Point(384, 800)
        Me.p_today.Size = New System.Drawing.Size(120, 24)
        Me.lbl_m_order.Location = New System.Drawing.Point(510, 800)
        Me.lbl_m_order.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_machine_eff.Location = New System.Drawing.Point(636, 800)
        Me.gpbOrder_machine_eff.Size = New System.Drawing.Size(120, 44)
        Me.gbpDepartment.Location = New System.Drawing.Point(6, 850)
        Me.gbpDepartment.Size = New System.Drawing.Size(120, 44)
        Me.gbpMachine_id.Location = New System.Drawing.Point(132, 850)
        Me.gbpMachine_id.Size = New System.Drawing.Size(120, 44)
        Me.btnMachine_s.Location = New System.Drawing.Point(258, 850)
        Me.btnMachine_s.Size = New System.Drawing.Size(90, 48)
        Me.btnMachine_suo.Location = New System.Drawing.Point(354, 850)
        Me.btnMachine_suo.Size = New System.Drawing.Size(104, 48)
        Me.btnMachine_running.Location = New System.Drawing.Point(464, 850)
        Me.btnMachine_running.Size = New System.Drawing.Size(136, 48)
        Me.m_status_sign.Location = New System.Drawing.Point(606, 850)
        Me.m_status_sign.Size = New System.Drawing.Size(120, 48)
        Me.m_status_sign.Text = "M status sign"
        Me.gpbOrder_ready.Location = New System.Drawing.Point(732, 850)
        Me.gpbOrder_ready.Size = New System.Drawing.Size(120, 44)
        Me.lbl_calc_order_ready.Location = New System.Drawing.Point(6, 904)
        Me.lbl_calc_order_ready.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_rest_time.Location = New System.Drawing.Point(132, 904)
        Me.gpbOrder_rest_time.Size = New System.Drawing.Size(120, 44)
        Me.lbl_rem_time_order.Location = New System.Drawing.Point(258, 904)
        Me.lbl_rem_time_order.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_suo.Location = New System.Drawing.Point(384, 904)
        Me.gpbOrder_suo.Size = New System.Drawing.Size(120, 44)
        Me.lblSuo.Location = New System.Drawing.Point(510, 904)
        Me.lblSuo.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_stop_today.Location = New System.Drawing.Point(636, 904)
        Me.gpbOrder_stop_today.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_prod_order.Location = New System.Drawing.Point(6, 954)
        Me.gpbOrder_prod_order.Size = New System.Drawing.Size(120, 44)
        Me.lbl_prod_qty_order.Location = New System.Drawing.Point(132, 954)
        Me.lbl_prod_qty_order.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_real_ctime.Location = New System.Drawing.Point(258, 954)
        Me.gpbOrder_real_ctime.Size = New System.Drawing.Size(120, 44)
        Me.lbl_real_cycle.Location = New System.Drawing.Point(384, 954)
        Me.lbl_real_cycle.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_plan_ctime.Location = New System.Drawing.Point(510, 954)
        Me.gpbOrder_plan_ctime.Size = New System.Drawing.Size(120, 44)
        Me.lblPlan_ctime.Location = New System.Drawing.Point(636, 954)
        Me.lblPlan_ctime.Size = New System.Drawing.Size(120, 24)
        Me.gpbOrder_prod_no_procent.Location = New System.Drawing.Point(6, 1004)
        Me.gpbOrder_prod_no_procent.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_used_time.Location = New System.Drawing.Point(132, 1004)
        Me.gpbOrder_used_time.Size = New System.Drawing.Size(120, 44)
        Me.gpbOrder_TAK_today.Location = New System.Drawing.Point(258, 1004)
        Me.gpbOrder_TAK_today.Size = New System.Drawing.Size(120, 44)
        Me.lblprod_qty.Location = New System.Drawing.Point(384, 1004)
        Me.lblprod_qty.Size = New System.Drawing.Size(120, 24)
        Me.chMachine_today_rapport.Location = New System.Drawing.Point(510, 1004)
        Me.chMachine_today_rapport.Size = New System.Drawing.Size(90, 134)
        Me.chMachine_today_tak_report.Location = New System.Drawing.Point(606, 1004)
        Me.chMachine_today_tak_report.Size = New System.Drawing.Size(90, 134)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_torder, 0, 0)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_part, 1, 0)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_plan, 2, 0)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_prod, 3, 0)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_scrap, 4, 0)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_rest, 5, 0)
        Me.tlpRunning_order_header.Controls.Add(Me.lblOrder_running_location, 6, 0)
        Me.tlpRunning_order_header.ColumnCount = 7
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_order_header.RowCount = 1
        Me.tlpRunning_order_header.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblOrder_running_torder.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_running_part.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_running_plan.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_running_prod.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_running_scrap.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_running_rest.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_running_location.Size = New System.Drawing.Size(72, 24)
        Me.ro_Panel1.Controls.Add(Me.tlpRunning_orders_row_1)
        Me.tlpRunning_orders_row_1.Location = New System.Drawing.Point(6, 6)
        Me.tlpRunning_orders_row_1.Size = New System.Drawing.Size(858, 30)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.r_porder_1, 0, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.r_partno_1, 1, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.r_planqty_1, 2, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.r_runqty_1, 3, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.r_scrapqty_1, 4, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.r_remainingqty_1, 5, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.lblRun_location1, 6, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.lblRun_rapp1, 7, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.lblRun_op1, 8, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.lblSF322_ro_consumed_setup_time_row_1, 9, 0)
        Me.tlpRunning_orders_row_1.Controls.Add(Me.lblRun_goods1, 10, 0)
        Me.tlpRunning_orders_row_1.ColumnCount = 11
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_1.RowCount = 1
        Me.tlpRunning_orders_row_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.r_porder_1.Size = New System.Drawing.Size(72, 24)
        Me.r_partno_1.Size = New System.Drawing.Size(72, 24)
        Me.r_planqty_1.Size = New System.Drawing.Size(72, 24)
        Me.r_runqty_1.Size = New System.Drawing.Size(72, 24)
        Me.r_scrapqty_1.Size = New System.Drawing.Size(72, 24)
        Me.r_remainingqty_1.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_location1.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_rapp1.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_op1.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_ro_consumed_setup_time_row_1.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_goods1.Size = New System.Drawing.Size(72, 24)
        Me.ro_panel2.Controls.Add(Me.tlpRunning_orders_row_2)
        Me.tlpRunning_orders_row_2.Location = New System.Drawing.Point(6, 6)
        Me.tlpRunning_orders_row_2.Size = New System.Drawing.Size(858, 30)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.r_porder_2, 0, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.r_partno_2, 1, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.r_planqty_2, 2, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.r_runqty_2, 3, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.r_scrapqty_2, 4, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.r_remainingqty_2, 5, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.lblRun_location2, 6, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.lblRun_rapp2, 7, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.lblRun_op2, 8, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.lblSF322_ro_consumed_setup_time_row_2, 9, 0)
        Me.tlpRunning_orders_row_2.Controls.Add(Me.lblRun_goods2, 10, 0)
        Me.tlpRunning_orders_row_2.ColumnCount = 11
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpRunning_orders_row_2.RowCount = 1
        Me.tlpRunning_orders_row_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.r_porder_2.Size = New System.Drawing.Size(72, 24)
        Me.r_partno_2.Size = New System.Drawing.Size(72, 24)
        Me.r_planqty_2.Size = New System.Drawing.Size(72, 24)
        Me.r_runqty_2.Size = New System.Drawing.Size(72, 24)
        Me.r_scrapqty_2.Size = New System.Drawing.Size(72, 24)
        Me.r_remainingqty_2.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_location2.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_rapp2.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_op2.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_ro_consumed_setup_time_row_2.Size = New System.Drawing.Size(72, 24)
        Me.lblRun_goods2.Size = New System.Drawing.Size(72, 24)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_torder, 0, 0)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_part, 1, 0)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_plan_start, 2, 0)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_plan, 3, 0)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_material_control, 4, 0)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_rapp, 5, 0)
        Me.tlpPlanned_order_heading.Controls.Add(Me.lblOrder_coming_goods, 6, 0)
        Me.tlpPlanned_order_heading.ColumnCount = 7
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_heading.RowCount = 1
        Me.tlpPlanned_order_heading.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblOrder_coming_torder.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_coming_part.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_coming_plan_start.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_coming_plan.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_coming_material_control.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_coming_rapp.Size = New System.Drawing.Size(72, 24)
        Me.lblOrder_coming_goods.Size = New System.Drawing.Size(72, 24)
        Me.po_panel1.Controls.Add(Me.tlpPlanned_order_row_1)
        Me.tlpPlanned_order_row_1.Location = New System.Drawing.Point(6, 6)
        Me.tlpPlanned_order_row_1.Size = New System.Drawing.Size(740, 38)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.p_porder_1, 0, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.p_partno_1, 1, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.p_plan_start_1, 2, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.p_planqty_1, 3, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.lblPlan_op1, 4, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.lblPlan_rapp1, 5, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.lblPlan_finished_SF152_1, 6, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.lblSF322_po_planned_setup_time_row_1, 7, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.p_ZTHD_1, 8, 0)
        Me.tlpPlanned_order_row_1.Controls.Add(Me.lblPlan_goods1, 9, 0)
        Me.tlpPlanned_order_row_1.ColumnCount = 10
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_1.RowCount = 1
        Me.tlpPlanned_order_row_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.p_porder_1.Size = New System.Drawing.Size(72, 24)
        Me.p_partno_1.Size = New System.Drawing.Size(72, 24)
        Me.p_plan_start_1.Size = New System.Drawing.Size(72, 24)
        Me.p_planqty_1.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_op1.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_rapp1.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_finished_SF152_1.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_po_planned_setup_time_row_1.Size = New System.Drawing.Size(72, 24)
        Me.p_ZTHD_1.Size = New System.Drawing.Size(32, 32)
        Me.lblPlan_goods1.Size = New System.Drawing.Size(72, 24)
        Me.po_Panel2.Controls.Add(Me.tlpPlanned_order_row_2)
        Me.tlpPlanned_order_row_2.Location = New System.Drawing.Point(6, 6)
        Me.tlpPlanned_order_row_2.Size = New System.Drawing.Size(740, 38)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.p_porder_2, 0, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.p_partno_2, 1, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.p_plan_start_2, 2, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.p_planqty_2, 3, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.lblPlan_op2, 4, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.lblPlan_rapp2, 5, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.lblPlan_finished_SF152_2, 6, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.lblSF322_po_planned_setup_time_row_2, 7, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.p_ZTHD_2, 8, 0)
        Me.tlpPlanned_order_row_2.Controls.Add(Me.lblPlan_goods2, 9, 0)
        Me.tlpPlanned_order_row_2.ColumnCount = 10
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_2.RowCount = 1
        Me.tlpPlanned_order_row_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.p_porder_2.Size = New System.Drawing.Size(72, 24)
        Me.p_partno_2.Size = New System.Drawing.Size(72, 24)
        Me.p_plan_start_2.Size = New System.Drawing.Size(72, 24)
        Me.p_planqty_2.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_op2.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_rapp2.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_finished_SF152_2.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_po_planned_setup_time_row_2.Size = New System.Drawing.Size(72, 24)
        Me.p_ZTHD_2.Size = New System.Drawing.Size(32, 32)
        Me.lblPlan_goods2.Size = New System.Drawing.Size(72, 24)
        Me.po_Panel3.Controls.Add(Me.tlpPlanned_order_row_3)
        Me.tlpPlanned_order_row_3.Location = New System.Drawing.Point(6, 6)
        Me.tlpPlanned_order_row_3.Size = New System.Drawing.Size(740, 38)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.p_porder_3, 0, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.p_partno_3, 1, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.p_plan_start_3, 2, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.p_planqty_3, 3, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.lblPlan_op3, 4, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.lblPlan_rapp3, 5, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.lblPlan_finished_SF152_3, 6, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.lblSF322_po_planned_setup_time_row_3, 7, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.p_ZTHD_3, 8, 0)
        Me.tlpPlanned_order_row_3.Controls.Add(Me.lblPlan_goods3, 9, 0)
        Me.tlpPlanned_order_row_3.ColumnCount = 10
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_3.RowCount = 1
        Me.tlpPlanned_order_row_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.p_porder_3.Size = New System.Drawing.Size(72, 24)
        Me.p_partno_3.Size = New System.Drawing.Size(72, 24)
        Me.p_plan_start_3.Size = New System.Drawing.Size(72, 24)
        Me.p_planqty_3.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_op3.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_rapp3.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_finished_SF152_3.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_po_planned_setup_time_row_3.Size = New System.Drawing.Size(72, 24)
        Me.p_ZTHD_3.Size = New System.Drawing.Size(32, 32)
        Me.lblPlan_goods3.Size = New System.Drawing.Size(72, 24)
        Me.po_Panel4.Controls.Add(Me.tlpPlanned_order_row_4)
        Me.tlpPlanned_order_row_4.Location = New System.Drawing.Point(6, 6)
        Me.tlpPlanned_order_row_4.Size = New System.Drawing.Size(740, 38)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.p_porder_4, 0, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.p_partno_4, 1, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.p_plan_start_4, 2, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.p_planqty_4, 3, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.lblPlan_op4, 4, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.lblPlan_rapp4, 5, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.lblPlan_finished_SF152_4, 6, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.lblSF322_po_planned_setup_time_row_4, 7, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.p_ZTHD_4, 8, 0)
        Me.tlpPlanned_order_row_4.Controls.Add(Me.lblPlan_goods4, 9, 0)
        Me.tlpPlanned_order_row_4.ColumnCount = 10
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_4.RowCount = 1
        Me.tlpPlanned_order_row_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.p_porder_4.Size = New System.Drawing.Size(72, 24)
        Me.p_partno_4.Size = New System.Drawing.Size(72, 24)
        Me.p_plan_start_4.Size = New System.Drawing.Size(72, 24)
        Me.p_planqty_4.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_op4.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_rapp4.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_finished_SF152_4.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_po_planned_setup_time_row_4.Size = New System.Drawing.Size(72, 24)
        Me.p_ZTHD_4.Size = New System.Drawing.Size(32, 32)
        Me.lblPlan_goods4.Size = New System.Drawing.Size(72, 24)
        Me.po_panel5.Controls.Add(Me.tlpPlanned_order_row_5)
        Me.tlpPlanned_order_row_5.Location = New System.Drawing.Point(6, 6)
        Me.tlpPlanned_order_row_5.Size = New System.Drawing.Size(740, 38)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.p_porder_5, 0, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.p_partno_5, 1, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.p_plan_start_5, 2, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.p_planqty_5, 3, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.lblPlan_op5, 4, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.lblPlan_rapp5, 5, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.lblPlan_finished_SF152_5, 6, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.lblSF322_po_planned_setup_time_row_5, 7, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.p_ZTHD_5, 8, 0)
        Me.tlpPlanned_order_row_5.Controls.Add(Me.lblPlan_goods5, 9, 0)
        Me.tlpPlanned_order_row_5.ColumnCount = 10
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpPlanned_order_row_5.RowCount = 1
        Me.tlpPlanned_order_row_5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.p_porder_5.Size = New System.Drawing.Size(72, 24)
        Me.p_partno_5.Size = New System.Drawing.Size(72, 24)
        Me.p_plan_start_5.Size = New System.Drawing.Size(72, 24)
        Me.p_planqty_5.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_op5.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_rapp5.Size = New System.Drawing.Size(72, 24)
        Me.lblPlan_finished_SF152_5.Size = New System.Drawing.Size(72, 24)
        Me.lblSF322_po_planned_setup_time_row_5.Size = New System.Drawing.Size(72, 24)
        Me.p_ZTHD_5.Size = New System.Drawing.Size(32, 32)
        Me.lblPlan_goods5.Size = New System.Drawing.Size(72, 24)
        Me.TableLayoutPanel30.ColumnCount = 3
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel30.RowCount = 1
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpSettings.AutoScroll = True
        Me.tabpSettings.Controls.Add(Me.gpbProxy_settings)
        Me.tabpSettings.Controls.Add(Me.btnDelete_start_ini)
        Me.tabpSettings.Controls.Add(Me.gpbSettings)
        Me.tabpSettings.Controls.Add(Me.dgveTouch_parameters)
        Me.tabpSettings.Controls.Add(Me.lblSF2_time)
        Me.gpbProxy_settings.Location = New System.Drawing.Point(6, 6)
        Me.gpbProxy_settings.Size = New System.Drawing.Size(716, 176)
        Me.btnDelete_start_ini.Location = New System.Drawing.Point(728, 6)
        Me.btnDelete_start_ini.Size = New System.Drawing.Size(144, 48)
        Me.gpbSettings.Location = New System.Drawing.Point(6, 188)
        Me.gpbSettings.Size = New System.Drawing.Size(390, 76)
        Me.dgveTouch_parameters.Location = New System.Drawing.Point(6, 270)
        Me.dgveTouch_parameters.Size = New System.Drawing.Size(840, 300)
        Me.lblSF2_time.Location = New System.Drawing.Point(6, 576)
        Me.lblSF2_time.Size = New System.Drawing.Size(120, 24)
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
        Me.gpbProxy_settings.Controls.Add(Me.btnProxy_settings_save)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_expect100continue)
        Me.cbxProxy_settings_on_off.Location = New System.Drawing.Point(6, 20)
        Me.cbxProxy_settings_on_off.Size = New System.Drawing.Size(204, 26)
        Me.cbxProxy_settings_on_off.Text = "Proxy settings on off"
        Me.lblProxy_settings_on_off.Location = New System.Drawing.Point(216, 20)
        Me.lblProxy_settings_on_off.Size = New System.Drawing.Size(120, 24)
        Me.txtProxy_settings_port.Location = New System.Drawing.Point(342, 20)
        Me.txtProxy_settings_port.Size = New System.Drawing.Size(220, 26)
        Me.lblProxy_settings_port.Location = New System.Drawing.Point(568, 20)
        Me.lblProxy_settings_port.Size = New System.Drawing.Size(120, 24)
        Me.txtProxy_settings_domain.Location = New System.Drawing.Point(6, 52)
        Me.txtProxy_settings_domain.Size = New System.Drawing.Size(220, 26)
        Me.lblProxy_settings_domain.Location = New System.Drawing.Point(232, 52)
        Me.lblProxy_settings_domain.Size = New System.Drawing.Size(120, 24)
        Me.txtProxy_settings_IP_address.Location = New System.Drawing.Point(358, 52)
        Me.txtProxy_settings_IP_address.Size = New System.Drawing.Size(220, 26)
        Me.lblProxy_settings_IP_address.Location = New System.Drawing.Point(584, 52)
        Me.lblProxy_settings_IP_address.Size = New System.Drawing.Size(120, 24)
        Me.txtProxy_settings_password.Location = New System.Drawing.Point(6, 84)
        Me.txtProxy_settings_password.Size = New System.Drawing.Size(220, 26)
        Me.lblProxy_settings_password.Location = New System.Drawing.Point(232, 84)
        Me.lblProxy_settings_password.Size = New System.Drawing.Size(120, 24)
        Me.txtProxy_settings_user.Location = New System.Drawing.Point(358, 84)
        Me.txtProxy_settings_user.Size = New System.Drawing.Size(220, 26)
        Me.lblProxy_settings_user.Location = New System.Drawing.Point(584, 84)
        Me.lblProxy_settings_user.Size = New System.Drawing.Size(120, 24)
        Me.btnProxy_settings_save.Location = New System.Drawing.Point(6, 116)
        Me.btnProxy_settings_save.Size = New System.Drawing.Size(168, 48)
        Me.cbxProxy_settings_expect100continue.Location = New System.Drawing.Point(180, 116)
        Me.cbxProxy_settings_expect100continue.Size = New System.Drawing.Size(292, 26)
        Me.cbxProxy_settings_expect100continue.Text = "Proxy settings expect100continue"
        Me.lblProxy_settings_expect100continue.Location = New System.Drawing.Point(478, 116)
        Me.lblProxy_settings_expect100continue.Size = New System.Drawing.Size(120, 24)
        Me.gpbSettings.Controls.Add(Me.gpbSettings_download)
        Me.gpbSettings.Controls.Add(Me.gpbSettings_startfile)
        Me.gpbSettings.Controls.Add(Me.gpbSettings_login)
        Me.gpbSettings_download.Location = New System.Drawing.Point(6, 20)
        Me.gpbSettings_download.Size = New System.Drawing.Size(120, 44)
        Me.gpbSettings_startfile.Location = New System.Drawing.Point(132, 20)
        Me.gpbSettings_startfile.Size = New System.Drawing.Size(120, 44)
        Me.gpbSettings_login.Location = New System.Drawing.Point(258, 20)
        Me.gpbSettings_login.Size = New System.Drawing.Size(120, 44)
        Me.tabpPrint.AutoScroll = True
        Me.tabpPrint.Controls.Add(Me.gpbPrint)
        Me.tabpPrint.Controls.Add(Me.picPrints)
        Me.tabpPrint.Controls.Add(Me.lblPrint)
        Me.tabpPrint.Controls.Add(Me.btnRed_card_print)
        Me.tabpPrint.Controls.Add(Me.btnGreen_card_print)
        Me.tabpPrint.Controls.Add(Me.btnOp_card_print)
        Me.tabpPrint.Controls.Add(Me.lblSF2_details)
        Me.tabpPrint.Controls.Add(Me.btnPrintAllDocuments)
        Me.tabpPrint.Controls.Add(Me.btnPrintMarkedDocument)
        Me.tabpPrint.Controls.Add(Me.btnOp_card_print_all)
        Me.tabpPrint.Controls.Add(Me.btnChange_printer_tab_green)
        Me.tabpPrint.Controls.Add(Me.btnChange_printer_tab_red)
        Me.gpbPrint.Location = New System.Drawing.Point(6, 6)
        Me.gpbPrint.Size = New System.Drawing.Size(288, 80)
        Me.picPrints.Location = New System.Drawing.Point(300, 6)
        Me.picPrints.Size = New System.Drawing.Size(32, 32)
        Me.lblPrint.Location = New System.Drawing.Point(338, 6)
        Me.lblPrint.Size = New System.Drawing.Size(120, 24)
        Me.btnRed_card_print.Location = New System.Drawing.Point(464, 6)
        Me.btnRed_card_print.Size = New System.Drawing.Size(128, 48)
        Me.btnGreen_card_print.Location = New System.Drawing.Point(598, 6)
        Me.btnGreen_card_print.Size = New System.Drawing.Size(144, 48)
        Me.btnOp_card_print.Location = New System.Drawing.Point(748, 6)
        Me.btnOp_card_print.Size = New System.Drawing.Size(120, 48)
        Me.lblSF2_details.Location = New System.Drawing.Point(6, 92)
        Me.lblSF2_details.Size = New System.Drawing.Size(120, 24)
        Me.btnPrintAllDocuments.Location = New System.Drawing.Point(132, 92)
        Me.btnPrintAllDocuments.Size = New System.Drawing.Size(152, 48)
        Me.btnPrintMarkedDocument.Location = New System.Drawing.Point(290, 92)
        Me.btnPrintMarkedDocument.Size = New System.Drawing.Size(168, 48)
        Me.btnOp_card_print_all.Location = New System.Drawing.Point(464, 92)
        Me.btnOp_card_print_all.Size = New System.Drawing.Size(152, 48)
        Me.btnChange_printer_tab_green.Location = New System.Drawing.Point(622, 92)
        Me.btnChange_printer_tab_green.Size = New System.Drawing.Size(208, 48)
        Me.btnChange_printer_tab_red.Location = New System.Drawing.Point(6, 146)
        Me.btnChange_printer_tab_red.Size = New System.Drawing.Size(192, 48)
        Me.gpbPrint.Controls.Add(Me.gpbPrint_list_head)
        Me.gpbPrint.Controls.Add(Me.btnPrint_SF90_pallet_flag)
        Me.gpbPrint_list_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbPrint_list_head.Size = New System.Drawing.Size(120, 44)
        Me.btnPrint_SF90_pallet_flag.Location = New System.Drawing.Point(132, 20)
        Me.btnPrint_SF90_pallet_flag.Size = New System.Drawing.Size(144, 48)
        Me.tabpOverview.AutoScroll = True
        Me.tabpOverview.Controls.Add(Me.btnOverview_scroll_last)
        Me.tabpOverview.Controls.Add(Me.btnOverview_scroll_first)
        Me.tabpOverview.Controls.Add(Me.btnOverview_scroll_down)
        Me.tabpOverview.Controls.Add(Me.btnOverview_scroll_up)
        Me.tabpOverview.Controls.Add(Me.btnOverview_all_runnings_orders_cancel)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_1)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_2)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_3)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_4)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_5)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_6)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_7)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_8)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_9)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_10)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_11)
        Me.tabpOverview.Controls.Add(Me.tlpOverview_row_12)
        Me.tabpOverview.Controls.Add(Me.gpbOverview_head)
        Me.tabpOverview.Controls.Add(Me.btnOverview_select_machine)
        Me.tabpOverview.Controls.Add(Me.btnOverview_cat)
        Me.tabpOverview.Controls.Add(Me.btnOverview_zone)
        Me.tabpOverview.Controls.Add(Me.btnOverview_new)
        Me.tabpOverview.Controls.Add(Me.btnOverview_dep)
        Me.tabpOverview.Controls.Add(Me.dep_head_panel)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel1)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel2)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel3)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel4)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel5)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel6)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel7)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel8)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel9)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel10)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel11)
        Me.tabpOverview.Controls.Add(Me.dep_ov_panel12)
        Me.tabpOverview.Controls.Add(Me.imgStatus1)
        Me.tabpOverview.Controls.Add(Me.imgStatus2)
        Me.tabpOverview.Controls.Add(Me.imgStatus3)
        Me.tabpOverview.Controls.Add(Me.imgStatus4)
        Me.tabpOverview.Controls.Add(Me.imgStatus5)
        Me.tabpOverview.Controls.Add(Me.imgStatus6)
        Me.tabpOverview.Controls.Add(Me.imgStatus7)
        Me.tabpOverview.Controls.Add(Me.imgStatus8)
        Me.tabpOverview.Controls.Add(Me.imgStatus9)
        Me.tabpOverview.Controls.Add(Me.imgStatus10)
        Me.tabpOverview.Controls.Add(Me.imgStatus11)
        Me.tabpOverview.Controls.Add(Me.imgStatus12)
        Me.tabpOverview.Controls.Add(Me.imgC_time1)
        Me.tabpOverview.Controls.Add(Me.imgC_time2)
        Me.tabpOverview.Controls.Add(Me.imgC_time3)
        Me.tabpOverview.Controls.Add(Me.imgC_time4)
        Me.tabpOverview.Controls.Add(Me.imgC_time5)
        Me.tabpOverview.Controls.Add(Me.imgC_time6)
        Me.tabpOverview.Controls.Add(Me.imgC_time7)
        Me.tabpOverview.Controls.Add(Me.imgC_time8)
        Me.tabpOverview.Controls.Add(Me.imgC_time9)
        Me.tabpOverview.Controls.Add(Me.imgC_time10)
        Me.tabpOverview.Controls.Add(Me.imgC_time11)
        Me.tabpOverview.Controls.Add(Me.imgC_time12)
        Me.btnOverview_scroll_last.Location = New System.Drawing.Point(6, 6)
        Me.btnOverview_scroll_last.Size = New System.Drawing.Size(104, 48)
        Me.btnOverview_scroll_last.Text = "Scroll last"
        Me.btnOverview_scroll_first.Location = New System.Drawing.Point(116, 6)
        Me.btnOverview_scroll_first.Size = New System.Drawing.Size(112, 48)
        Me.btnOverview_scroll_first.Text = "Scroll first"
        Me.btnOverview_scroll_down.Location = New System.Drawing.Point(234, 6)
        Me.btnOverview_scroll_down.Size = New System.Drawing.Size(104, 48)
        Me.btnOverview_scroll_down.Text = "Scroll down"
        Me.btnOverview_scroll_up.Location = New System.Drawing.Point(344, 6)
        Me.btnOverview_scroll_up.Size = New System.Drawing.Size(90, 48)
        Me.btnOverview_scroll_up.Text = "Scroll up"
        Me.btnOverview_all_runnings_orders_cancel.Location = New System.Drawing.Point(440, 6)
        Me.btnOverview_all_runnings_orders_cancel.Size = New System.Drawing.Size(224, 48)
        Me.btnOverview_all_runnings_orders_cancel.Text = "All runnings orders cancel"
        Me.tlpOverview_row_1.Location = New System.Drawing.Point(6, 60)
        Me.tlpOverview_row_1.Size = New System.Drawing.Size(204, 54)
        Me.tlpOverview_row_2.Location = New System.Drawing.Point(6, 120)
        Me.tlpOverview_row_2.Size = New System.Drawing.Size(204, 54)
        Me.tlpOverview_row_3.Location = New System.Drawing.Point(6, 180)
        Me.tlpOverview_row_3.Size = New System.Drawing.Size(204, 54)
        Me.tlpOverview_row_4.Location = New System.Drawing.Point(6, 240)
        Me.tlpOverview_row_4.Size = New System.Drawing.Size(78, 30)
        Me.tlpOverview_row_5.Location = New System.Drawing.Point(6, 276)
        Me.tlpOverview_row_5.Size = New System.Drawing.Size(78, 30)
        Me.tlpOverview_row_6.Location = New System.Drawing.Point(6, 312)
        Me.tlpOverview_row_6.Size = New System.Drawing.Size(78, 30)
        Me.tlpOverview_row_7.Location = New System.Drawing.Point(6, 348)
        Me.tlpOverview_row_7.Size = New System.Drawing.Size(40, 30)
        Me.tlpOverview_row_8.Location = New System.Drawing.Point(52, 348)
        Me.tlpOverview_row_8.Size = New System.Drawing.Size(40, 30)
        Me.tlpOverview_row_9.Location = New System.Drawing.Point(98, 348)
        Me.tlpOverview_row_9.Size = New System.Drawing.Size(40, 30)
        Me.tlpOverview_row_10.Location = New System.Drawing.Point(144, 348)
        Me.tlpOverview_row_10.Size = New System.Drawing.Size(40, 30)
        Me.tlpOverview_row_11.Location = New System.Drawing.Point(190, 348)
        Me.tlpOverview_row_11.Size = New System.Drawing.Size(40, 30)
        Me.tlpOverview_row_12.Location = New System.Drawing.Point(236, 348)
        Me.tlpOverview_row_12.Size = New System.Drawing.Size(40, 30)
        Me.gpbOverview_head.Location = New System.Drawing.Point(282, 348)
        Me.gpbOverview_head.Size = New System.Drawing.Size(176, 64)
        Me.btnOverview_select_machine.Location = New System.Drawing.Point(464, 348)
        Me.btnOverview_select_machine.Size = New System.Drawing.Size(128, 48)
        Me.btnOverview_select_machine.Text = "Select machine"
        Me.btnOverview_cat.Location = New System.Drawing.Point(598, 348)
        Me.btnOverview_cat.Size = New System.Drawing.Size(90, 48)
        Me.btnOverview_zone.Location = New System.Drawing.Point(694, 348)
        Me.btnOverview_zone.Size = New System.Drawing.Size(90, 48)
        Me.btnOverview_new.Location = New System.Drawing.Point(6, 418)
        Me.btnOverview_new.Size = New System.Drawing.Size(90, 48)
        Me.btnOverview_new.Text = "New"
        Me.btnOverview_dep.Location = New System.Drawing.Point(102, 418)
        Me.btnOverview_dep.Size = New System.Drawing.Size(90, 48)
        Me.dep_head_panel.Location = New System.Drawing.Point(198, 418)
        Me.dep_head_panel.Size = New System.Drawing.Size(24, 24)
        Me.dep_ov_panel1.Location = New System.Drawing.Point(6, 472)
        Me.dep_ov_panel1.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel2.Location = New System.Drawing.Point(6, 520)
        Me.dep_ov_panel2.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel3.Location = New System.Drawing.Point(6, 568)
        Me.dep_ov_panel3.Size = New System.Drawing.Size(90, 42)
        Me.dep_ov_panel4.Location = New System.Drawing.Point(6, 616)
        Me.dep_ov_panel4.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel5.Location = New System.Drawing.Point(6, 664)
        Me.dep_ov_panel5.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel6.Location = New System.Drawing.Point(6, 712)
        Me.dep_ov_panel6.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel7.Location = New System.Drawing.Point(6, 760)
        Me.dep_ov_panel7.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel8.Location = New System.Drawing.Point(6, 808)
        Me.dep_ov_panel8.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel9.Location = New System.Drawing.Point(6, 856)
        Me.dep_ov_panel9.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel10.Location = New System.Drawing.Point(6, 904)
        Me.dep_ov_panel10.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel11.Location = New System.Drawing.Point(6, 952)
        Me.dep_ov_panel11.Size = New System.Drawing.Size(168, 42)
        Me.dep_ov_panel12.Location = New System.Drawing.Point(6, 1000)
        Me.dep_ov_panel12.Size = New System.Drawing.Size(168, 42)
        Me.imgStatus1.Location = New System.Drawing.Point(6, 1048)
        Me.imgStatus1.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus2.Location = New System.Drawing.Point(36, 1048)
        Me.imgStatus2.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus3.Location = New System.Drawing.Point(66, 1048)
        Me.imgStatus3.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus4.Location = New System.Drawing.Point(96, 1048)
        Me.imgStatus4.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus5.Location = New System.Drawing.Point(126, 1048)
        Me.imgStatus5.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus6.Location = New System.Drawing.Point(156, 1048)
        Me.imgStatus6.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus7.Location = New System.Drawing.Point(186, 1048)
        Me.imgStatus7.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus8.Location = New System.Drawing.Point(216, 1048)
        Me.imgStatus8.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus9.Location = New System.Drawing.Point(246, 1048)
        Me.imgStatus9.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus10.Location = New System.Drawing.Point(276, 1048)
        Me.imgStatus10.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus11.Location = New System.Drawing.Point(306, 1048)
        Me.imgStatus11.Size = New System.Drawing.Size(24, 24)
        Me.imgStatus12.Location = New System.Drawing.Point(336, 1048)
        Me.imgStatus12.Size = New System.Drawing.Size(24, 24)
        Me.imgC_time1.Location = New System.Drawing.Point(6, 1078)
        Me.imgC_time1.Size = New System.Drawing.Size(530, 42)
        Me.imgC_time2.Location = New System.Drawing.Point(6, 1126)
        Me.imgC_time2.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time3.Location = New System.Drawing.Point(6, 1174)
        Me.imgC_time3.Size = New System.Drawing.Size(530, 42)
        Me.imgC_time4.Location = New System.Drawing.Point(6, 1222)
        Me.imgC_time4.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time5.Location = New System.Drawing.Point(6, 1270)
        Me.imgC_time5.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time6.Location = New System.Drawing.Point(6, 1318)
        Me.imgC_time6.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time7.Location = New System.Drawing.Point(6, 1366)
        Me.imgC_time7.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time8.Location = New System.Drawing.Point(6, 1414)
        Me.imgC_time8.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time9.Location = New System.Drawing.Point(6, 1462)
        Me.imgC_time9.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time10.Location = New System.Drawing.Point(6, 1510)
        Me.imgC_time10.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time11.Location = New System.Drawing.Point(6, 1558)
        Me.imgC_time11.Size = New System.Drawing.Size(452, 42)
        Me.imgC_time12.Location = New System.Drawing.Point(6, 1606)
        Me.imgC_time12.Size = New System.Drawing.Size(452, 42)
        Me.tlpOverview_row_1.Controls.Add(Me.btnOverview_1, 0, 0)
        Me.tlpOverview_row_1.Controls.Add(Me.lblOverview_head1, 1, 0)
        Me.tlpOverview_row_1.ColumnCount = 3
        Me.tlpOverview_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_1.RowCount = 1
        Me.tlpOverview_row_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.btnOverview_1.Size = New System.Drawing.Size(120, 48)
        Me.btnOverview_1.Text = "btnOverview_1"
        Me.lblOverview_head1.Size = New System.Drawing.Size(72, 24)
        Me.tlpOverview_row_2.Controls.Add(Me.btnOverview_2, 0, 0)
        Me.tlpOverview_row_2.Controls.Add(Me.lblOverview_head2, 1, 0)
        Me.tlpOverview_row_2.ColumnCount = 3
        Me.tlpOverview_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_2.RowCount = 1
        Me.tlpOverview_row_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.btnOverview_2.Size = New System.Drawing.Size(120, 48)
        Me.btnOverview_2.Text = "btnOverview_2"
        Me.lblOverview_head2.Size = New System.Drawing.Size(72, 24)
        Me.tlpOverview_row_3.Controls.Add(Me.btnOverview_3, 0, 0)
        Me.tlpOverview_row_3.Controls.Add(Me.lblOverview_head3, 1, 0)
        Me.tlpOverview_row_3.ColumnCount = 3
        Me.tlpOverview_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_3.RowCount = 1
        Me.tlpOverview_row_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.btnOverview_3.Size = New System.Drawing.Size(120, 48)
        Me.btnOverview_3.Text = "btnOverview_3"
        Me.lblOverview_head3.Size = New System.Drawing.Size(72, 24)
        Me.tlpOverview_row_4.Controls.Add(Me.lblOverview_head4, 0, 0)
        Me.tlpOverview_row_4.ColumnCount = 3
        Me.tlpOverview_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_4.RowCount = 1
        Me.tlpOverview_row_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblOverview_head4.Size = New System.Drawing.Size(72, 24)
        Me.tlpOverview_row_5.Controls.Add(Me.lblOverview_head5, 0, 0)
        Me.tlpOverview_row_5.ColumnCount = 3
        Me.tlpOverview_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_5.RowCount = 1
        Me.tlpOverview_row_5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblOverview_head5.Size = New System.Drawing.Size(72, 24)
        Me.tlpOverview_row_6.Controls.Add(Me.lblOverview_head6, 0, 0)
        Me.tlpOverview_row_6.ColumnCount = 3
        Me.tlpOverview_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_6.RowCount = 1
        Me.tlpOverview_row_6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.lblOverview_head6.Size = New System.Drawing.Size(72, 24)
        Me.tlpOverview_row_7.ColumnCount = 3
        Me.tlpOverview_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_7.RowCount = 1
        Me.tlpOverview_row_7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_8.ColumnCount = 3
        Me.tlpOverview_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_8.RowCount = 1
        Me.tlpOverview_row_8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_9.ColumnCount = 3
        Me.tlpOverview_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_9.RowCount = 1
        Me.tlpOverview_row_9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_10.ColumnCount = 3
        Me.tlpOverview_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_10.RowCount = 1
        Me.tlpOverview_row_10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_11.ColumnCount = 3
        Me.tlpOverview_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_11.RowCount = 1
        Me.tlpOverview_row_11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_12.ColumnCount = 3
        Me.tlpOverview_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpOverview_row_12.RowCount = 1
        Me.tlpOverview_row_12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.gpbOverview_head.Controls.Add(Me.picOverview)
        Me.gpbOverview_head.Controls.Add(Me.lblOverview)
        Me.picOverview.Location = New System.Drawing.Point(6, 20)
        Me.picOverview.Size = New System.Drawing.Size(32, 32)
        Me.lblOverview.Location = New System.Drawing.Point(44, 20)
        Me.lblOverview.Size = New System.Drawing.Size(120, 24)
        Me.dep_ov_panel1.Controls.Add(Me.lblStop_time1)
        Me.dep_ov_panel1.Controls.Add(Me.lblC_time1)
        Me.lblStop_time1.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time1.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time1.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time1.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel2.Controls.Add(Me.lblStop_time2)
        Me.dep_ov_panel2.Controls.Add(Me.lblC_time2)
        Me.lblStop_time2.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time2.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time2.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel3.Controls.Add(Me.lblStop_time3)
        Me.lblStop_time3.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time3.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel4.Controls.Add(Me.lblStop_time4)
        Me.dep_ov_panel4.Controls.Add(Me.lblC_time4)
        Me.lblStop_time4.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time4.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time4.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time4.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel5.Controls.Add(Me.lblStop_time5)
        Me.dep_ov_panel5.Controls.Add(Me.lblC_time5)
        Me.lblStop_time5.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time5.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time5.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time5.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel6.Controls.Add(Me.lblStop_time6)
        Me.dep_ov_panel6.Controls.Add(Me.lblC_time6)
        Me.lblStop_time6.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time6.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time6.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time6.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel7.Controls.Add(Me.lblStop_time7)
        Me.dep_ov_panel7.Controls.Add(Me.lblC_time7)
        Me.lblStop_time7.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time7.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time7.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time7.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel8.Controls.Add(Me.lblStop_time8)
        Me.dep_ov_panel8.Controls.Add(Me.lblC_time8)
        Me.lblStop_time8.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time8.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time8.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time8.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel9.Controls.Add(Me.lblStop_time9)
        Me.dep_ov_panel9.Controls.Add(Me.lblC_time9)
        Me.lblStop_time9.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time9.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time9.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time9.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel10.Controls.Add(Me.lblStop_time10)
        Me.dep_ov_panel10.Controls.Add(Me.lblC_time10)
        Me.lblStop_time10.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time10.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time10.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time10.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel11.Controls.Add(Me.lblStop_time11)
        Me.dep_ov_panel11.Controls.Add(Me.lblC_time11)
        Me.lblStop_time11.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time11.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time11.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time11.Size = New System.Drawing.Size(72, 24)
        Me.dep_ov_panel12.Controls.Add(Me.lblStop_time12)
        Me.dep_ov_panel12.Controls.Add(Me.lblC_time12)
        Me.lblStop_time12.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_time12.Size = New System.Drawing.Size(72, 24)
        Me.lblC_time12.Location = New System.Drawing.Point(84, 6)
        Me.lblC_time12.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time1.Controls.Add(Me.lblStop_reason1)
        Me.imgC_time1.Controls.Add(Me.cycles1)
        Me.imgC_time1.Controls.Add(Me.lblMachine_percent1)
        Me.imgC_time1.Controls.Add(Me.percent_bar1)
        Me.imgC_time1.Controls.Add(Me.lblMachine1)
        Me.lblStop_reason1.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason1.Size = New System.Drawing.Size(72, 24)
        Me.cycles1.Location = New System.Drawing.Point(84, 6)
        Me.cycles1.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent1.Location = New System.Drawing.Point(162, 6)
        Me.lblMachine_percent1.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar1.Location = New System.Drawing.Point(240, 6)
        Me.percent_bar1.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine1.Location = New System.Drawing.Point(446, 6)
        Me.lblMachine1.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time2.Controls.Add(Me.lblStop_reason2)
        Me.imgC_time2.Controls.Add(Me.lblMachine_percent2)
        Me.imgC_time2.Controls.Add(Me.percent_bar2)
        Me.imgC_time2.Controls.Add(Me.lblMachine2)
        Me.lblStop_reason2.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason2.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent2.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent2.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar2.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar2.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine2.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine2.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time3.Controls.Add(Me.lblC_time3)
        Me.imgC_time3.Controls.Add(Me.lblStop_reason3)
        Me.imgC_time3.Controls.Add(Me.lblMachine_percent3)
        Me.imgC_time3.Controls.Add(Me.percent_bar3)
        Me.imgC_time3.Controls.Add(Me.lblMachine3)
        Me.lblC_time3.Location = New System.Drawing.Point(6, 6)
        Me.lblC_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblStop_reason3.Location = New System.Drawing.Point(84, 6)
        Me.lblStop_reason3.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent3.Location = New System.Drawing.Point(162, 6)
        Me.lblMachine_percent3.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar3.Location = New System.Drawing.Point(240, 6)
        Me.percent_bar3.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine3.Location = New System.Drawing.Point(446, 6)
        Me.lblMachine3.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time4.Controls.Add(Me.lblStop_reason4)
        Me.imgC_time4.Controls.Add(Me.lblMachine_percent4)
        Me.imgC_time4.Controls.Add(Me.percent_bar4)
        Me.imgC_time4.Controls.Add(Me.lblMachine4)
        Me.lblStop_reason4.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason4.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent4.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent4.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar4.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar4.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine4.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine4.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time5.Controls.Add(Me.lblStop_reason5)
        Me.imgC_time5.Controls.Add(Me.lblMachine_percent5)
        Me.imgC_time5.Controls.Add(Me.percent_bar5)
        Me.imgC_time5.Controls.Add(Me.lblMachine5)
        Me.lblStop_reason5.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason5.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent5.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent5.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar5.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar5.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine5.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine5.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time6.Controls.Add(Me.lblStop_reason6)
        Me.imgC_time6.Controls.Add(Me.lblMachine_percent6)
        Me.imgC_time6.Controls.Add(Me.percent_bar6)
        Me.imgC_time6.Controls.Add(Me.lblMachine6)
        Me.lblStop_reason6.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason6.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent6.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent6.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar6.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar6.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine6.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine6.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time7.Controls.Add(Me.lblStop_reason7)
        Me.imgC_time7.Controls.Add(Me.lblMachine_percent7)
        Me.imgC_time7.Controls.Add(Me.percent_bar7)
        Me.imgC_time7.Controls.Add(Me.lblMachine7)
        Me.lblStop_reason7.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason7.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent7.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent7.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar7.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar7.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine7.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine7.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time8.Controls.Add(Me.lblStop_reason8)
        Me.imgC_time8.Controls.Add(Me.lblMachine_percent8)
        Me.imgC_time8.Controls.Add(Me.percent_bar8)
        Me.imgC_time8.Controls.Add(Me.lblMachine8)
        Me.lblStop_reason8.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason8.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent8.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent8.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar8.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar8.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine8.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine8.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time9.Controls.Add(Me.lblStop_reason9)
        Me.imgC_time9.Controls.Add(Me.lblMachine_percent9)
        Me.imgC_time9.Controls.Add(Me.percent_bar9)
        Me.imgC_time9.Controls.Add(Me.lblMachine9)
        Me.lblStop_reason9.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason9.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent9.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent9.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar9.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar9.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine9.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine9.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time10.Controls.Add(Me.lblStop_reason10)
        Me.imgC_time10.Controls.Add(Me.lblMachine_percent10)
        Me.imgC_time10.Controls.Add(Me.percent_bar10)
        Me.imgC_time10.Controls.Add(Me.lblMachine10)
        Me.lblStop_reason10.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason10.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent10.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent10.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar10.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar10.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine10.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine10.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time11.Controls.Add(Me.lblStop_reason11)
        Me.imgC_time11.Controls.Add(Me.lblMachine_percent11)
        Me.imgC_time11.Controls.Add(Me.percent_bar11)
        Me.imgC_time11.Controls.Add(Me.lblMachine11)
        Me.lblStop_reason11.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason11.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent11.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent11.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar11.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar11.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine11.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine11.Size = New System.Drawing.Size(72, 24)
        Me.imgC_time12.Controls.Add(Me.lblStop_reason12)
        Me.imgC_time12.Controls.Add(Me.lblMachine_percent12)
        Me.imgC_time12.Controls.Add(Me.percent_bar12)
        Me.imgC_time12.Controls.Add(Me.lblMachine12)
        Me.lblStop_reason12.Location = New System.Drawing.Point(6, 6)
        Me.lblStop_reason12.Size = New System.Drawing.Size(72, 24)
        Me.lblMachine_percent12.Location = New System.Drawing.Point(84, 6)
        Me.lblMachine_percent12.Size = New System.Drawing.Size(72, 24)
        Me.percent_bar12.Location = New System.Drawing.Point(162, 6)
        Me.percent_bar12.Size = New System.Drawing.Size(200, 20)
        Me.lblMachine12.Location = New System.Drawing.Point(368, 6)
        Me.lblMachine12.Size = New System.Drawing.Size(72, 24)
        Me.tabpActivities.AutoScroll = True
        Me.tabpActivities.Controls.Add(Me.act_panel1)
        Me.tabpActivities.Controls.Add(Me.act_panel2)
        Me.tabpActivities.Controls.Add(Me.act_panel3)
        Me.tabpActivities.Controls.Add(Me.act_panel4)
        Me.tabpActivities.Controls.Add(Me.act_panel5)
        Me.tabpActivities.Controls.Add(Me.act_panel6)
        Me.tabpActivities.Controls.Add(Me.act_panel7)
        Me.tabpActivities.Controls.Add(Me.act_panel8)
        Me.tabpActivities.Controls.Add(Me.act_panel9)
        Me.tabpActivities.Controls.Add(Me.act_panel10)
        Me.tabpActivities.Controls.Add(Me.act_panel11)
        Me.tabpActivities.Controls.Add(Me.act_panel12)
        Me.tabpActivities.Controls.Add(Me.imgAct_status1)
        Me.tabpActivities.Controls.Add(Me.imgAct_status2)
        Me.tabpActivities.Controls.Add(Me.imgAct_status3)
        Me.tabpActivities.Controls.Add(Me.imgAct_status4)
        Me.tabpActivities.Controls.Add(Me.imgAct_status5)
        Me.tabpActivities.Controls.Add(Me.imgAct_status6)
        Me.tabpActivities.Controls.Add(Me.imgAct_status7)
        Me.tabpActivities.Controls.Add(Me.imgAct_status8)
        Me.tabpActivities.Controls.Add(Me.imgAct_status9)
        Me.tabpActivities.Controls.Add(Me.imgAct_status10)
        Me.tabpActivities.Controls.Add(Me.imgAct_status11)
        Me.tabpActivities.Controls.Add(Me.imgAct_status12)
        Me.tabpActivities.Controls.Add(Me.gpbActivities_head)
        Me.tabpActivities.Controls.Add(Me.btnActivities_1)
        Me.tabpActivities.Controls.Add(Me.btnActivities_2)
        Me.tabpActivities.Controls.Add(Me.btnActivities_3)
        Me.tabpActivities.Controls.Add(Me.btnActivities_4)
        Me.tabpActivities.Controls.Add(Me.btnActivities_5)
        Me.tabpActivities.Controls.Add(Me.btnAct_cat)
        Me.tabpActivities.Controls.Add(Me.btnAct_zone)
        Me.tabpActivities.Controls.Add(Me.btnAct_dep)
        Me.tabpActivities.Controls.Add(Me.pnlActivites_head)
        Me.tabpActivities.Controls.Add(Me.lblActivities_head1)
        Me.tabpActivities.Controls.Add(Me.lblActivities_head2)
        Me.tabpActivities.Controls.Add(Me.lblActivities_head3)
        Me.tabpActivities.Controls.Add(Me.lblActivities_head7)
        Me.tabpActivities.Controls.Add(Me.lblTime_for_check)
        Me.act_panel1.Location = New System.Drawing.Point(6, 6)
        Me.act_panel1.Size = New System.Drawing.Size(480, 42)
        Me.act_panel2.Location = New System.Drawing.Point(6, 54)
        Me.act_panel2.Size = New System.Drawing.Size(480, 42)
        Me.act_panel3.Location = New System.Drawing.Point(6, 102)
        Me.act_panel3.Size = New System.Drawing.Size(480, 42)
        Me.act_panel4.Location = New System.Drawing.Point(6, 150)
        Me.act_panel4.Size = New System.Drawing.Size(480, 42)
        Me.act_panel5.Location = New System.Drawing.Point(6, 198)
        Me.act_panel5.Size = New System.Drawing.Size(480, 42)
        Me.act_panel6.Location = New System.Drawing.Point(6, 246)
        Me.act_panel6.Size = New System.Drawing.Size(480, 42)
        Me.act_panel7.Location = New System.Drawing.Point(6, 294)
        Me.act_panel7.Size = New System.Drawing.Size(480, 42)
        Me.act_panel8.Location = New System.Drawing.Point(6, 342)
        Me.act_panel8.Size = New System.Drawing.Size(480, 42)
        Me.act_panel9.Location = New System.Drawing.Point(6, 390)
        Me.act_panel9.Size = New System.Drawing.Size(480, 42)
        Me.act_panel10.Location = New System.Drawing.Point(6, 438)
        Me.act_panel10.Size = New System.Drawing.Size(480, 42)
        Me.act_panel11.Location = New System.Drawing.Point(6, 486)
        Me.act_panel11.Size = New System.Drawing.Size(480, 42)
        Me.act_panel12.Location = New System.Drawing.Point(6, 534)
        Me.act_panel12.Size = New System.Drawing.Size(480, 42)
        Me.imgAct_status1.Location = New System.Drawing.Point(6, 582)
        Me.imgAct_status1.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status2.Location = New System.Drawing.Point(36, 582)
        Me.imgAct_status2.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status3.Location = New System.Drawing.Point(66, 582)
        Me.imgAct_status3.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status4.Location = New System.Drawing.Point(96, 582)
        Me.imgAct_status4.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status5.Location = New System.Drawing.Point(126, 582)
        Me.imgAct_status5.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status6.Location = New System.Drawing.Point(156, 582)
        Me.imgAct_status6.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status7.Location = New System.Drawing.Point(186, 582)
        Me.imgAct_status7.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status8.Location = New System.Drawing.Point(216, 582)
        Me.imgAct_status8.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status9.Location = New System.Drawing.Point(246, 582)
        Me.imgAct_status9.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status10.Location = New System.Drawing.Point(276, 582)
        Me.imgAct_status10.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status11.Location = New System.Drawing.Point(306, 582)
        Me.imgAct_status11.Size = New System.Drawing.Size(24, 24)
        Me.imgAct_status12.Location = New System.Drawing.Point(336, 582)
        Me.imgAct_status12.Size = New System.Drawing.Size(24, 24)
        Me.gpbActivities_head.Location = New System.Drawing.Point(366, 582)
        Me.gpbActivities_head.Size = New System.Drawing.Size(176, 64)
        Me.btnActivities_1.Location = New System.Drawing.Point(548, 582)
        Me.btnActivities_1.Size = New System.Drawing.Size(136, 48)
        Me.btnActivities_1.Text = "btnActivities_1"
        Me.btnActivities_2.Location = New System.Drawing.Point(690, 582)
        Me.btnActivities_2.Size = New System.Drawing.Size(136, 48)
        Me.btnActivities_2.Text = "btnActivities_2"
        Me.btnActivities_3.Location = New System.Drawing.Point(6, 652)
        Me.btnActivities_3.Size = New System.Drawing.Size(136, 48)
        Me.btnActivities_3.Text = "btnActivities_3"
        Me.btnActivities_4.Location = New System.Drawing.Point(148, 652)
        Me.btnActivities_4.Size = New System.Drawing.Size(136, 48)
        Me.btnActivities_4.Text = "btnActivities_4"
        Me.btnActivities_5.Location = New System.Drawing.Point(290, 652)
        Me.btnActivities_5.Size = New System.Drawing.Size(136, 48)
        Me.btnActivities_5.Text = "btnActivities_5"
        Me.btnAct_cat.Location = New System.Drawing.Point(432, 652)
        Me.btnAct_cat.Size = New System.Drawing.Size(90, 48)
        Me.btnAct_zone.Location = New System.Drawing.Point(528, 652)
        Me.btnAct_zone.Size = New System.Drawing.Size(90, 48)
        Me.btnAct_dep.Location = New System.Drawing.Point(624, 652)
        Me.btnAct_dep.Size = New System.Drawing.Size(90, 48)
        Me.pnlActivites_head.Location = New System.Drawing.Point(6, 706)
        Me.pnlActivites_head.Size = New System.Drawing.Size(390, 42)
        Me.lblActivities_head1.Location = New System.Drawing.Point(402, 706)
        Me.lblActivities_head1.Size = New System.Drawing.Size(120, 24)
        Me.lblActivities_head2.Location = New System.Drawing.Point(528, 706)
        Me.lblActivities_head2.Size = New System.Drawing.Size(120, 24)
        Me.lblActivities_head3.Location = New System.Drawing.Point(654, 706)
        Me.lblActivities_head3.Size = New System.Drawing.Size(120, 24)
        Me.lblActivities_head7.Location = New System.Drawing.Point(6, 754)
        Me.lblActivities_head7.Size = New System.Drawing.Size(120, 24)
        Me.lblTime_for_check.Location = New System.Drawing.Point(132, 754)
        Me.lblTime_for_check.Size = New System.Drawing.Size(120, 24)
        Me.act_panel1.Controls.Add(Me.lblAct_rest_quantity1)
        Me.act_panel1.Controls.Add(Me.lblAct_planned_quantity1)
        Me.act_panel1.Controls.Add(Me.lblAct_rest_time1)
        Me.act_panel1.Controls.Add(Me.lblAct_machine1)
        Me.act_panel1.Controls.Add(Me.lblAct_time1)
        Me.act_panel1.Controls.Add(Me.lblAct_TO_article1)
        Me.lblAct_rest_quantity1.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity1.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity1.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity1.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time1.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time1.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine1.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine1.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time1.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time1.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article1.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article1.Size = New System.Drawing.Size(72, 24)
        Me.act_panel2.Controls.Add(Me.lblAct_rest_quantity2)
        Me.act_panel2.Controls.Add(Me.lblAct_planned_quantity2)
        Me.act_panel2.Controls.Add(Me.lblAct_rest_time2)
        Me.act_panel2.Controls.Add(Me.lblAct_machine2)
        Me.act_panel2.Controls.Add(Me.lblAct_time2)
        Me.act_panel2.Controls.Add(Me.lblAct_TO_article2)
        Me.lblAct_rest_quantity2.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity2.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity2.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity2.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time2.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine2.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine2.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time2.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article2.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article2.Size = New System.Drawing.Size(72, 24)
        Me.act_panel3.Controls.Add(Me.lblAct_rest_quantity3)
        Me.act_panel3.Controls.Add(Me.lblAct_planned_quantity3)
        Me.act_panel3.Controls.Add(Me.lblAct_rest_time3)
        Me.act_panel3.Controls.Add(Me.lblAct_machine3)
        Me.act_panel3.Controls.Add(Me.lblAct_time3)
        Me.act_panel3.Controls.Add(Me.lblAct_TO_article3)
        Me.lblAct_rest_quantity3.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity3.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity3.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity3.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time3.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine3.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine3.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time3.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article3.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article3.Size = New System.Drawing.Size(72, 24)
        Me.act_panel4.Controls.Add(Me.lblAct_rest_quantity4)
        Me.act_panel4.Controls.Add(Me.lblAct_planned_quantity4)
        Me.act_panel4.Controls.Add(Me.lblAct_rest_time4)
        Me.act_panel4.Controls.Add(Me.lblAct_machine4)
        Me.act_panel4.Controls.Add(Me.lblAct_time4)
        Me.act_panel4.Controls.Add(Me.lblAct_TO_article4)
        Me.lblAct_rest_quantity4.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity4.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity4.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity4.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time4.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time4.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine4.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine4.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time4.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time4.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article4.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article4.Size = New System.Drawing.Size(72, 24)
        Me.act_panel5.Controls.Add(Me.lblAct_rest_quantity5)
        Me.act_panel5.Controls.Add(Me.lblAct_planned_quantity5)
        Me.act_panel5.Controls.Add(Me.lblAct_rest_time5)
        Me.act_panel5.Controls.Add(Me.lblAct_machine5)
        Me.act_panel5.Controls.Add(Me.lblAct_time5)
        Me.act_panel5.Controls.Add(Me.lblAct_TO_article5)
        Me.lblAct_rest_quantity5.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity5.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity5.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity5.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time5.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time5.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine5.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine5.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time5.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time5.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article5.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article5.Size = New System.Drawing.Size(72, 24)
        Me.act_panel6.Controls.Add(Me.lblAct_rest_quantity6)
        Me.act_panel6.Controls.Add(Me.lblAct_planned_quantity6)
        Me.act_panel6.Controls.Add(Me.lblAct_rest_time6)
        Me.act_panel6.Controls.Add(Me.lblAct_machine6)
        Me.act_panel6.Controls.Add(Me.lblAct_time6)
        Me.act_panel6.Controls.Add(Me.lblAct_TO_article6)
        Me.lblAct_rest_quantity6.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity6.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity6.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity6.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time6.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time6.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine6.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine6.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time6.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time6.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article6.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article6.Size = New System.Drawing.Size(72, 24)
        Me.act_panel7.Controls.Add(Me.lblAct_rest_quantity7)
        Me.act_panel7.Controls.Add(Me.lblAct_planned_quantity7)
        Me.act_panel7.Controls.Add(Me.lblAct_rest_time7)
        Me.act_panel7.Controls.Add(Me.lblAct_machine7)
        Me.act_panel7.Controls.Add(Me.lblAct_time7)
        Me.act_panel7.Controls.Add(Me.lblAct_TO_article7)
        Me.lblAct_rest_quantity7.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity7.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity7.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity7.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time7.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time7.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine7.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine7.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time7.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time7.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article7.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article7.Size = New System.Drawing.Size(72, 24)
        Me.act_panel8.Controls.Add(Me.lblAct_rest_quantity8)
        Me.act_panel8.Controls.Add(Me.lblAct_planned_quantity8)
        Me.act_panel8.Controls.Add(Me.lblAct_rest_time8)
        Me.act_panel8.Controls.Add(Me.lblAct_machine8)
        Me.act_panel8.Controls.Add(Me.lblAct_time8)
        Me.act_panel8.Controls.Add(Me.lblAct_TO_article8)
        Me.lblAct_rest_quantity8.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity8.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity8.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity8.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time8.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time8.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine8.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine8.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time8.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time8.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article8.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article8.Size = New System.Drawing.Size(72, 24)
        Me.act_panel9.Controls.Add(Me.lblAct_rest_quantity9)
        Me.act_panel9.Controls.Add(Me.lblAct_planned_quantity9)
        Me.act_panel9.Controls.Add(Me.lblAct_rest_time9)
        Me.act_panel9.Controls.Add(Me.lblAct_machine9)
        Me.act_panel9.Controls.Add(Me.lblAct_time9)
        Me.act_panel9.Controls.Add(Me.lblAct_TO_article9)
        Me.lblAct_rest_quantity9.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity9.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity9.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity9.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time9.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time9.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine9.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine9.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time9.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time9.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article9.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article9.Size = New System.Drawing.Size(72, 24)
        Me.act_panel10.Controls.Add(Me.lblAct_rest_quantity10)
        Me.act_panel10.Controls.Add(Me.lblAct_planned_quantity10)
        Me.act_panel10.Controls.Add(Me.lblAct_rest_time10)
        Me.act_panel10.Controls.Add(Me.lblAct_machine10)
        Me.act_panel10.Controls.Add(Me.lblAct_time10)
        Me.act_panel10.Controls.Add(Me.lblAct_TO_article10)
        Me.lblAct_rest_quantity10.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity10.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity10.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity10.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time10.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time10.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine10.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine10.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time10.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time10.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article10.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article10.Size = New System.Drawing.Size(72, 24)
        Me.act_panel11.Controls.Add(Me.lblAct_rest_quantity11)
        Me.act_panel11.Controls.Add(Me.lblAct_planned_quantity11)
        Me.act_panel11.Controls.Add(Me.lblAct_rest_time11)
        Me.act_panel11.Controls.Add(Me.lblAct_machine11)
        Me.act_panel11.Controls.Add(Me.lblAct_time11)
        Me.act_panel11.Controls.Add(Me.lblAct_TO_article11)
        Me.lblAct_rest_quantity11.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity11.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity11.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity11.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time11.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time11.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine11.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine11.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time11.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time11.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article11.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article11.Size = New System.Drawing.Size(72, 24)
        Me.act_panel12.Controls.Add(Me.lblAct_rest_quantity12)
        Me.act_panel12.Controls.Add(Me.lblAct_planned_quantity12)
        Me.act_panel12.Controls.Add(Me.lblAct_rest_time12)
        Me.act_panel12.Controls.Add(Me.lblAct_machine12)
        Me.act_panel12.Controls.Add(Me.lblAct_time12)
        Me.act_panel12.Controls.Add(Me.lblAct_TO_article12)
        Me.lblAct_rest_quantity12.Location = New System.Drawing.Point(6, 6)
        Me.lblAct_rest_quantity12.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_planned_quantity12.Location = New System.Drawing.Point(84, 6)
        Me.lblAct_planned_quantity12.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_rest_time12.Location = New System.Drawing.Point(162, 6)
        Me.lblAct_rest_time12.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_machine12.Location = New System.Drawing.Point(240, 6)
        Me.lblAct_machine12.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_time12.Location = New System.Drawing.Point(318, 6)
        Me.lblAct_time12.Size = New System.Drawing.Size(72, 24)
        Me.lblAct_TO_article12.Location = New System.Drawing.Point(396, 6)
        Me.lblAct_TO_article12.Size = New System.Drawing.Size(72, 24)
        Me.gpbActivities_head.Controls.Add(Me.picActivities)
        Me.gpbActivities_head.Controls.Add(Me.lblActivities)
        Me.picActivities.Location = New System.Drawing.Point(6, 20)
        Me.picActivities.Size = New System.Drawing.Size(32, 32)
        Me.lblActivities.Location = New System.Drawing.Point(44, 20)
        Me.lblActivities.Size = New System.Drawing.Size(120, 24)
        Me.pnlActivites_head.Controls.Add(Me.lblActivities_head4)
        Me.pnlActivites_head.Controls.Add(Me.lblActivities_head5)
        Me.pnlActivites_head.Controls.Add(Me.lblActivities_head6)
        Me.lblActivities_head4.Location = New System.Drawing.Point(6, 6)
        Me.lblActivities_head4.Size = New System.Drawing.Size(120, 24)
        Me.lblActivities_head5.Location = New System.Drawing.Point(132, 6)
        Me.lblActivities_head5.Size = New System.Drawing.Size(120, 24)
        Me.lblActivities_head6.Location = New System.Drawing.Point(258, 6)
        Me.lblActivities_head6.Size = New System.Drawing.Size(120, 24)
        Me.tabpStatistics_order.AutoScroll = True
        Me.tabpStatistics_order.Controls.Add(Me.gpbStat)
        Me.tabpStatistics_order.Controls.Add(Me.gpbStat2)
        Me.tabpStatistics_order.Controls.Add(Me.gpbStat3)
        Me.tabpStatistics_order.Controls.Add(Me.gpbMachine_eff)
        Me.tabpStatistics_order.Controls.Add(Me.gpbMachine_eff2)
        Me.tabpStatistics_order.Controls.Add(Me.gpbMachine_eff3)
        Me.tabpStatistics_order.Controls.Add(Me.gpbScrap)
        Me.tabpStatistics_order.Controls.Add(Me.gpbScrap2)
        Me.tabpStatistics_order.Controls.Add(Me.gpbScrap3)
        Me.tabpStatistics_order.Controls.Add(Me.gpbTime_per_piece)
        Me.tabpStatistics_order.Controls.Add(Me.gpbTime_per_piece2)
        Me.tabpStatistics_order.Controls.Add(Me.gpbTime_per_piece3)
        Me.tabpStatistics_order.Controls.Add(Me.gpbTAK)
        Me.tabpStatistics_order.Controls.Add(Me.gpbTAK2)
        Me.tabpStatistics_order.Controls.Add(Me.gpbTAK3)
        Me.tabpStatistics_order.Controls.Add(Me.btn100_analysis_1)
        Me.tabpStatistics_order.Controls.Add(Me.btn100_analysis_2)
        Me.tabpStatistics_order.Controls.Add(Me.btn100_analysis_3)
        Me.tabpStatistics_order.Controls.Add(Me.gpbStatistics_historical_order)
        Me.tabpStatistics_order.Controls.Add(Me.btn100_analysis_from_grid)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_last_row)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_first_row)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_down_row)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_up_row)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_last_cell)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_right_cell)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_left_cell)
        Me.tabpStatistics_order.Controls.Add(Me.btnStatistics_order_scroll_first_cell)
        Me.tabpStatistics_order.Controls.Add(Me.gpbStatistics_order_head)
        Me.gpbStat.Location = New System.Drawing.Point(6, 6)
        Me.gpbStat.Size = New System.Drawing.Size(786, 230)
        Me.gpbStat2.Location = New System.Drawing.Point(6, 242)
        Me.gpbStat2.Size = New System.Drawing.Size(872, 140)
        Me.gpbStat3.Location = New System.Drawing.Point(6, 388)
        Me.gpbStat3.Size = New System.Drawing.Size(872, 140)
        Me.gpbMachine_eff.Location = New System.Drawing.Point(6, 534)
        Me.gpbMachine_eff.Size = New System.Drawing.Size(120, 44)
        Me.gpbMachine_eff2.Location = New System.Drawing.Point(132, 534)
        Me.gpbMachine_eff2.Size = New System.Drawing.Size(120, 44)
        Me.gpbMachine_eff3.Location = New System.Drawing.Point(258, 534)
        Me.gpbMachine_eff3.Size = New System.Drawing.Size(120, 44)
        Me.gpbScrap.Location = New System.Drawing.Point(384, 534)
        Me.gpbScrap.Size = New System.Drawing.Size(120, 44)
        Me.gpbScrap2.Location = New System.Drawing.Point(510, 534)
        Me.gpbScrap2.Size = New System.Drawing.Size(120, 44)
        Me.gpbScrap3.Location = New System.Drawing.Point(636, 534)
        Me.gpbScrap3.Size = New System.Drawing.Size(120, 44)
        Me.gpbTime_per_piece.Location = New System.Drawing.Point(6, 584)
        Me.gpbTime_per_piece.Size = New System.Drawing.Size(120, 44)
        Me.gpbTime_per_piece2.Location = New System.Drawing.Point(132, 584)
        Me.gpbTime_per_piece2.Size = New System.Drawing.Size(120, 44)
        Me.gpbTime_per_piece3.Location = New System.Drawing.Point(258, 584)
        Me.gpbTime_per_piece3.Size = New System.Drawing.Size(120, 44)
        Me.gpbTAK.Location = New System.Drawing.Point(384, 584)
        Me.gpbTAK.Size = New System.Drawing.Size(120, 44)
        Me.gpbTAK2.Location = New System.Drawing.Point(510, 584)
        Me.gpbTAK2.Size = New System.Drawing.Size(120, 44)
        Me.gpbTAK3.Location = New System.Drawing.Point(636, 584)
        Me.gpbTAK3.Size = New System.Drawing.Size(120, 44)
        Me.btn100_analysis_1.Location = New System.Drawing.Point(762, 584)
        Me.btn100_analysis_1.Size = New System.Drawing.Size(112, 48)
        Me.btn100_analysis_2.Location = New System.Drawing.Point(6, 638)
        Me.btn100_analysis_2.Size = New System.Drawing.Size(112, 48)
        Me.btn100_analysis_3.Location = New System.Drawing.Point(124, 638)
        Me.btn100_analysis_3.Size = New System.Drawing.Size(112, 48)
        Me.gpbStatistics_historical_order.Location = New System.Drawing.Point(242, 638)
        Me.gpbStatistics_historical_order.Size = New System.Drawing.Size(120, 44)
        Me.btn100_analysis_from_grid.Location = New System.Drawing.Point(368, 638)
        Me.btn100_analysis_from_grid.Size = New System.Drawing.Size(192, 48)
        Me.btnStatistics_order_scroll_last_row.Location = New System.Drawing.Point(566, 638)
        Me.btnStatistics_order_scroll_last_row.Size = New System.Drawing.Size(136, 48)
        Me.btnStatistics_order_scroll_last_row.Text = "Scroll last row"
        Me.btnStatistics_order_scroll_first_row.Location = New System.Drawing.Point(708, 638)
        Me.btnStatistics_order_scroll_first_row.Size = New System.Drawing.Size(144, 48)
        Me.btnStatistics_order_scroll_first_row.Text = "Scroll first row"
        Me.btnStatistics_order_scroll_down_row.Location = New System.Drawing.Point(6, 692)
        Me.btnStatistics_order_scroll_down_row.Size = New System.Drawing.Size(136, 48)
        Me.btnStatistics_order_scroll_down_row.Text = "Scroll down row"
        Me.btnStatistics_order_scroll_up_row.Location = New System.Drawing.Point(148, 692)
        Me.btnStatistics_order_scroll_up_row.Size = New System.Drawing.Size(120, 48)
        Me.btnStatistics_order_scroll_up_row.Text = "Scroll up row"
        Me.btnStatistics_order_scroll_last_cell.Location = New System.Drawing.Point(274, 692)
        Me.btnStatistics_order_scroll_last_cell.Size = New System.Drawing.Size(144, 48)
        Me.btnStatistics_order_scroll_last_cell.Text = "Scroll last cell"
        Me.btnStatistics_order_scroll_right_cell.Location = New System.Drawing.Point(424, 692)
        Me.btnStatistics_order_scroll_right_cell.Size = New System.Drawing.Size(152, 48)
        Me.btnStatistics_order_scroll_right_cell.Text = "Scroll right cell"
        Me.btnStatistics_order_scroll_left_cell.Location = New System.Drawing.Point(582, 692)
        Me.btnStatistics_order_scroll_left_cell.Size = New System.Drawing.Size(144, 48)
        Me.btnStatistics_order_scroll_left_cell.Text = "Scroll left cell"
        Me.btnStatistics_order_scroll_first_cell.Location = New System.Drawing.Point(6, 746)
        Me.btnStatistics_order_scroll_first_cell.Size = New System.Drawing.Size(152, 48)
        Me.btnStatistics_order_scroll_first_cell.Text = "Scroll first cell"
        Me.gpbStatistics_order_head.Location = New System.Drawing.Point(164, 746)
        Me.gpbStatistics_order_head.Size = New System.Drawing.Size(176, 64)
        Me.gpbStat.Controls.Add(Me.lblStat_part_desc)
        Me.gpbStat.Controls.Add(Me.lblStat_part_desc_head)
        Me.gpbStat.Controls.Add(Me.lblStat_planned_quantity)
        Me.gpbStat.Controls.Add(Me.lblStat_planned_quantity_head)
        Me.gpbStat.Controls.Add(Me.lblStat_time_per_piece)
        Me.gpbStat.Controls.Add(Me.lblStat_remaining_quantity)
        Me.gpbStat.Controls.Add(Me.lblStat_remaining_quantity_head)
        Me.gpbStat.Controls.Add(Me.lblStat_scrap_quantity)
        Me.gpbStat.Controls.Add(Me.lblStat_order_scrap_head_qty)
        Me.gpbStat.Controls.Add(Me.lblStat_run_quantity)
        Me.gpbStat.Controls.Add(Me.lblStat_run_quantity_head)
        Me.gpbStat.Controls.Add(Me.lblStat_plan_c_time)
        Me.gpbStat.Controls.Add(Me.lblStat_scrap_quantity_procent)
        Me.gpbStat.Controls.Add(Me.lblStat_start_date)
        Me.gpbStat.Controls.Add(Me.lblStat_start_date_head)
        Me.gpbStat.Controls.Add(Me.lblStat_stop_date)
        Me.gpbStat.Controls.Add(Me.lblStat_stop_date_head)
        Me.gpbStat.Controls.Add(Me.lblStat_quality)
        Me.gpbStat.Controls.Add(Me.lblStat_quality_head)
        Me.gpbStat.Controls.Add(Me.lblStat_speed)
        Me.gpbStat.Controls.Add(Me.lblStat_order_speed_head)
        Me.gpbStat.Controls.Add(Me.lblStat_machine_use)
        Me.gpbStat.Controls.Add(Me.lblStat_order_mach_eff_head)
        Me.gpbStat.Controls.Add(Me.lblStat_order_scrap_head_qty_no)
        Me.gpbStat.Controls.Add(Me.lblStat_order_scrap_head_sep)
        Me.gpbStat.Controls.Add(Me.lblStat_cavities)
        Me.gpbStat.Controls.Add(Me.lblStat_cavities_head)
        Me.gpbStat.Controls.Add(Me.btnStat_process_logg1)
        Me.gpbStat.Controls.Add(Me.btnStat_process_logg_from_grid)
        Me.gpbStat.Controls.Add(Me.lblStat_stop_reason)
        Me.gpbStat.Controls.Add(Me.lblStat_order_orderno)
        Me.gpbStat.Controls.Add(Me.lblStat_order_orderno_head)
        Me.gpbStat.Controls.Add(Me.lblStat_part_no)
        Me.gpbStat.Controls.Add(Me.lblStat_part_no_head)
        Me.lblStat_part_desc.Location = New System.Drawing.Point(6, 20)
        Me.lblStat_part_desc.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_part_desc_head.Location = New System.Drawing.Point(132, 20)
        Me.lblStat_part_desc_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_planned_quantity.Location = New System.Drawing.Point(258, 20)
        Me.lblStat_planned_quantity.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_planned_quantity_head.Location = New System.Drawing.Point(384, 20)
        Me.lblStat_planned_quantity_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_time_per_piece.Location = New System.Drawing.Point(510, 20)
        Me.lblStat_time_per_piece.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_remaining_quantity.Location = New System.Drawing.Point(636, 20)
        Me.lblStat_remaining_quantity.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_remaining_quantity_head.Location = New System.Drawing.Point(6, 50)
        Me.lblStat_remaining_quantity_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_scrap_quantity.Location = New System.Drawing.Point(132, 50)
        Me.lblStat_scrap_quantity.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_scrap_head_qty.Location = New System.Drawing.Point(258, 50)
        Me.lblStat_order_scrap_head_qty.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_run_quantity.Location = New System.Drawing.Point(384, 50)
        Me.lblStat_run_quantity.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_run_quantity_head.Location = New System.Drawing.Point(510, 50)
        Me.lblStat_run_quantity_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_plan_c_time.Location = New System.Drawing.Point(636, 50)
        Me.lblStat_plan_c_time.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_scrap_quantity_procent.Location = New System.Drawing.Point(6, 80)
        Me.lblStat_scrap_quantity_procent.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_start_date.Location = New System.Drawing.Point(132, 80)
        Me.lblStat_start_date.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_start_date_head.Location = New System.Drawing.Point(258, 80)
        Me.lblStat_start_date_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_stop_date.Location = New System.Drawing.Point(384, 80)
        Me.lblStat_stop_date.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_stop_date_head.Location = New System.Drawing.Point(510, 80)
        Me.lblStat_stop_date_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_quality.Location = New System.Drawing.Point(636, 80)
        Me.lblStat_quality.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_quality_head.Location = New System.Drawing.Point(6, 110)
        Me.lblStat_quality_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_speed.Location = New System.Drawing.Point(132, 110)
        Me.lblStat_speed.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_speed_head.Location = New System.Drawing.Point(258, 110)
        Me.lblStat_order_speed_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_machine_use.Location = New System.Drawing.Point(384, 110)
        Me.lblStat_machine_use.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_mach_eff_head.Location = New System.Drawing.Point(510, 110)
        Me.lblStat_order_mach_eff_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_scrap_head_qty_no.Location = New System.Drawing.Point(636, 110)
        Me.lblStat_order_scrap_head_qty_no.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_scrap_head_sep.Location = New System.Drawing.Point(6, 140)
        Me.lblStat_order_scrap_head_sep.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_cavities.Location = New System.Drawing.Point(132, 140)
        Me.lblStat_cavities.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_cavities_head.Location = New System.Drawing.Point(258, 140)
        Me.lblStat_cavities_head.Size = New System.Drawing.Size(120, 24)
        Me.btnStat_process_logg1.Location = New System.Drawing.Point(384, 140)
        Me.btnStat_process_logg1.Size = New System.Drawing.Size(152, 48)
        Me.btnStat_process_logg1.Text = "Stat process logg"
        Me.btnStat_process_logg_from_grid.Location = New System.Drawing.Point(542, 140)
        Me.btnStat_process_logg_from_grid.Size = New System.Drawing.Size(232, 48)
        Me.btnStat_process_logg_from_grid.Text = "Stat process logg from grid"
        Me.lblStat_stop_reason.Location = New System.Drawing.Point(6, 194)
        Me.lblStat_stop_reason.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_orderno.Location = New System.Drawing.Point(132, 194)
        Me.lblStat_order_orderno.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_order_orderno_head.Location = New System.Drawing.Point(258, 194)
        Me.lblStat_order_orderno_head.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_part_no.Location = New System.Drawing.Point(384, 194)
        Me.lblStat_part_no.Size = New System.Drawing.Size(120, 24)
        Me.lblStat_part_no_head.Location = New System.Drawing.Point(510, 194)
        Me.lblStat_part_no_head.Size = New System.Drawing.Size(120, 24)
        Me.gpbStat2.Controls.Add(Me.lblStat_part_desc2)
        Me.gpbStat2.Controls.Add(Me.lblStat_part_desc_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_planned_quantity2)
        Me.gpbStat2.Controls.Add(Me.lblStat_planned_quantity_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_time_per_piece2)
        Me.gpbStat2.Controls.Add(Me.lblStat_remaining_quantity2)
        Me.gpbStat2.Controls.Add(Me.lblStat_remaining_quantity_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_scrap_quantity2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_scrap_head_qty2)
        Me.gpbStat2.Controls.Add(Me.lblStat_run_quantity2)
        Me.gpbStat2.Controls.Add(Me.lblStat_run_quantity_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_plan_c_time2)
        Me.gpbStat2.Controls.Add(Me.lblStat_scrap_quantity_procent2)
        Me.gpbStat2.Controls.Add(Me.lblStat_start_date2)
        Me.gpbStat2.Controls.Add(Me.lblStat_start_date_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_stop_date2)
        Me.gpbStat2.Controls.Add(Me.lblStat_stop_date_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_quality2)
        Me.gpbStat2.Controls.Add(Me.lblStat_quality_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_speed2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_speed_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_machine_use2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_mach_eff_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_scrap_head_qty_no2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_scrap_head_sep2)
        Me.gpbStat2.Controls.Add(Me.lblStat_cavities2)
        Me.gpbStat2.Controls.Add(Me.lblStat_cavities_head2)
        Me.gpbStat2.Controls.Add(Me.btnStat_process_logg2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_orderno2)
        Me.gpbStat2.Controls.Add(Me.lblStat_order_orderno_head2)
        Me.gpbStat2.Controls.Add(Me.lblStat_part_no2)
        Me.gpbStat2.Controls.Add(Me.lblStat_part_no_head2)
        Me.lblStat_part_desc2.Location = New System.Drawing.Point(6, 20)
        Me.lblStat_part_desc2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_part_desc_head2.Location = New System.Drawing.Point(84, 20)
        Me.lblStat_part_desc_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_planned_quantity2.Location = New System.Drawing.Point(162, 20)
        Me.lblStat_planned_quantity2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_planned_quantity_head2.Location = New System.Drawing.Point(240, 20)
        Me.lblStat_planned_quantity_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_time_per_piece2.Location = New System.Drawing.Point(318, 20)
        Me.lblStat_time_per_piece2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_remaining_quantity2.Location = New System.Drawing.Point(396, 20)
        Me.lblStat_remaining_quantity2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_remaining_quantity_head2.Location = New System.Drawing.Point(474, 20)
        Me.lblStat_remaining_quantity_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_scrap_quantity2.Location = New System.Drawing.Point(552, 20)
        Me.lblStat_scrap_quantity2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_scrap_head_qty2.Location = New System.Drawing.Point(630, 20)
        Me.lblStat_order_scrap_head_qty2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_run_quantity2.Location = New System.Drawing.Point(708, 20)
        Me.lblStat_run_quantity2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_run_quantity_head2.Location = New System.Drawing.Point(786, 20)
        Me.lblStat_run_quantity_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_plan_c_time2.Location = New System.Drawing.Point(6, 50)
        Me.lblStat_plan_c_time2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_scrap_quantity_procent2.Location = New System.Drawing.Point(84, 50)
        Me.lblStat_scrap_quantity_procent2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_start_date2.Location = New System.Drawing.Point(162, 50)
        Me.lblStat_start_date2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_start_date_head2.Location = New System.Drawing.Point(240, 50)
        Me.lblStat_start_date_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_stop_date2.Location = New System.Drawing.Point(318, 50)
        Me.lblStat_stop_date2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_stop_date_head2.Location = New System.Drawing.Point(396, 50)
        Me.lblStat_stop_date_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_quality2.Location = New System.Drawing.Point(474, 50)
        Me.lblStat_quality2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_quality_head2.Location = New System.Drawing.Point(552, 50)
        Me.lblStat_quality_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_speed2.Location = New System.Drawing.Point(630, 50)
        Me.lblStat_speed2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_speed_head2.Location = New System.Drawing.Point(708, 50)
        Me.lblStat_order_speed_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_machine_use2.Location = New System.Drawing.Point(786, 50)
        Me.lblStat_machine_use2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_mach_eff_head2.Location = New System.Drawing.Point(6, 80)
        Me.lblStat_order_mach_eff_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_scrap_head_qty_no2.Location = New System.Drawing.Point(84, 80)
        Me.lblStat_order_scrap_head_qty_no2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_scrap_head_sep2.Location = New System.Drawing.Point(162, 80)
        Me.lblStat_order_scrap_head_sep2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_cavities2.Location = New System.Drawing.Point(240, 80)
        Me.lblStat_cavities2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_cavities_head2.Location = New System.Drawing.Point(318, 80)
        Me.lblStat_cavities_head2.Size = New System.Drawing.Size(72, 24)
        Me.btnStat_process_logg2.Location = New System.Drawing.Point(396, 80)
        Me.btnStat_process_logg2.Size = New System.Drawing.Size(152, 48)
        Me.btnStat_process_logg2.Text = "Stat process logg"
        Me.lblStat_order_orderno2.Location = New System.Drawing.Point(554, 80)
        Me.lblStat_order_orderno2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_orderno_head2.Location = New System.Drawing.Point(632, 80)
        Me.lblStat_order_orderno_head2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_part_no2.Location = New System.Drawing.Point(710, 80)
        Me.lblStat_part_no2.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_part_no_head2.Location = New System.Drawing.Point(788, 80)
        Me.lblStat_part_no_head2.Size = New System.Drawing.Size(72, 24)
        Me.gpbStat3.Controls.Add(Me.lblStat_part_desc3)
        Me.gpbStat3.Controls.Add(Me.lblStat_part_desc_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_planned_quantity3)
        Me.gpbStat3.Controls.Add(Me.lblStat_planned_quantity_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_time_per_piece3)
        Me.gpbStat3.Controls.Add(Me.lblStat_remaining_quantity3)
        Me.gpbStat3.Controls.Add(Me.lblStat_remaining_quantity_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_scrap_quantity3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_scrap_head_qty3)
        Me.gpbStat3.Controls.Add(Me.lblStat_run_quantity3)
        Me.gpbStat3.Controls.Add(Me.lblStat_run_quantity_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_plan_c_time3)
        Me.gpbStat3.Controls.Add(Me.lblStat_scrap_quantity_procent3)
        Me.gpbStat3.Controls.Add(Me.lblStat_start_date3)
        Me.gpbStat3.Controls.Add(Me.lblStat_start_date_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_stop_date3)
        Me.gpbStat3.Controls.Add(Me.lblStat_stop_date_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_quality3)
        Me.gpbStat3.Controls.Add(Me.lblStat_quality_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_speed3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_speed_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_machine_use3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_mach_eff_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_scrap_head_qty_no3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_scrap_head_sep3)
        Me.gpbStat3.Controls.Add(Me.lblStat_cavities3)
        Me.gpbStat3.Controls.Add(Me.lblStat_cavities_head3)
        Me.gpbStat3.Controls.Add(Me.btnStat_process_logg3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_orderno3)
        Me.gpbStat3.Controls.Add(Me.lblStat_order_orderno_head3)
        Me.gpbStat3.Controls.Add(Me.lblStat_part_no3)
        Me.gpbStat3.Controls.Add(Me.lblStat_part_no_head3)
        Me.lblStat_part_desc3.Location = New System.Drawing.Point(6, 20)
        Me.lblStat_part_desc3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_part_desc_head3.Location = New System.Drawing.Point(84, 20)
        Me.lblStat_part_desc_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_planned_quantity3.Location = New System.Drawing.Point(162, 20)
        Me.lblStat_planned_quantity3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_planned_quantity_head3.Location = New System.Drawing.Point(240, 20)
        Me.lblStat_planned_quantity_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_time_per_piece3.Location = New System.Drawing.Point(318, 20)
        Me.lblStat_time_per_piece3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_remaining_quantity3.Location = New System.Drawing.Point(396, 20)
        Me.lblStat_remaining_quantity3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_remaining_quantity_head3.Location = New System.Drawing.Point(474, 20)
        Me.lblStat_remaining_quantity_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_scrap_quantity3.Location = New System.Drawing.Point(552, 20)
        Me.lblStat_scrap_quantity3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_scrap_head_qty3.Location = New System.Drawing.Point(630, 20)
        Me.lblStat_order_scrap_head_qty3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_run_quantity3.Location = New System.Drawing.Point(708, 20)
        Me.lblStat_run_quantity3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_run_quantity_head3.Location = New System.Drawing.Point(786, 20)
        Me.lblStat_run_quantity_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_plan_c_time3.Location = New System.Drawing.Point(6, 50)
        Me.lblStat_plan_c_time3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_scrap_quantity_procent3.Location = New System.Drawing.Point(84, 50)
        Me.lblStat_scrap_quantity_procent3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_start_date3.Location = New System.Drawing.Point(162, 50)
        Me.lblStat_start_date3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_start_date_head3.Location = New System.Drawing.Point(240, 50)
        Me.lblStat_start_date_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_stop_date3.Location = New System.Drawing.Point(318, 50)
        Me.lblStat_stop_date3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_stop_date_head3.Location = New System.Drawing.Point(396, 50)
        Me.lblStat_stop_date_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_quality3.Location = New System.Drawing.Point(474, 50)
        Me.lblStat_quality3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_quality_head3.Location = New System.Drawing.Point(552, 50)
        Me.lblStat_quality_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_speed3.Location = New System.Drawing.Point(630, 50)
        Me.lblStat_speed3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_speed_head3.Location = New System.Drawing.Point(708, 50)
        Me.lblStat_order_speed_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_machine_use3.Location = New System.Drawing.Point(786, 50)
        Me.lblStat_machine_use3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_mach_eff_head3.Location = New System.Drawing.Point(6, 80)
        Me.lblStat_order_mach_eff_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_scrap_head_qty_no3.Location = New System.Drawing.Point(84, 80)
        Me.lblStat_order_scrap_head_qty_no3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_scrap_head_sep3.Location = New System.Drawing.Point(162, 80)
        Me.lblStat_order_scrap_head_sep3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_cavities3.Location = New System.Drawing.Point(240, 80)
        Me.lblStat_cavities3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_cavities_head3.Location = New System.Drawing.Point(318, 80)
        Me.lblStat_cavities_head3.Size = New System.Drawing.Size(72, 24)
        Me.btnStat_process_logg3.Location = New System.Drawing.Point(396, 80)
        Me.btnStat_process_logg3.Size = New System.Drawing.Size(152, 48)
        Me.btnStat_process_logg3.Text = "Stat process logg"
        Me.lblStat_order_orderno3.Location = New System.Drawing.Point(554, 80)
        Me.lblStat_order_orderno3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_order_orderno_head3.Location = New System.Drawing.Point(632, 80)
        Me.lblStat_order_orderno_head3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_part_no3.Location = New System.Drawing.Point(710, 80)
        Me.lblStat_part_no3.Size = New System.Drawing.Size(72, 24)
        Me.lblStat_part_no_head3.Location = New System.Drawing.Point(788, 80)
        Me.lblStat_part_no_head3.Size = New System.Drawing.Size(72, 24)
        Me.gpbStatistics_order_head.Controls.Add(Me.picStatistics_order)
        Me.gpbStatistics_order_head.Controls.Add(Me.lbl_statistics_order)
        Me.picStatistics_order.Location = New System.Drawing.Point(6, 20)
        Me.picStatistics_order.Size = New System.Drawing.Size(32, 32)
        Me.lbl_statistics_order.Location = New System.Drawing.Point(44, 20)
        Me.lbl_statistics_order.Size = New System.Drawing.Size(120, 24)
        Me.tabpReport_scrap.AutoScroll = True
        Me.tabpReport_scrap.Controls.Add(Me.lblScrap)
        Me.tabpReport_scrap.Controls.Add(Me.btnScrap_up)
        Me.tabpReport_scrap.Controls.Add(Me.btnScrap_down)
        Me.tabpReport_scrap.Controls.Add(Me.btnScrap_save_prev_op_card_no)
        Me.tabpReport_scrap.Controls.Add(Me.btnShowOrgScrapReasons)
        Me.tabpReport_scrap.Controls.Add(Me.btnShowAllScrapReasons)
        Me.tabpReport_scrap.Controls.Add(Me.tlpReport_scrap_save_and_save_previous)
        Me.tabpReport_scrap.Controls.Add(Me.lblReport_scrap_wo)
        Me.tabpReport_scrap.Controls.Add(Me.lstScrap_reason)
        Me.tabpReport_scrap.Controls.Add(Me.lblScrap_list)
        Me.tabpReport_scrap.Controls.Add(Me.scrap_qty)
        Me.tabpReport_scrap.Controls.Add(Me.lblScrap_qty)
        Me.tabpReport_scrap.Controls.Add(Me.Bdot)
        Me.tabpReport_scrap.Controls.Add(Me.btnScrap_abort)
        Me.tabpReport_scrap.Controls.Add(Me.btnScrap_save)
        Me.tabpReport_scrap.Controls.Add(Me.BC)
        Me.tabpReport_scrap.Controls.Add(Me.B0)
        Me.tabpReport_scrap.Controls.Add(Me.B1)
        Me.tabpReport_scrap.Controls.Add(Me.B2)
        Me.tabpReport_scrap.Controls.Add(Me.B3)
        Me.tabpReport_scrap.Controls.Add(Me.B5)
        Me.tabpReport_scrap.Controls.Add(Me.B6)
        Me.lblScrap.Location = New System.Drawing.Point(6, 6)
        Me.lblScrap.Size = New System.Drawing.Size(120, 24)
        Me.btnScrap_up.Location = New System.Drawing.Point(132, 6)
        Me.btnScrap_up.Size = New System.Drawing.Size(90, 48)
        Me.btnScrap_up.Text = "Scrap up"
        Me.btnScrap_down.Location = New System.Drawing.Point(228, 6)
        Me.btnScrap_down.Size = New System.Drawing.Size(96, 48)
        Me.btnScrap_down.Text = "Scrap down"
        Me.btnScrap_save_prev_op_card_no.Location = New System.Drawing.Point(330, 6)
        Me.btnScrap_save_prev_op_card_no.Size = New System.Drawing.Size(224, 48)
        Me.btnShowOrgScrapReasons.Location = New System.Drawing.Point(560, 6)
        Me.btnShowOrgScrapReasons.Size = New System.Drawing.Size(168, 48)
        Me.btnShowAllScrapReasons.Location = New System.Drawing.Point(6, 60)
        Me.btnShowAllScrapReasons.Size = New System.Drawing.Size(168, 48)
        Me.tlpReport_scrap_save_and_save_previous.Location = New System.Drawing.Point(180, 60)
        Me.tlpReport_scrap_save_and_save_previous.Size = New System.Drawing.Size(40, 30)
        Me.lblReport_scrap_wo.Location = New System.Drawing.Point(226, 60)
        Me.lblReport_scrap_wo.Size = New System.Drawing.Size(120, 24)
        Me.lstScrap_reason.Location = New System.Drawing.Point(352, 60)
        Me.lstScrap_reason.Size = New System.Drawing.Size(420, 260)
        Me.lblScrap_list.Location = New System.Drawing.Point(6, 326)
        Me.lblScrap_list.Size = New System.Drawing.Size(120, 24)
        Me.scrap_qty.Location = New System.Drawing.Point(132, 326)
        Me.scrap_qty.Size = New System.Drawing.Size(220, 26)
        Me.lblScrap_qty.Location = New System.Drawing.Point(358, 326)
        Me.lblScrap_qty.Size = New System.Drawing.Size(120, 24)
        Me.Bdot.Location = New System.Drawing.Point(142, 470)
        Me.Bdot.Size = New System.Drawing.Size(64, 52)
        Me.Bdot.Text = "."
        Me.btnScrap_abort.Location = New System.Drawing.Point(6, 526)
        Me.btnScrap_abort.Size = New System.Drawing.Size(104, 48)
        Me.btnScrap_save.Location = New System.Drawing.Point(116, 526)
        Me.btnScrap_save.Size = New System.Drawing.Size(96, 48)
        Me.BC.Location = New System.Drawing.Point(6, 470)
        Me.BC.Size = New System.Drawing.Size(64, 52)
        Me.BC.Text = "C"
        Me.B0.Location = New System.Drawing.Point(74, 470)
        Me.B0.Size = New System.Drawing.Size(64, 52)
        Me.B0.Text = "0"
        Me.B1.Location = New System.Drawing.Point(6, 414)
        Me.B1.Size = New System.Drawing.Size(64, 52)
        Me.B1.Text = "1"
        Me.B2.Location = New System.Drawing.Point(74, 414)
        Me.B2.Size = New System.Drawing.Size(64, 52)
        Me.B2.Text = "2"
        Me.B3.Location = New System.Drawing.Point(142, 414)
        Me.B3.Size = New System.Drawing.Size(64, 52)
        Me.B3.Text = "3"
        Me.B5.Location = New System.Drawing.Point(74, 358)
        Me.B5.Size = New System.Drawing.Size(64, 52)
        Me.B5.Text = "5"
        Me.B6.Location = New System.Drawing.Point(142, 358)
        Me.B6.Size = New System.Drawing.Size(64, 52)
        Me.B6.Text = "6"
        Me.tlpReport_scrap_save_and_save_previous.ColumnCount = 3
        Me.tlpReport_scrap_save_and_save_previous.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpReport_scrap_save_and_save_previous.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpReport_scrap_save_and_save_previous.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tlpReport_scrap_save_and_save_previous.RowCount = 1
        Me.tlpReport_scrap_save_and_save_previous.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.tabpReport_stop_reason.AutoScroll = True
        Me.tabpReport_stop_reason.Controls.Add(Me.gpbStop_reason)
        Me.tabpReport_stop_reason.Controls.Add(Me.picStop_reason)
        Me.tabpReport_stop_reason.Controls.Add(Me.lstSelect_stop_reason)
        Me.tabpReport_stop_reason.Controls.Add(Me.btnStopreason_save)
        Me.tabpReport_stop_reason.Controls.Add(Me.btnStopreason_abort)
        Me.gpbStop_reason.Location = New System.Drawing.Point(6, 6)
        Me.gpbStop_reason.Size = New System.Drawing.Size(548, 80)
        Me.picStop_reason.Location = New System.Drawing.Point(560, 6)
        Me.picStop_reason.Size = New System.Drawing.Size(32, 32)
        Me.lstSelect_stop_reason.Location = New System.Drawing.Point(6, 92)
        Me.lstSelect_stop_reason.Size = New System.Drawing.Size(420, 260)
        Me.btnStopreason_save.Location = New System.Drawing.Point(432, 92)
        Me.btnStopreason_save.Size = New System.Drawing.Size(136, 48)
        Me.btnStopreason_abort.Location = New System.Drawing.Point(574, 92)
        Me.btnStopreason_abort.Size = New System.Drawing.Size(144, 48)
        Me.gpbStop_reason.Controls.Add(Me.lblStop_reason_caption)
        Me.gpbStop_reason.Controls.Add(Me.lblStop_reason_list)
        Me.gpbStop_reason.Controls.Add(Me.btnStop_reason_up)
        Me.gpbStop_reason.Controls.Add(Me.btnStop_reason_down)
        Me.lblStop_reason_caption.Location = New System.Drawing.Point(6, 20)
        Me.lblStop_reason_caption.Size = New System.Drawing.Size(120, 24)
        Me.lblStop_reason_list.Location = New System.Drawing.Point(132, 20)
        Me.lblStop_reason_list.Size = New System.Drawing.Size(120, 24)
        Me.btnStop_reason_up.Location = New System.Drawing.Point(258, 20)
        Me.btnStop_reason_up.Size = New System.Drawing.Size(128, 48)
        Me.btnStop_reason_up.Text = "Stop reason up"
        Me.btnStop_reason_down.Location = New System.Drawing.Point(392, 20)
        Me.btnStop_reason_down.Size = New System.Drawing.Size(144, 48)
        Me.btnStop_reason_down.Text = "Stop reason down"
        Me.tabpCheck_for_new_file.AutoScroll = True
        Me.tabpCheck_for_new_file.Controls.Add(Me.btnDownload_new_version)
        Me.tabpCheck_for_new_file.Controls.Add(Me.lblCheck_for_new_file_update)
        Me.tabpCheck_for_new_file.Controls.Add(Me.lblCheck_for_new_file)
        Me.btnDownload_new_version.Location = New System.Drawing.Point(6, 6)
        Me.btnDownload_new_version.Size = New System.Drawing.Size(176, 48)
        Me.lblCheck_for_new_file_update.Location = New System.Drawing.Point(188, 6)
        Me.lblCheck_for_new_file_update.Size = New System.Drawing.Size(120, 24)
        Me.lblCheck_for_new_file.Location = New System.Drawing.Point(314, 6)
        Me.lblCheck_for_new_file.Size = New System.Drawing.Size(120, 24)
        Me.Controls.Add(Me.status_cserver_image)
        Me.Controls.Add(Me.status_cserver_image_error)
        Me.Controls.Add(Me.last_order_update_image)
        Me.Controls.Add(Me.machine_status_image)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblClock)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.time_progress_bar)
        Me.Controls.Add(Me.quantity_progress_bar)
        Me.Controls.Add(Me.lblSF50)
        Me.Controls.Add(Me.lblMachineTopLeft)
        Me.Controls.Add(Me.txtExternal_input)
        Me.Controls.Add(Me.vwSF137)
        Me.status_cserver_image.Location = New System.Drawing.Point(3, 286)
        Me.status_cserver_image.Size = New System.Drawing.Size(150, 32)
        Me.status_cserver_image_error.Location = New System.Drawing.Point(3, 322)
        Me.status_cserver_image_error.Size = New System.Drawing.Size(150, 32)
        Me.last_order_update_image.Location = New System.Drawing.Point(3, 358)
        Me.last_order_update_image.Size = New System.Drawing.Size(150, 32)
        Me.machine_status_image.Location = New System.Drawing.Point(3, 394)
        Me.machine_status_image.Size = New System.Drawing.Size(150, 32)
        Me.lblInfo.Location = New System.Drawing.Point(3, 198)
        Me.lblInfo.Size = New System.Drawing.Size(150, 40)
        Me.lblTime.Location = New System.Drawing.Point(3, 154)
        Me.lblTime.Size = New System.Drawing.Size(150, 40)
        Me.lblClock.Location = New System.Drawing.Point(3, 110)
        Me.lblClock.Size = New System.Drawing.Size(150, 40)
        Me.picTop.Location = New System.Drawing.Point(3, 508)
        Me.picTop.Size = New System.Drawing.Size(150, 4)
        Me.picLogga.Location = New System.Drawing.Point(3, 74)
        Me.picLogga.Size = New System.Drawing.Size(150, 32)
        Me.time_progress_bar.Location = New System.Drawing.Point(3, 430)
        Me.time_progress_bar.Size = New System.Drawing.Size(150, 20)
        Me.quantity_progress_bar.Location = New System.Drawing.Point(3, 454)
        Me.quantity_progress_bar.Size = New System.Drawing.Size(150, 20)
        Me.lblSF50.Location = New System.Drawing.Point(3, 242)
        Me.lblSF50.Size = New System.Drawing.Size(150, 40)
        Me.lblMachineTopLeft.Location = New System.Drawing.Point(3, 30)
        Me.lblMachineTopLeft.Size = New System.Drawing.Size(150, 40)
        Me.txtExternal_input.Location = New System.Drawing.Point(3, 478)
        Me.txtExternal_input.Size = New System.Drawing.Size(150, 26)
        Me.vwSF137.Location = New System.Drawing.Point(3, 516)
        Me.vwSF137.Size = New System.Drawing.Size(150, 60)
        Me.tabeTouch.TabPages.Add(Me.tabpScrap_history)
        Me.tabeTouch.TabPages.Add(Me.tabpStop_text)
        Me.tabeTouch.TabPages.Add(Me.tabpNote)
        Me.tabeTouch.TabPages.Add(Me.tabpGood_qty)
        Me.tabeTouch.TabPages.Add(Me.tabpFirst_piece)
        Me.tabeTouch.TabPages.Add(Me.tabpEnter_start_up_scarp)
        Me.tabeTouch.TabPages.Add(Me.tabpEnter_start_up_scarp_confirm)
        Me.tabeTouch.TabPages.Add(Me.TabpSF1)
        Me.tabeTouch.TabPages.Add(Me.tabpStopreason_group)
        Me.tabeTouch.TabPages.Add(Me.tabpLogin)
        Me.tabeTouch.TabPages.Add(Me.tabpRunning_orders)
        Me.tabeTouch.TabPages.Add(Me.tabpCavities)
        Me.tabeTouch.TabPages.Add(Me.tabpEmployee)
        Me.tabeTouch.TabPages.Add(Me.tabpStop_reason_history)
        Me.tabeTouch.TabPages.Add(Me.tabpStart_order_location)
        Me.tabeTouch.TabPages.Add(Me.tabpOverview_all_running_orders)
        Me.tabeTouch.TabPages.Add(Me.tabpManuell_setup_time_history)
        Me.tabeTouch.TabPages.Add(Me.tabpReg_manuell_setup_time)
        Me.tabeTouch.TabPages.Add(Me.tabpMachine_stopped)
        Me.tabeTouch.TabPages.Add(Me.tabpMachine_running_no_order)
        Me.tabeTouch.TabPages.Add(Me.tabpFollow_up)
        Me.tabeTouch.TabPages.Add(Me.tabpStart_order_by_parts)
        Me.tabeTouch.TabPages.Add(Me.tabpMaterial)
        Me.tabeTouch.TabPages.Add(Me.tabpOEE)
        Me.tabeTouch.TabPages.Add(Me.tabpDocument)
        Me.tabeTouch.TabPages.Add(Me.tabpBatch)
        Me.tabeTouch.TabPages.Add(Me.tabpWarning)
        Me.tabeTouch.TabPages.Add(Me.tabpPallet)
        Me.tabeTouch.TabPages.Add(Me.tabpFunctions)
        Me.tabeTouch.TabPages.Add(Me.tabpSF6)
        Me.tabeTouch.TabPages.Add(Me.tabpSF7)
        Me.tabeTouch.TabPages.Add(Me.tabpInformation)
        Me.tabeTouch.TabPages.Add(Me.tabpAutoScrap)
        Me.tabeTouch.TabPages.Add(Me.tabpMan_at_machine)
        Me.tabeTouch.TabPages.Add(Me.tabpError_frequency)
        Me.tabeTouch.TabPages.Add(Me.tabpManage_pickinglist)
        Me.tabeTouch.TabPages.Add(Me.tabpShow_info_grid)
        Me.tabeTouch.TabPages.Add(Me.tabpProcess_values)
        Me.tabeTouch.TabPages.Add(Me.tabpInfo_page)
        Me.tabeTouch.TabPages.Add(Me.tabpSF99_planned_orders)
        Me.tabeTouch.TabPages.Add(Me.tabpChange_printer)
        Me.tabeTouch.TabPages.Add(Me.tabpStatistics_stop_reason)
        Me.tabeTouch.TabPages.Add(Me.tabpSF114)
        Me.tabeTouch.TabPages.Add(Me.tabpHistorical_orders)
        Me.tabeTouch.TabPages.Add(Me.tabpAlternative_startpage)
        Me.tabeTouch.TabPages.Add(Me.tabpMachine_list)
        Me.tabeTouch.TabPages.Add(Me.tabpOrder)
        Me.tabeTouch.TabPages.Add(Me.tabpSettings)
        Me.tabeTouch.TabPages.Add(Me.tabpPrint)
        Me.tabeTouch.TabPages.Add(Me.tabpOverview)
        Me.tabeTouch.TabPages.Add(Me.tabpActivities)
        Me.tabeTouch.TabPages.Add(Me.tabpStatistics_order)
        Me.tabeTouch.TabPages.Add(Me.tabpReport_scrap)
        Me.tabeTouch.TabPages.Add(Me.tabpReport_stop_reason)
        Me.tabeTouch.TabPages.Add(Me.tabpCheck_for_new_file)
        Me.ToolStrip1.Items.Add(Me.notes_menu)
        Me.ToolStrip1.Items.Add(Me.activities_sep)
        Me.ToolStrip1.Items.Add(Me.statistics_menu)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_stop_reason)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_stop_reason_sep)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_order)
        Me.ToolStrip1.Items.Add(Me.other_menu)
        Me.other_menu.DropDownItems.Add(Me.other_menu_good_qty)
        Me.ToolStrip1.Items.Add(Me.notes_sep)
        Me.ToolStrip1.Items.Add(Me.SF1_menu)
        Me.ToolStrip1.Items.Add(Me.SF2_menu)
        Me.ToolStrip1.Items.Add(Me.scrap_menu)
        Me.other_menu.DropDownItems.Add(Me.other_menu_reset_cycle)
        Me.other_menu.DropDownItems.Add(Me.other_menu_man_setup_time)
        Me.other_menu.DropDownItems.Add(Me.other_menu_continue_first_piece)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_order_sep)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_follow_up)
        Me.ToolStrip1.Items.Add(Me.scrap_menu_sep)
        Me.ToolStrip1.Items.Add(Me.consumption_tool_menu)
        Me.ToolStrip1.Items.Add(Me.material_menu)
        Me.ToolStrip1.Items.Add(Me.material_sep)
        Me.ToolStrip1.Items.Add(Me.good_qty_menu)
        Me.ToolStrip1.Items.Add(Me.good_qty_sep)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_OEE_10_week_sep)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_OEE_10_week)
        Me.ToolStrip1.Items.Add(Me.document_menu)
        Me.ToolStrip1.Items.Add(Me.document_sep)
        Me.ToolStrip1.Items.Add(Me.batch_menu)
        Me.ToolStrip1.Items.Add(Me.batch_sep)
        Me.ToolStrip1.Items.Add(Me.machine_list_menu)
        Me.ToolStrip1.Items.Add(Me.print_menu)
        Me.print_menu.DropDownItems.Add(Me.print_menu_card)
        Me.print_menu.DropDownItems.Add(Me.print_menu_pallet_flag)
        Me.ToolStrip1.Items.Add(Me.my_day_menu)
        Me.ToolStrip1.Items.Add(Me.my_day_sep)
        Me.print_menu.DropDownItems.Add(Me.print_menu_operation_card)
        Me.print_menu.DropDownItems.Add(Me.print_menu_label)
        Me.ToolStrip1.Items.Add(Me.friend_menu)
        Me.ToolStrip1.Items.Add(Me.friend_sep)
        Me.other_menu.DropDownItems.Add(Me.other_menu_show_order)
        Me.other_menu.DropDownItems.Add(Me.other_menu_quality)
        Me.other_menu.DropDownItems.Add(Me.other_menu_own_qty_is_0)
        Me.other_menu.DropDownItems.Add(Me.other_menu_Product_question)
        Me.ToolStrip1.Items.Add(Me.other_sep)
        Me.ToolStrip1.Items.Add(Me.article_question_menu)
        Me.ToolStrip1.Items.Add(Me.article_question_sep)
        Me.ToolStrip1.Items.Add(Me.barCode_verification_menu)
        Me.ToolStrip1.Items.Add(Me.barCode_verification_menu_sep)
        Me.other_menu.DropDownItems.Add(Me.other_menu_scrap_5)
        Me.other_menu.DropDownItems.Add(Me.other_menu_scrap_10)
        Me.other_menu.DropDownItems.Add(Me.other_menu_loadlabel)
        Me.ToolStrip1.Items.Add(Me.man_at_machine)
        Me.ToolStrip1.Items.Add(Me.man_at_machine_menu_sep)
        Me.ToolStrip1.Items.Add(Me.error_frequency)
        Me.ToolStrip1.Items.Add(Me.error_frequency_sep)
        Me.other_menu.DropDownItems.Add(Me.other_menu_choose_production_variant)
        Me.ToolStrip1.Items.Add(Me.functions_sep)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_deviation_statistics)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_deviation_statistics_sep)
        Me.ToolStrip1.Items.Add(Me.functions_menu)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_OPE_statistics)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_OPE_statistics_sep)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_follow_up_sep)
        Me.print_menu.DropDownItems.Add(Me.print_menu_consumption_tool_report)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF34_outcome)
        Me.other_menu.DropDownItems.Add(Me.other_menu_scrap_to_previous)
        Me.other_menu.DropDownItems.Add(Me.other_menu_manage_cavities)
        Me.other_menu.DropDownItems.Add(Me.other_menu_show_operation_text)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_scrap)
        Me.other_menu.DropDownItems.Add(Me.other_menu_show_order_info)
        Me.ToolStrip1.Items.Add(Me.ToolStripSeparator1)
        Me.statistics_menu.DropDownItems.Add(Me.statistics_menu_processdata)
        Me.ToolStrip1.Items.Add(Me.tsbtnProcess_values)
        Me.ToolStrip1.Items.Add(Me.tsbtnProcess_values_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnMachine_counter)
        Me.ToolStrip1.Items.Add(Me.tsbtnMachine_counter_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnShow_live_process_data)
        Me.ToolStrip1.Items.Add(Me.tsbtnShow_live_process_data_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnRegulate_process_values)
        Me.ToolStrip1.Items.Add(Me.tsbtnRegulate_process_values_sep)
        Me.ToolStrip1.Items.Add(Me.tsmiOverview_all_orders)
        Me.ToolStrip1.Items.Add(Me.tsbtnInternal_activities)
        Me.ToolStrip1.Items.Add(Me.tsbtnInternal_activities_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSlidedisplay)
        Me.ToolStrip1.Items.Add(Me.tsbtnSlidedisplay_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnInfo_page)
        Me.ToolStrip1.Items.Add(Me.tsbtnInfo_page_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF98)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF98_sep)
        Me.ToolStrip1.Items.Add(Me.tsmiSF99_planned_orders)
        Me.ToolStrip1.Items.Add(Me.tsmiSF99_planned_orders_sep)
        Me.other_menu.DropDownItems.Add(Me.other_menu_show_wo_text)
        Me.ToolStrip1.Items.Add(Me.tsbtnCreate_activity)
        Me.ToolStrip1.Items.Add(Me.tsbtnCreate_activity_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF114)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF114_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF120)
        Me.ToolStrip1.Items.Add(Me.tsbtn120_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF121)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF121_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF123)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF123_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF132)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF132_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtn133)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF133_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_1)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_1_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_2)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_2_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_3)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_3_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_4)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_4_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_5)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF138_5_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnActivity_list)
        Me.ToolStrip1.Items.Add(Me.tsbtnActivity_list_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF144)
        Me.ToolStrip1.Items.Add(Me.tsbtnShow_tool_list)
        Me.ToolStrip1.Items.Add(Me.tsbtnProcess_data_live)
        Me.ToolStrip1.Items.Add(Me.tsbtnProcess_data_live_sep)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF153_machine)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF153_part)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF17)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF176_exceptions_calendar)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF175)
        Me.other_menu.DropDownItems.Add(Me.other_menu_SF184)
        Me.ToolStrip1.Items.Add(Me.tsbtnResume_setup)
        Me.ToolStrip1.Items.Add(Me.tsbtnResume_setup_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF213)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF213_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnPerformance_deviations)
        Me.ToolStrip1.Items.Add(Me.tsbtnPerformance_deviations_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnQuick_reports)
        Me.ToolStrip1.Items.Add(Me.tsddbtnMachine_note)
        Me.tsddbtnMachine_note.DropDownItems.Add(Me.tsmiMachine_note1)
        Me.tsddbtnMachine_note.DropDownItems.Add(Me.tsmiMachine_note2)
        Me.tsddbtnMachine_note.DropDownItems.Add(Me.tsmiMachine_note3)
        Me.tsddbtnMachine_note.DropDownItems.Add(Me.tsmiMachine_note4)
        Me.tsddbtnMachine_note.DropDownItems.Add(Me.tsmiMachine_note5)
        Me.ToolStrip1.Items.Add(Me.tsddbtnMachine_note_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF241)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF241_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF259_material_receipt)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF259_material_receipt_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnLanguage)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF270)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF270_sep)
        Me.ToolStrip1.Items.Add(Me.tsmiChange_manning)
        Me.ToolStrip1.Items.Add(Me.tsmiChange_manning_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF275)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF275_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF283)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF283_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF285_pallet_flag)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF285_pallet_flag_sep)
        Me.ToolStrip1.Items.Add(Me.tsmiSF291)
        Me.print_menu.DropDownItems.Add(Me.print_menu_Reprint_pallet_flag)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF307)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF307_sep)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF336)
        Me.ToolStrip1.Items.Add(Me.tsbtnSF336_sep)
        Me.ToolStrip1.Items.Add(Me.tsmiSF374)
        Me.ToolStrip1.Items.Add(Me.tsmiSF367_pallet_flag)
        Me.ToolStrip1.Items.Add(Me.tsmiSF429)
        Me.print_menu.DropDownItems.Add(Me.print_menu_show_operation)
        Me.ToolStrip1.Items.Add(Me.statistics_sep)
        Me.ToolStrip1.Items.Add(Me.overview_menu)
        Me.ToolStrip1.Items.Add(Me.overview_sep)
        Me.ToolStrip1.Items.Add(Me.activities_menu)
        Me.ToolStrip1.Items.Add(Me.stop_reason_sep)
        Me.ToolStrip1.Items.Add(Me.print_sep)
        Me.ToolStrip1.Items.Add(Me.consumption_tool_sep)
        Me.ToolStrip1.Items.Add(Me.p_order_menu)
        Me.ToolStrip1.Items.Add(Me.stop_reason_menu)
        Me.ToolStrip1.Items.Add(Me.machine_list_sep)
        Me.tmrCollector_hello.Interval = 30000
        Me.tmrClock.Interval = 10000
        Me.tmrStatus_TCP.Interval = 3000
        Me.tmrUpdate_overview.Interval = 60000
        Me.update_time_timer.Interval = 1000
        Me.tmr_first_piece_info.Interval = 60000
        Me.tmrManual_machine.Interval = 60000
        Me.back_to_main_tab.Interval = 120000
        Me.clear_selectio.Interval = 30000
        Me.tmrSpecial_function8.Interval = 10000
        Me.tmrBatch.Interval = 30000
        Me.tmrGet_translation.Interval = 60000
        Me.tmrBarCode.Interval = 15000
        Me.tmrUncodedStops.Interval = 60000
        Me.tmrDebugInfo.Interval = 1000
        Me.tmrScrollPlannedOrders.Interval = 300
        Me.tmrShowbtnOrder_function.Interval = 1000
        Me.tmrStatistics.Interval = 60000
        Me.tmrRestart_check.Interval = 300000
        Me.tmrUpdate_prod_header_info.Interval = 60000
        Me.tmrDefault_sorting_planned_orders.Interval = 300000
        Me.tmrUpdate_planned_running_orders.Interval = 60000
        Me.tmrUpdate_consumed_time.Interval = 60000
        Me.tmrDont_update_stop_reason.Interval = 10000
        Me.tmrSoftware_update.Interval = 1800000
        Me.tmrExternal_data.Interval = 1000
        Me.tmrSF93.Interval = 900000
        Me.tmrSmart_slide.Interval = 10000
        Me.tmrBlock_stopreason_label_update.Interval = 5000
        Me.tmrSF99.Interval = 60000
        Me.tmrSF114.Interval = 60000
        Me.tmrFlash_warning.Interval = 500
        Me.tmrRemove_logg_files.Interval = 86400000
        Me.tmrSF88.Interval = 60000
        Me.tmrSF129.Interval = 10000
        Me.tmreTouch_garbage_collector.Interval = 3600000
        Me.tmrSign_in.Interval = 60000
        Me.tmrSF158.Interval = 60000
        Me.tmrSF166.Interval = 60000
        Me.tmrBring_to_front.Interval = 60000
        Me.tmrSF214.Interval = 20000
        Me.tmrSF230.Interval = 60000
        Me.tmrDelete_log_files.Interval = 10000
        Me.Timer1.Interval = 60000
        Me.tmrSF429.Interval = 60000
        Me.verify_machine_status.Interval = 3000
        Me.tmrCheck_parameters.Interval = 300000
        Me.tmrVerify_orders.Interval = 60000
        Me.tmrControl.Interval = 5000
        Me.tabeTouch.SelectedTab = Me.tabpOrder
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabeTouch.Location = New System.Drawing.Point(156, 28)
        Me.tabeTouch.Size = New System.Drawing.Size(891, 670)
        Me.tabeTouch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Controls.Add(Me.tabeTouch)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmetouch"
        Me.Size = New System.Drawing.Size(1063, 738)
        Me.ResumeLayout(False)
    End Sub
End Class
