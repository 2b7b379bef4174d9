Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        bolOk_to_update_software = False
        pbZTHD_ro_1 = New System.Windows.Forms.PictureBox()
        pbZTHD_ro_2 = New System.Windows.Forms.PictureBox()
        dblLast_known_cycle_time = 0
        dblLast_known_cycle_time_percent = 0
        bolSF330_warning = False
        strSF339_column_OW = ""
        strSF339_header_OW = ""
        strSF339_column_OPWO = ""
        strSF339_header_OPWO = ""
        objUcCALVAVO = New ucCALVAVO()
        dblCALVAVO_time_on_order_vs_planned = 0
        dblCALVAVO_value_time_compared_to_planned = 0
        dblCALVAVO_header_value_planned_speed = 0
        dblCALVAVO_header_value_real_speed = 0
        bolRunning_orders_reload_disabled = False
        bolRunning_orders_settings_loaded = False
        SF313_counter = 0
        sf313_signature = ""
        bolQuick_jump_to_firstpiece = False
        intRead_running_orders_retry_counter = 0
        bolucRunning_orders_is_initialized = False
        dtSF88_last_run = DateAdd(DateInterval.Minute, -10, Now)
        iSwitch_machine_countdown = 0
        dblLast_read_rem_qty = 0
        dmDataManager = modLogin.usFensavo.dataManager
        dictDataManagerID = New Dictionary(Of String, Integer)()
        strLast_stop_reason_machine_selected = ""
        bolSF281_sign_in_in_progress = False
        bolsf283_currently_active = False
        bolSF270_back_to_main_tab = False
        bolForce_text_flag_for_stopreason = False
        colSF244_color = Color.LightSteelBlue
        bolbgwLogging = False
        ReadRunningOrderSyncLock = New Object()
        SF114_sync_lock = New Object()
        bolUcLoginLoaded = False
        dtLast_SF114_update = DateAdd(DateInterval.Day, -1, Now)
        bolSF266_skip_prepare = False
        bolBack_to_running_orders = False
        bolShow_SF174_warning = False
        strSF256_data = ""
        bolSF3_first_load = False
        bolSF244_show_warning = False
        bolShow_short_stops = True
        bolUcRunning_orders_settings_loaded = False
        strSF257_verified_firstpiece = New ArrayList()
        bolSF114_recent_alarms_xml_reload_needed = True
        bolRe_run_update_machine_status = False
        ucMain = New ucSF247_container()
        objSF238 = New ucSF238()
        default_page = "tabpOrder"
        last_known_porder = -1
        imgSF217 = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/hand_thumb_up.png")
        imgHD = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/HD.jpg")
        imgHD_whitesmoke = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/Mindre_HD.png")
        imgRefreshing = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/selection_replace.png")
        imgRefresh = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/refresh.png")
        bolSF212_show_menuitem = False
        bolPallet_print_aborted = False
        ucMachine_today_chart = New ucSingle_value_vertical_chart()
        bolSF6_order_started_by_part = False
        dblSF195_quantity = 0
        bolSF196_clicked = True
        objSF197 = New frmSF197()
        intSF171_number_of_materials = 0
        bolSF173 = False
        intCurrent_shift_counter2 = 0
        dblToday_order_counter2 = 0
        imageRepository = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        chStop_reason_pareto_chart = New DevExpress.XtraCharts.ChartControl()
        bolSF168 = False
        bolGarronex_special = False
        strGarronex_special_tmp = New String(3) {}
        bolStat_stop_reason_pareto = False
        strSF14_warning = ""
        intSF158_value = -1
        strFirst_signed_in_employee = ""
        dtCurrent_shift_start_time = Now
        bolSuppress_screen_updates_at_orderstart = False
        bolPrint_pallet_flag_from_historical_order = False
        bolReload_history = False
        bolHide_scrap_good_qty_label = True
        dsMaterials = New DataSet()
        dsSF129_materials = New DataSet()
        ucMaterials = New ucOverviewTable(0, "etMaterials_" & modShared.strMachine_id)
        ucHistorical_orders = New ucOverviewTable(0, "etHistorical_orders_" & modShared.strMachine_id)
        ucSF129_materials_etouch = New ucOverviewTable(0, "etSF129_materials_" & modShared.strMachine_id)
        intHistorical_orders_last_top_row = 0
        intHistorical_orders_last_selected_row = 0
        ucRunning_orders = New ucOverviewTable(0, "etRunning_orders_" & modShared.strMachine_id)
        arlApproved_column_names_running_orders = New ArrayList()
        ucPlanned_orders = New ucOverviewTable(0, "SF99")
        bolProd_time = True
        ucSF114_running_orders = New ucOverviewTable(0, "SF114")
        dsSF133 = New DataSet()
        dsSF134 = New DataSet()
        dsRunning_order_Monitor_info = New DataSet()
        dblM_today_calendar = 0
        dtSF140_dates = New Date(8) {}
        bolSF40_show_warning = False
        bolSF232_show_warning = False
        bolSF233_show_warning = False
        bolSF234_show_warning = False
        bolSF235_show_warning = False
        bolSF236_show_warning = False
        colSF30_background_color = Color.Red
        strSF150_signature = ""
        bolSet_SF150 = False
        iUnacknowledged_alarms_machine = 0
        iUnacknowledged_alarms_line = 0
        iInternal_activities_count = 0
        dsSF119_machine_stopped = New DataSet()
        iIA_to_perform = 0
        iSF136_friend_in_setup = 0
        bolWarn_consumption_tool_change = False
        dsCheck_presence_at_machine = New DataSet()
        intManually_set_stopreason_countdown_time = 0
        intStop_countdown_time = 0
        bolFlash_warning = False
        bolSF123_scrap_selected = False
        strSF123_card = ""
        dblSF123_last_selected_recalc_factor = 1
        bolSF109_batch_answered = False
        bolSF30_order_done_Status = False
        strLast_wo_selected = ""
        strLast_op_selected = ""
        strLast_ManufactOrderLineNo = ""
        strLast_part_type_id_selected = ""
        dsSF114_active_alarm = New DataSet()
        dsSF114_recent_alarms = New DataSet()
        objsf114_recent_alarms = New ucOverviewTable(0, "SF114_recent_alarms")
        bolSF114_hide_refresh_arrows = False
        strSF120_employee = ""
        bolSF120_qty_from_menu = False
        bolSF115_use_alternate_recalc_factor = False
        bolSF116_use_alternate_recalc_factor = False
        strSoftware_update_tabpage_name = ""
        bolFirst_verify_order_after_stop = False
        strAlternate_unit = ""
        dblAlternate_unit_recalc_factor_MONITOR = 1
        bolBlock_stopreason_label_update = False
        intSF32 = 0
        strScrap_produced_current_shift_ro_1 = New String(1) {}
        strScrap_produced_current_shift_ro_2 = New String(1) {}
        bolSF109 = False
        bolSF109_ok_to_proceed_next_print = True
        dblEE_24_hours = 0
        dblOEE_target_machine = 0
        dblQ_target_machine = 0
        strTab_selected = "tabpOrder"
        dtLast_slide_update = Now
        intSeconds_since_last_slide_update = 0
        dictStop_reason_group_count = New Dictionary(Of String, Integer)()
        objAttention = New frmAttention()
        bolCounter_form_showing = False
        strSF89_choice = ""
        bolUpdate_stop_reason_in_ds = False
        bolSF88_show_dashboard = False
        strStop_reason_time = ""
        iLocations_start_by_part = 0
        bolStart_by_part = False
        bolSF78_form_is_showing = False
        bolSF67_form_is_showing = False
        dblOPC_cycle_time = 0
        dtLast_forced_Monitor_transfer = Now
        bolApp_started = False
        bolSF68_select_ok = False
        bolEdit_ongoing_stop = False
        bolDont_update_stop_reason = False
        strLast_selected_stop_reason = ""
        bolShow_notes = True
        iOffset_seconds = 0
        dtLast_clock_synch = DateAdd(DateInterval.Day, -2, Now)
        intOverride_machine_stopped_warning_counter = 0
        strScrap_reason_showing = ""
        intSelected_stop_reason_history = -1
        strConsumption_tool_manuell_control_focused = ""
        strLast_tab_page_visited = ""
        strLoading_status = ""
        bolLast_last_op_selected = False
        bolLast_card_no_selected_ok_to_report = False
        last_read_p_order_no = ""
        strMachine_stop_note_selected = ""
        strLast_selected_stop_stop_code = ""
        intEdited_stop_stop_code = ""
        bolStop_reason_history_edit = False
        bolAccept_stop = False
        bolSUO = False
        lngPrev_memory_used = 0
        strLast_order_started_by = ""
        strEmployee_stopping_order = ""
        dtStartup_time_application = Now
        dblSF37_remaining_scrap_qty = 0
        strDebugInfo = ""
        dblOPE_info = New Double(5) {}
        arlProcess_logging = New ArrayList()
        bolMouseDownScrollDown = False
        bolMouseDownScrollUp = False
        strShow_tab = "Order"
        strPallet_flag_good_machine_resp = ""
        bolWarning_no_man_at_machine = False
        strAscDesc = "asc"
        dtUncodedStopStart = CDate("1800-01-01")
        bolOkToStopOrder = True
        uncoded_stops_24h = 0
        strWarning = ""
        bolBatch_updated = False
        bolfrmEANisLoaded = False
        bolSF429_form_is_loaded = False
        bolSF7 = False
        intAdam_port = 502
        Detail_order = New Order()
        bolShowbtnOrder_function = False
        bolManual_machine_status = False
        pdChart_follow_up = New System.Drawing.Printing.PrintDocument()
        pdChart_stop_reason = New System.Drawing.Printing.PrintDocument()
        pdChart_TAK = New System.Drawing.Printing.PrintDocument()
        strFokus = ""
        bolEnter_scrap = False
        bolEnter_good = False
        bolScrap_history = False
        bolStop_send = False
        bolStop_text_no = False
        bolHistory_list = False
        dblCurrent_stop_calendar_duration = 0
        dblCurrent_setup_calendar_duration = 0
        intChoose_running_orders = -1
        bolChoose_running_orders = False
        AlScrap_history_control = New ArrayList()
        AlStop_reason_history_control = New ArrayList()
        AlOverview_control = New ArrayList()
        AlActivities_control = New ArrayList()
        AlStat_order_control = New ArrayList()
        AlRunning_orders_control = New ArrayList()
        AlLocations = New ArrayList()
        AlManuell_setup_time = New ArrayList()
        AlDeviations = New ArrayList()
        AlGood_qty = New ArrayList()
        AlOverview = New ArrayList()
        intChoose = -1
        bolChoose = False
        dblUsed_setup_time = 0
        dblRemaining_setup = 0
        dblPlanned_setup = 0
        iUncoded_stops_24h_machine = 0
        iUncoded_stops_shift24h_machine = 0
        iUncoded_stops_24h_line = 0
        iUncoded_stops_shift24h_line = 0
        iUncoded_stops_shift24h_department = 0
        iUncoded_stops_24h_department = 0
        iUncoded_stops_24h_zone = 0
        iUncoded_stops_24h_category = 0
        iUncoded_stops_shift24h_category = 0
        iUncoded_stops_shift24h_zone = 0
        strConsumption_tool_id = ""
        strConsumption_tool_description = ""
        strConsumption_position = ""
        arrDep = New Integer(2) {}
        arrZone = New Integer(2) {}
        arrCategory = New Integer(2) {}
        bolMelletro_special_pallflagga = False
        SF2_location = New Integer(4) {}
        SF2_detail = New Integer(4) {}
        scrap_hst_record_no = New Integer(13) {}
        scrap_hst_description = New String(13) {}
        scrap_hst_part_no = New String(13) {}
        scrap_hst_work_order_no = New String(13) {}
        scrap_hst_scrap_qty = New String(13) {}
        scrap_hst_card_no = New String(13) {}
        scrap_hst_trans_time = New String(13) {}
        scrap_hst_good_qty = New String(13) {}
        scrap_hst_employee = New String(13) {}
        scrap_hst_location = New String(13) {}
        scrap_hst_setup_time = New String(13) {}
        scrap_hst_note = New String(13) {}
        bolUpdateUncodedStopWithText = False
        intStopUncodedStopWithText = -1
        strStopReasonUncodedStopWithText = ""
        strOldStopReasonUncodedStopWithText = ""
        stat_order_p_order_no = New String(2) {}
        stat_order_work_order_no = New String(2) {}
        stat_order_machine_id = New String(2) {}
        stat_order_part_no = New String(2) {}
        stat_order_part_desc = New String(2) {}
        stat_order_work_order_qty = New Double(2) {}
        stat_order_insatser = New Double(2) {}
        stat_order_cav_red = New Double(2) {}
        stat_order_real_c_time = New Double(2) {}
        stat_order_cycles = New Double(2) {}
        stat_order_stop_time = New Double(2) {}
        stat_order_run_time = New Double(2) {}
        stat_order_start_time = New Date(2) {}
        stat_order_run_quantity = New Double(2) {}
        stat_order_remaining_quantity = New Double(2) {}
        stat_order_scrap_quantity = New Double(2) {}
        stat_order_plan_c_time = New Double(2) {}
        stat_order_op_number = New Integer(2) {}
        stat_order_card_no = New Integer(2) {}
        stat_order_time_per_piece = New Double(2) {}
        stat_order_real_time_per_piece = New Double(2) {}
        strNew_green_printer = ""
        strNew_red_printer = ""
        colButton_note = New Collection()
        colButton_employee = New Collection()
        colButton_consumption_tool_manuell = New Collection()
        colButton_batch = New Collection()
        bolFirst_piece_control_ready = False
        bolMachine_receipt = False
        r_o_selected = -1
        p_o_selected = -1
        intCurrent_target_qty = 0
        dblReal_cycle = 0
        dblReal_order_cycle = 0
        dblP_today_old = 0
        bolRead_running_orders = False
        dblFull_D0_count = 0
        dblFull_D1_count = 0
        dblFull_D2_count = 0
        dblFull_D2_count_prev = 0
        strPlannedOrderSorting = ""
        dblStart_order_by_parts_alternative_unit_recalc_factor = -1
        dblStart_order_by_parts_alternative_unit2_recalc_factor = -1
        bolDashboard_loaded = False
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents tabeTouch As System.Windows.Forms.TabControl
    Friend WithEvents tabpOrder As System.Windows.Forms.TabPage
    Friend WithEvents tabpSettings As System.Windows.Forms.TabPage
    Friend WithEvents gpbOrder_running_torder As System.Windows.Forms.GroupBox
    Friend WithEvents gpbOrder_coming_torders As System.Windows.Forms.GroupBox
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents lblOrder_running_torder As System.Windows.Forms.Label
    Friend WithEvents lblOrder_running_part As System.Windows.Forms.Label
    Friend WithEvents lblOrder_running_plan As System.Windows.Forms.Label
    Friend WithEvents lblOrder_running_prod As System.Windows.Forms.Label
    Friend WithEvents lblOrder_running_scrap As System.Windows.Forms.Label
    Friend WithEvents lblOrder_running_rest As System.Windows.Forms.Label
    Friend WithEvents lblOrder_coming_plan As System.Windows.Forms.Label
    Friend WithEvents lblOrder_coming_part As System.Windows.Forms.Label
    Friend WithEvents lblOrder_coming_torder As System.Windows.Forms.Label
    Friend WithEvents lblOrder_coming_plan_start As System.Windows.Forms.Label
    Friend WithEvents verify_machine_status As System.Windows.Forms.Timer

    Friend WithEvents gbpOrder_machine_status As System.Windows.Forms.GroupBox
    Friend WithEvents gpbOrder_stop_reason As System.Windows.Forms.GroupBox
    Friend WithEvents last_stop_reason As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_number_today As System.Windows.Forms.GroupBox
    Friend WithEvents gpbOrder_Muo As System.Windows.Forms.GroupBox
    Friend WithEvents ro_Panel1 As System.Windows.Forms.Panel

End Class
