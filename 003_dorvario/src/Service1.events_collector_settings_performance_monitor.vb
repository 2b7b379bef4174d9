Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Event fensavo_get_company_scrap_queue_length_centralCompleted As fensavo_get_company_scrap_queue_length_centralCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_is_sf_active_on_any_machineCompleted As fensavo_is_sf_active_on_any_machineCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_calculate_planned_and_possible_production_todayCompleted As fensavo_calculate_planned_and_possible_production_todayCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_narrow_log_tablesCompleted As fensavo_get_narrow_log_tablesCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_performance_monitor_get_sql_loadCompleted As fensavo_performance_monitor_get_sql_loadCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_performance_monitor_get_sql_unused_indexesCompleted As fensavo_performance_monitor_get_sql_unused_indexesCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_update_machine_settings_20_0_21Completed As fensavo_update_machine_settings_20_0_21CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_update_machine_settings_21_9_0Completed As fensavo_update_machine_settings_21_9_0CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_check_escalation_levelCompleted As fensavo_check_escalation_levelCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_send_message_to_message_groupCompleted As fensavo_send_message_to_message_groupCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_last_order_with_tool_on_machineCompleted As fensavo_get_last_order_with_tool_on_machineCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_upload_collector_machine_settingsCompleted As fensavo_upload_collector_machine_settingsCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_collector_get_machine_settingsCompleted As fensavo_collector_get_machine_settingsCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_nice_label_pallet_flag_history_viewCompleted As fensavo_get_nice_label_pallet_flag_history_viewCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_check_prepare_status_beyond_plannedCompleted As fensavo_check_prepare_status_beyond_plannedCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_number_of_reportings_on_palletCompleted As fensavo_get_number_of_reportings_on_palletCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_create_monitor_agv_reportingCompleted As fensavo_create_monitor_agv_reportingCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_create_monitor_agv_reporting_24_6_0Completed As fensavo_create_monitor_agv_reporting_24_6_0CompletedEventHandler

End Class
