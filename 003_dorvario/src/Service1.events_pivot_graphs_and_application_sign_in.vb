' Declares public events on Service1, a class built on the framework's SOAP-over-HTTP client base
' class. Each event has its own delegate type, so a subscriber must supply a handler matching that
' delegate's signature. The events hold no state here. Visual Basic allows RaiseEvent only inside
' the declaring class, so only Service1 itself can raise them.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' An event with no handlers attached is Nothing, and RaiseEvent on it does nothing.
        ''' Callers therefore need not subscribe to events they never use.
        ''' </summary>
        Public Event fensavo_get_internal_activity_events_active_16_1_15Completed As fensavo_get_internal_activity_events_active_16_1_15CompletedEventHandler
        
        Public Event fensavo_report_setup_time_deviation_16_1_16Completed As fensavo_report_setup_time_deviation_16_1_16CompletedEventHandler
        
        Public Event fensavo_get_active_internal_activity_of_typeCompleted As fensavo_get_active_internal_activity_of_typeCompletedEventHandler
        
        Public Event fensavo_get_top_work_order_in_timestamp_on_machineCompleted As fensavo_get_top_work_order_in_timestamp_on_machineCompletedEventHandler
        
        ''' <summary>
        ''' Each pivot graph event has a distinct delegate type. A handler attached with AddHandler
        ''' or Handles to one of them fits another only if both delegates have the same signature.
        ''' </summary>
        Public Event fensavo_report_history_per_day_pivot_graphCompleted As fensavo_report_history_per_day_pivot_graphCompletedEventHandler
        
        Public Event fensavo_report_history_work_order_pivot_graphCompleted As fensavo_report_history_work_order_pivot_graphCompletedEventHandler
        
        Public Event fensavo_update_internal_activity_work_order_infoCompleted As fensavo_update_internal_activity_work_order_infoCompletedEventHandler
        
        Public Event fensavo_internal_activity_set_status_on_activity_and_checklistCompleted As fensavo_internal_activity_set_status_on_activity_and_checklistCompletedEventHandler
        
        Public Event fensavo_close_old_eventsCompleted As fensavo_close_old_eventsCompletedEventHandler
        
        Public Event fensavo_report_history_scrap_pivot_graphCompleted As fensavo_report_history_scrap_pivot_graphCompletedEventHandler
        
        Public Event fensavo_get_monitor_delivery_infoCompleted As fensavo_get_monitor_delivery_infoCompletedEventHandler
        
        Public Event fensavo_get_monitor_customer_infoCompleted As fensavo_get_monitor_customer_infoCompletedEventHandler
        
        Public Event fensavo_application_sign_inCompleted As fensavo_application_sign_inCompletedEventHandler
        
        Public Event fensavo_check_version_upgradeCompleted As fensavo_check_version_upgradeCompletedEventHandler
        
        Public Event fensavo_get_object_system_update_listCompleted As fensavo_get_object_system_update_listCompletedEventHandler
        
        Public Event fensavo_get_monitor_work_order_info_from_work_order_noCompleted As fensavo_get_monitor_work_order_info_from_work_order_noCompletedEventHandler
        
        Public Event fensavo_get_opc_process_values_16_1_17Completed As fensavo_get_opc_process_values_16_1_17CompletedEventHandler
        
        ''' <summary>
        ''' SF158 is used exactly as it appears in the event name.
        ''' </summary>
        Public Event fensavo_get_SF158_valueCompleted As fensavo_get_SF158_valueCompletedEventHandler
    End Class
    
End Namespace
