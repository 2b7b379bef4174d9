Imports Advantech.Adam

' Members of frmetouch that its pieces set and read but that no piece declared.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ' Special-function switches: "active" when the machine has the function (set in check_special_functions), else "".
    Private special_function9_status As String
    Private special_function10_status As String
    Private special_function12_status As String
    Private special_function15_status As String
    Private special_function16_status As String
    Private special_function20_status As String
    Private special_function21_status As String
    Private special_function22_status As String
    Private special_function26_status As String
    Private special_function28_status As String
    Private special_function33_status As String
    Private special_function34_status As String
    Private special_function35_status As String
    Private special_function38_status As String
    Private special_function39_status As String
    Private special_function41_status As String
    Private special_function43_status As String
    Private special_function45_status As String
    Private special_function48_status As String
    Private special_function49_status As String
    Private special_function51_status As String
    Private special_function53_status As String
    Private special_function54_status As String
    Private special_function56_status As String
    Private special_function60_status As String
    Private special_function63_status As String
    Private special_function66_status As String
    Private special_function67_status As String
    Private special_function68_status As String
    Private special_function69_status As String
    Private special_function70_status As String
    Private special_function72_status As String
    Private special_function73_status As String
    Private special_function74_status As String
    Private special_function75_status As String
    Private special_function76_status As String
    Private special_function79_status As String
    Private special_function81_status As String
    Private special_function82_status As String
    Private special_function86_status As String
    Private special_function87_status As String
    Private special_function89_status As String
    Private special_function91_status As String
    Private special_function93_status As String
    Private special_function94_status As String
    Private special_function97_status As String
    Private special_function98_status As String
    Private special_function100_status As String
    Private special_function101_status As String
    Private special_function102_status As String
    Private special_function104_status As String
    Private special_function105_status As String
    Private special_function106_status As String
    Private special_function107_status As String
    Private special_function110_status As String
    Private special_function112_status As String
    Private special_function113_status As String
    Private special_function121_status As String
    Private special_function122_status As String
    Private special_function126_status As String
    Private special_function127_status As String
    Private special_function130_status As String
    Private special_function132_status As String
    Private special_function133_status As String
    Private special_function135_status As String
    Private special_function137_status As String
    Private special_function138_status As String
    Private special_function140_status As String
    Private special_function141_status As String
    Private special_function144_status As String
    Private special_function145_status As String
    Private special_function151_status As String
    Private special_function152_status As String
    Private special_function153_status As String
    Private special_function154_status As String
    Private special_function156_status As String
    Private special_function157_status As String
    Private special_function159_status As String
    Private special_function161_status As String
    Private special_function163_status As String
    Private special_function164_status As String
    Private special_function167_status As String
    Private special_function168_status As String
    Private special_function169_status As String
    Private special_function170_status As String
    Private special_function172_status As String
    Private special_function175_status As String
    Private special_function176_status As String
    Private special_function177_status As String
    Private special_function180_status As String
    Private special_function181_status As String
    Private special_function182_status As String
    Private special_function183_status As String
    Private special_function184_status As String
    Private special_function189_status As String
    Private special_function194_status As String
    Private special_function198_status As String
    Private special_function202_status As String
    Private special_function204_status As String
    Private special_function205_status As String
    Private special_function208_status As String
    Private special_function211_status As String
    Private special_function212_status As String
    Private special_function215_status As String
    Private special_function216_status As String
    Private special_function217_status As String
    Private special_function218_status As String
    Private special_function219_status As String
    Private special_function220_status As String
    Private special_function228_status As String
    Private special_function230_status As String
    Private special_function232_status As String
    Private special_function233_status As String
    Private special_function234_status As String
    Private special_function235_status As String
    Private special_function236_status As String
    Private special_function240_status As String
    Private special_function241_status As String
    Private special_function242_status As String
    Private special_function249_status As String
    Private special_function250_status As String
    Private special_function260_status As String
    Private special_function261_status As String
    Private special_function262_status As String
    Private special_function265_status As String
    Private special_function266_status As String
    Private special_function267_status As String
    Private special_function271_status As String
    Private special_function275_status As String
    Private special_function277_status As String
    Private special_function279_status As String
    Private special_function280_status As String
    Private special_function282_status As String
    Private special_function284_status As String
    Private special_function287_status As String
    Private special_function288_status As String
    Private special_function291_status As String
    Private special_function296_status As String
    Private special_function297_status As String
    Private special_function299_status As String
    Private special_function303_status As String
    Private special_function304_status As String
    Private special_function306_status As String
    Private special_function307_status As String
    Private special_function309_status As String
    Private special_function310_status As String
    Private special_function311_status As String
    Private special_function317_status As String
    Private special_function318_status As String
    Private special_function319_status As String
    Private special_function321_status As String
    Private special_function322_status As String
    Private special_function324_status As String
    Private special_function337_status As String
    Private special_function339_status As String
    Private special_function342_status As String
    Private special_function343_status As String
    Private special_function354_status As String
    Private special_function355_status As String
    Private special_function363_status As String
    Private special_function374_status As String
    Private special_function402_status As String
    Private special_function429_status As String

    ' Planned orders (p_, index = row + 1) and running orders (r_), filled from the order DataSets.
    Private p_SF174_status() As Integer
    Private p_SF306() As Boolean
    Private p_ZT_HD() As String
    Private p_alternative_unit_recalc_factor() As Double
    Private p_art_omf_alt_enhet() As Double
    Private p_art_sp_status() As Integer
    Private p_drawing() As String
    Private p_erp_resource() As String
    Private p_extra_description_1() As String
    Private p_extra_description_2() As String
    Private p_extra_description_3() As String
    Private p_extra_description_4() As String
    Private p_goods_location() As String
    Private p_man_factor_run() As Double
    Private p_man_factor_setup() As Double
    Private p_mother_tool_id() As String
    Private p_next_machine_id() As String
    Private p_op_desc() As String
    Private p_other_info_1() As String
    Private p_other_info_10() As String
    Private p_other_info_11() As String
    Private p_other_info_12() As String
    Private p_other_info_13() As String
    Private p_other_info_14() As String
    Private p_other_info_15() As String
    Private p_other_info_16() As String
    Private p_other_info_17() As String
    Private p_other_info_18() As String
    Private p_other_info_19() As String
    Private p_other_info_2() As String
    Private p_other_info_20() As String
    Private p_other_info_3() As String
    Private p_other_info_4() As String
    Private p_other_info_5() As String
    Private p_other_info_6() As String
    Private p_other_info_7() As String
    Private p_other_info_8() As String
    Private p_other_info_9() As String
    Private p_palett_type_finished() As String
    Private p_palett_type_raw() As String
    Private p_part_info_1() As String
    Private p_part_info_10() As String
    Private p_part_info_11() As String
    Private p_part_info_12() As String
    Private p_part_info_13() As String
    Private p_part_info_14() As String
    Private p_part_info_15() As String
    Private p_part_info_16() As String
    Private p_part_info_17() As String
    Private p_part_info_18() As String
    Private p_part_info_19() As String
    Private p_part_info_2() As String
    Private p_part_info_20() As String
    Private p_part_info_21() As String
    Private p_part_info_22() As String
    Private p_part_info_23() As String
    Private p_part_info_24() As String
    Private p_part_info_25() As String
    Private p_part_info_3() As String
    Private p_part_info_4() As String
    Private p_part_info_5() As String
    Private p_part_info_6() As String
    Private p_part_info_7() As String
    Private p_part_info_8() As String
    Private p_part_info_9() As String
    Private p_planned_SF339() As String
    Private p_planned_setup_time_SF322() As Double
    Private p_planned_time() As Double
    Private p_planned_unit_cost() As String
    Private p_prev_op_card_no() As String
    Private p_prev_op_qty() As Double
    Private p_priority() As Integer
    Private p_produced_op_qty() As Double
    Private p_rem_op_qty() As Double
    Private p_revision() As String
    Private p_sparr_rapp_torder() As Double
    Private p_unit_qty() As Double
    Private p_unit_weight() As Double
    Private p_yearly_qty() As Double
    Private r_alternative_unit_recalc_factor() As Double
    Private r_card_good_qty() As Double
    Private r_drawing() As String
    Private r_goods_location() As String
    Private r_other_info_1() As String
    Private r_other_info_10() As String
    Private r_other_info_2() As String
    Private r_other_info_3() As String
    Private r_other_info_4() As String
    Private r_other_info_5() As String
    Private r_other_info_6() As String
    Private r_other_info_7() As String
    Private r_other_info_8() As String
    Private r_other_info_9() As String
    Private r_pallet_flag_no() As Integer
    Private r_planned_time() As Double
    Private r_prev_op_qty() As Double
    Private r_revision() As String
    Private r_runqty() As Double
    Private r_strSF322_values() As Double
    Private r_strSF339_values() As String
    Private r_tool_status() As String
    Private r_wait_for_machine() As String
    Private r_ztHD() As String

    ' State kept between calls.
    Private AlStat_order_control As ArrayList
    Private objUcCALVAVO As ucCALVAVO
    Private arrDep() As Integer
    Private arrZone() As Integer
    Private arrCategory() As Integer
    Private Detail_order As Order
    Private strCard_no_started_order As String
    Private intShow_first_good_qty_history As Integer
    Private intScrap_number As Integer
    Private dsRunning_order_Monitor_info As DataSet
    Private read_planned_orders_success As Boolean
    Private intChoose As Integer
    Private strLast_order_started_by As String
    Private read_running_orders_success As Boolean
    Private dblSF175_suggested_setup_factor_setup As Double
    Private dblSF175_suggested_setup_factor_run As Double
    Private dblOPE_info() As Double
    Private dblCurrent_setup_calendar_duration As Double
    Private dblCurrent_detail As Double
    Private imgHD_whitesmoke As Image
    Private strLabel_card As String
    Private strSF123_card As String
    Private strPart_no_started_order As String
    Private dblToday_order_counter2 As Double
    Private dblFull_D2_count_prev As Double
    Private dblFull_D2_count As Double
    Private bolSF7 As Boolean
    Private bolChoose As Boolean
    Private adamTCP As AdamSocket
    Private SF313_counter As Integer
    Private strStop_reason_time As String
    Private strStopReasonUncodedStopWithText As String
    Private strSF339_column_OW As String
    Private strSF339_column_OPWO As String
    Private strNew_prepare_code As String
    Private lngPrev_memory_used As Long
    Private intShow_last_scrap_history As Integer
    Private intShow_last_good_qty_history As Integer
    Private bolSF212_show_menuitem As Boolean
    Private strOldStopReasonUncodedStopWithText As String
    Private sf313_signature As String
    Private intAdam_port As Integer
    Private iLast_known_prod_qty_order As Integer
    Private dtStartup_time_application As Date
    Private dblStart_order_by_parts_alternative_unit_recalc_factor As Double
    Private dblStart_order_by_parts_alternative_unit2_recalc_factor As Double
    Private dblLast_known_cycle_time_percent As Double
    Private dblLast_known_cycle_time As Double
    Private bolSF266_skip_prepare As Boolean
    Private bolSF236_show_warning As Boolean
    Private bolSF235_show_warning As Boolean
    Private bolSF234_show_warning As Boolean
    Private bolSF233_show_warning As Boolean
    Private bolSF232_show_warning As Boolean
    Private bolSF109 As Boolean
    Private bolOk_to_update_software As Boolean
    Private bolBatch_updated As Boolean
    Private read_running_orders_new_data As Boolean
    Private intStopUncodedStopWithText As Integer
    Private iUncoded_stops_shift24h_machine As Integer
    Private iUncoded_stops_shift24h_line As Integer
    Private iUncoded_stops_24h_zone As Integer
    Private iUncoded_stops_24h_machine As Integer
    Private iUncoded_stops_24h_line As Integer
    Private iUncoded_stops_24h_department As Integer
    Private iUncoded_stops_24h_category As Integer
    Private iUnacknowledged_alarms_machine As Integer
    Private iUnacknowledged_alarms_line As Integer
    Private iInternal_activities_count As Integer
    Private dtLast_status_update As Date
    Private dtCurrent_stop_time_start As Date
    Private dsPreviousLoadedOrders As DataSet
    Private dictDataManagerID As Dictionary(Of String, Integer)
    Private dblLast_read_rem_qty As Double
    Private dblCALVAVO_time_on_order_vs_planned As Double
    Private dblCALVAVO_header_value_real_speed As Double
    Private bolSF168 As Boolean
    Private bolGreen_printer As Boolean
    Private SF2_detail() As Integer
    Private m_order As Integer
    Private intRead_running_orders_retry_counter As Integer
    Private intCurrent_location As Integer
    Private intAdam_start As Integer
    Private intAdam_length As Integer
    Private iUncoded_stops_shift24h_zone As Integer
    Private iUncoded_stops_shift24h_department As Integer
    Private iUncoded_stops_shift24h_category As Integer
    Private dtNew_stop_reason_time As Date
    Private dblUnit_qty As Double
    Private dblRemaining_batch_qty As Double
    Private dblOEE_target_machine As Double
    Private dblCALVAVO_value_time_compared_to_planned As Double
    Private dblCALVAVO_header_value_planned_speed As Double
    Private colSF244_color As Color
    Private bolHelloOk As Boolean
    Private ucMachine_today_chart As ucSingle_value_vertical_chart
    Private strScrap_produced_current_shift_ro_2() As String
    Private strScrap_produced_current_shift_ro_1() As String
    Private strSF339_header_OW As String
    Private strSF339_header_OPWO As String
    Private strLoading_status As String
    Private strConsumption_tool_manuell_control_focused As String
    Private last_read_p_order_no As String
    Private intuncoded_performance_24h_line As Integer
    Private intUncoded_performance_24h_shift_line As Integer
    Private intSeconds_since_last_slide_update As Integer
    Private intEdited_stop_stop_code As String
    Private imgSF217 As Image
    Private imageRepository As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Private dtTime_verify_machine_status_last_run As Date
    Private dtLast_slide_update As Date
    Private dsSF133 As DataSet
    Private dsCheck_presence_at_machine As DataSet
    Private dblToday_total_cycle_time As Double
    Private dblP_today_old As Double
    Private dblObject_status_p_today As Double
    Private colButton_consumption_tool_manuell As Collection
    Private bolucRunning_orders_is_initialized As Boolean
    Private bolWarning_no_man_at_machine As Boolean
    Private bolUcRunning_orders_settings_loaded As Boolean
    Private bolSoftware_update As Boolean
    Private bolSF88_show_dashboard As Boolean
    Private bolSF6_order_started_by_part As Boolean
    Private bolOkToStopOrder As Boolean
    Private bolDashboard_loaded As Boolean
    Private arlProcess_logging As ArrayList
    Private SF2_location() As Integer
    Private SF114_sync_lock As Object
    ' Whether the current stop reason counts as production time (stop_reason_prod_time from the machine status).
    Private bolProd_time As Boolean
    Private p_o_selected As Integer
    Private r_o_selected As Integer

    ' Controls that the form's code sets up and translates.
    Friend WithEvents pbZTHD_ro_1 As PictureBox
    Friend WithEvents pbZTHD_ro_2 As PictureBox
    Friend WithEvents stop_reason_sep As ToolStripSeparator
    Friend WithEvents print_sep As ToolStripSeparator
    Friend WithEvents consumption_tool_sep As ToolStripSeparator
    Friend WithEvents lblTime_for_check As Label
    Friend WithEvents lblStart_up_scrap_prod_qty3 As Label
    Friend WithEvents lblStart_up_scrap_prod_qty2 As Label
    Friend WithEvents lblStart_up_scrap_prod_qty As Label
    Friend WithEvents lblStart_up_scrap_first_ready As Label
    Friend WithEvents lblMachine_stopped_warning_text As Label
    Friend WithEvents lblMachine_stopped_time As Label
    Friend WithEvents lblMachine_stopped_stoptime As Label
    Friend WithEvents lblMachine_stop_time_no_order As Label
    Friend WithEvents lblMachine_ro_mess As Label
    Friend WithEvents lblFirst_piece_time As Label
    Friend WithEvents lblCheck_for_new_file_update As Label
    Friend WithEvents lblCheck_for_new_file As Label
    Friend WithEvents btnSave_scrap As Button
    Friend WithEvents btnMachine_stopped_accept_stop As Button
    Friend WithEvents btnFirst_piece_control_cancel As Button
    Friend WithEvents btnAccept As Button

    ' Results of fensavo_create_order_cancellation_16_1_29, as after_stop_work_order reads them.
    Private Enum jobs
        no_action = -1
        flagged = 1
        no_new_qty = 2
        processed = 3
    End Enum
End Class
