Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_followup_internal_activitiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_followup_internal_activitiesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_followup_internal_activities_15_2_149CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_followup_internal_activities_15_2_149CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_history_per_day_pivot_graphCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_history_per_day_pivot_graphCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_history_scrap_pivot_graphCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_history_scrap_pivot_graphCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_history_work_order_pivot_graphCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_history_work_order_pivot_graphCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_internal_activity_action_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_internal_activity_action_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_internal_activity_action_list_2_5_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_internal_activity_action_list_2_5_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_internal_activity_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_internal_activity_checklistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_log_book_list_2_4_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_log_book_list_2_4_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_log_book_list_2_4_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_log_book_list_2_4_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_log_book_location_2_3_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_log_book_location_2_3_KCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_log_book_tool_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_log_book_tool_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_analysis_16_1_77CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_analysis_16_1_77CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_analysis_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_analysis_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_analysis_run_stop_time_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_analysis_run_stop_time_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_analysis_run_stop_time_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_analysis_run_stop_time_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_analysis_run_stop_time_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_analysis_run_stop_time_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_earned_hour_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_earned_hour_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_earned_hour_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_earned_hour_3_0_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_eff_per_24_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_eff_per_24_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_eff_per_24_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_eff_per_24_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_eff_per_intervalCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_eff_per_intervalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_eff_week_16_1_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_eff_week_16_1_27CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_eff_week_2_6_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_eff_week_2_6_HCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_eff_week_3_0_OCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_eff_week_3_0_OCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_hourCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_hourCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_hour_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_hour_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_hour_20_0_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_hour_20_0_23CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_hour_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_hour_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_hour_dep_2_6_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_hour_dep_2_6_HCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_machine_stopCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_machine_stopCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_man_hourCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_man_hourCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_man_hour_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_man_hour_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_1_run_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_1_run_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_1_run_time_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_1_run_time_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_1_stop_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_1_stop_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_1_stop_time_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_1_stop_time_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_1_stop_time_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_1_stop_time_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_2_run_time_15_2_150CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_2_run_time_15_2_150CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_2_run_time_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_2_run_time_16_1_118CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_2_stop_time_15_2_150CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_2_stop_time_15_2_150CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_2_stop_time_16_1_116CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_2_stop_time_16_1_116CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_2_stop_time_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_2_stop_time_16_1_118CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_data_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_data_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_data_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_data_insertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_data_insert_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_data_insert_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_data_insert_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_data_insert_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_department_per_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_department_per_weekCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_per_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_per_weekCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_per_week_2_6_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_per_week_2_6_KCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_per_week_department_zone_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_per_week_department_zone_categoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_per_week_department_zone_category_2_6_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_per_week_department_zone_category_2_6_KCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_run_time_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_run_time_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_run_time_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_run_time_3_0_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_to_excel_run_time_from_oee_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_to_excel_run_time_from_oee_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_oee_to_excel_stop_time_from_oee_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_oee_to_excel_stop_time_from_oee_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_on_latest_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_on_latest_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_op_card_analysisCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_op_card_analysisCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_ortCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_ortCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_departmentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_departmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_department_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_department_2_6_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_department_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_department_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_department_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_department_3_0_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_detailedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_detailedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_detailed_21_12_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_detailed_21_12_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_detailed_22_7_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_detailed_22_7_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_detailed_23_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_detailed_23_1_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_different_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_different_unitsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_different_units_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_different_units_15_2_161CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_report_different_units_20_0_26CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_report_different_units_20_0_26CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_production_time_follow_up_excelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_production_time_follow_up_excelCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_run_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_run_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_run_time_15_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_run_time_15_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_run_time_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_run_time_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_run_time_2_6_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_run_time_2_6_HCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrapCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrapCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_SF17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_SF17CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_differenceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_differenceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_difference_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_difference_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_difference_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_difference_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_difference_per_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_difference_per_weekCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_difference_per_week_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_difference_per_week_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_on_latest_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_on_latest_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_pivot_graphCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_pivot_graphCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_pivot_graph_16_1_35CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_pivot_graph_16_1_35CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_pivot_graph_good_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_pivot_graph_good_qtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_to_object_batch_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_to_object_batch_unitsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_to_object_batch_units_16_1_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_to_object_batch_units_16_1_23CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_scrap_visualisationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_scrap_visualisationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_2_6_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_2_6_ECompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_3_0_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_3_0_KCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_3_0_MCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_3_0_N_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_3_0_N_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_average_time_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_average_time_3_0_RCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_time_deviationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_time_deviationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_time_deviation_16_1_16CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_time_deviation_16_1_16CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_utilization_degreeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_utilization_degreeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_setup_utilization_degree_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_setup_utilization_degree_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_special_function2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_special_function2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_special_function2_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_special_function2_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_list_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_list_16_1_44CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_list_20_0_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_list_20_0_14CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_list_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_list_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_list_3_0_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_list_3_0_GCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_list_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_list_3_0_MCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_list_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_list_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_2_3_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_2_3_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_2_6_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_departmentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_departmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_department_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_department_2_6_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_newCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_with_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_with_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_with_time_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_with_time_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stop_reason_with_time_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stop_reason_with_time_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stopreason_analysCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analysCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stopreason_analys_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_15_2_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_report_stopreason_analys_16_1_29CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_16_1_29CompletedEventArgs)
