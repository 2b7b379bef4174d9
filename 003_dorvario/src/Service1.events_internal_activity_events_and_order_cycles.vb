' Declares the completion events of a SOAP-over-HTTP client proxy built on SoapHttpClientProtocol,
' which holds the endpoint Url, Credentials and Timeout its calls use. Each event is typed by a
' delegate with a matching name, so a subscriber's method must fit that delegate's signature.
' Option Strict Off lets the class use late binding and implicit narrowing conversions without
' compile errors.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callers attach handlers with AddHandler, or with Handles on a WithEvents field of this
        ''' class. In Visual Basic, raising an event with no handlers attached does nothing, so
        ''' subscribing is optional.
        ''' </summary>
        Public Event fensavo_update_work_order_datesCompleted As fensavo_update_work_order_datesCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_eventsCompleted As fensavo_get_internal_activity_eventsCompletedEventHandler
        
        Public Event fensavo_get_new_eventsCompleted As fensavo_get_new_eventsCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_events_activeCompleted As fensavo_get_internal_activity_events_activeCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_record_noCompleted As fensavo_get_internal_activity_record_noCompletedEventHandler
        
        Public Event fensavo_update_occurred_eventCompleted As fensavo_update_occurred_eventCompletedEventHandler
        
        Public Event fensavo_create_eventCompleted As fensavo_create_eventCompletedEventHandler
        
        Public Event fensavo_clear_internal_activity_valuesCompleted As fensavo_clear_internal_activity_valuesCompletedEventHandler
        
        Public Event fensavo_get_machine_running_ordersCompleted As fensavo_get_machine_running_ordersCompletedEventHandler
        
        Public Event fensavo_delete_old_eventsCompleted As fensavo_delete_old_eventsCompletedEventHandler
        
        ''' <summary>
        ''' The numeric suffix is part of the name and must match the delegate type's name exactly,
        ''' as for the other suffixed events below.
        ''' </summary>
        Public Event fensavo_adjust_stop_reason_15_2_103Completed As fensavo_adjust_stop_reason_15_2_103CompletedEventHandler
        
        Public Event fensavo_get_order_machine_cycles_15_2_105Completed As fensavo_get_order_machine_cycles_15_2_105CompletedEventHandler
        
        Public Event fensavo_get_order_good_qty_15_2_105Completed As fensavo_get_order_good_qty_15_2_105CompletedEventHandler
        
        Public Event fensavo_get_machine_run_time_15_2_105Completed As fensavo_get_machine_run_time_15_2_105CompletedEventHandler
        
        Public Event fensavo_get_order_calendar_time_15_2_105Completed As fensavo_get_order_calendar_time_15_2_105CompletedEventHandler
        
        Public Event fensavo_get_machines_running_part_no_15_2_105Completed As fensavo_get_machines_running_part_no_15_2_105CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_owner_15_2_105Completed As fensavo_update_internal_activity_owner_15_2_105CompletedEventHandler
        
        Public Event fensavo_get_default_translationCompleted As fensavo_get_default_translationCompletedEventHandler
        
        ''' <summary>
        ''' Like every event here, this one is Public, so any holder of a Service1 reference may
        ''' subscribe. Removing a handler that was never added is silently ignored.
        ''' </summary>
        Public Event fensavo_set_running_wo_pallet_flag_noCompleted As fensavo_set_running_wo_pallet_flag_noCompletedEventHandler
        
    End Class
    
End Namespace
