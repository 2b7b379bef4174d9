' Declares completion events on a SOAP client proxy, which gets HTTP SOAP call support from the
' framework's SoapHttpClientProtocol. Each event has its own handler delegate type, and that type
' fixes the arguments a subscriber receives. Callers attach handlers with AddHandler or
' WithEvents.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' A handler attached here sees only raises that happen after it is attached, because VB events
    ''' do not replay earlier raises.
    ''' </summary>
    Public Event fensavo_jh_ws_templateCompleted As fensavo_jh_ws_templateCompletedEventHandler

    Public Event fensavo_get_erp_connectiontype_machinesCompleted As fensavo_get_erp_connectiontype_machinesCompletedEventHandler

    Public Event fensavo_get_planned_orders_Pyramid_connectiontype7Completed As fensavo_get_planned_orders_Pyramid_connectiontype7CompletedEventHandler

    Public Event export_pyramid_base_tablesCompleted As export_pyramid_base_tablesCompletedEventHandler

    Public Event fensavo_get_SF240_alternativesCompleted As fensavo_get_SF240_alternativesCompletedEventHandler

    Public Event fensavo_create_sf240_recordCompleted As fensavo_create_sf240_recordCompletedEventHandler

    Public Event fensavo_change_tool_idCompleted As fensavo_change_tool_idCompletedEventHandler

    Public Event fensavo_get_SF242_tool_IDCompleted As fensavo_get_SF242_tool_IDCompletedEventHandler

    Public Event fensavo_initiate_monitor_tool_relationsCompleted As fensavo_initiate_monitor_tool_relationsCompletedEventHandler

    Public Event fensavo_create_missing_Monitor_toolsCompleted As fensavo_create_missing_Monitor_toolsCompletedEventHandler

    Public Event fensavo_get_graphical_history_data_for_machinesCompleted As fensavo_get_graphical_history_data_for_machinesCompletedEventHandler

    ''' <summary>
    ''' Keeping separate single and batch events lets a subscriber tell the two results apart
    ''' without inspecting the arguments.
    ''' </summary>
    Public Event fensavo_increment_wo_pallet_flag_noCompleted As fensavo_increment_wo_pallet_flag_noCompletedEventHandler

    Public Event fensavo_increment_wo_pallet_flag_no_batchCompleted As fensavo_increment_wo_pallet_flag_no_batchCompletedEventHandler

    ''' <summary>
    ''' If no handler is attached when this event is raised, RaiseEvent does nothing and no error
    ''' occurs.
    ''' </summary>
    Public Event fensavo_get_sf90_pallet_flag_history_16_1_116Completed As fensavo_get_sf90_pallet_flag_history_16_1_116CompletedEventHandler

    Public Event fensavo_get_employee_signed_in_MonitorCompleted As fensavo_get_employee_signed_in_MonitorCompletedEventHandler

    Public Event fensavo_get_operation_texts_16_1_118Completed As fensavo_get_operation_texts_16_1_118CompletedEventHandler

    Public Event fensavo_get_sf244_used_prefixesCompleted As fensavo_get_sf244_used_prefixesCompletedEventHandler

    Public Event fensavo_get_SF244_dataCompleted As fensavo_get_SF244_dataCompletedEventHandler

End Class
