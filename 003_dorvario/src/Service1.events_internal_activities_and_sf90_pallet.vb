' Declares the completion events of a SOAP web service client, which inherits
' SoapHttpClientProtocol for its HTTP transport. Each event is typed by its own handler delegate,
' so a subscriber's method must match that delegate's signature. Subscribers attach with
' AddHandler or through a WithEvents field. Option Strict Off lets this file use late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A Public Event lets outside code only add or remove handlers; only Service1 itself can
        ''' raise it, with RaiseEvent.
        ''' </summary>
        Public Event fensavo_update_stop_and_stop_note_3_0_SCompleted As fensavo_update_stop_and_stop_note_3_0_SCompletedEventHandler
        
        Public Event fensavo_assembly_event_loggCompleted As fensavo_assembly_event_loggCompletedEventHandler
        
        Public Event fensavo_get_internal_activitiesCompleted As fensavo_get_internal_activitiesCompletedEventHandler
        
        Public Event fensavo_save_internal_activityCompleted As fensavo_save_internal_activityCompletedEventHandler
        
        Public Event fensavo_create_internal_activityCompleted As fensavo_create_internal_activityCompletedEventHandler
        
        Public Event fensavo_create_internal_activity_schemaCompleted As fensavo_create_internal_activity_schemaCompletedEventHandler
        
        Public Event fensavo_get_company_with_report_runnerCompleted As fensavo_get_company_with_report_runnerCompletedEventHandler
        
        ''' <summary>
        ''' This event and each suffixed sf90_create_pallet_flag_record event are separate events,
        ''' so a handler attached to one is not invoked when another is raised.
        ''' </summary>
        Public Event sf90_create_pallet_flag_recordCompleted As sf90_create_pallet_flag_recordCompletedEventHandler
        
        Public Event sf90_create_pallet_flag_record_16_1_59Completed As sf90_create_pallet_flag_record_16_1_59CompletedEventHandler
        
        Public Event Update_internal_pallet_qty_SF90Completed As Update_internal_pallet_qty_SF90CompletedEventHandler
        
        Public Event sf90_create_pallet_flag_record_16_1_124Completed As sf90_create_pallet_flag_record_16_1_124CompletedEventHandler
        
        Public Event update_next_package_by_card_noCompleted As update_next_package_by_card_noCompletedEventHandler
        
        Public Event sf90_create_pallet_flag_record_21_5_0Completed As sf90_create_pallet_flag_record_21_5_0CompletedEventHandler
        
        Public Event update_SF90_customer_pallet_height_at_record_noCompleted As update_SF90_customer_pallet_height_at_record_noCompletedEventHandler
        
        Public Event fensavo_is_order_runningCompleted As fensavo_is_order_runningCompletedEventHandler
        
        Public Event fensavo_get_machine_run_timeCompleted As fensavo_get_machine_run_timeCompletedEventHandler
        
        Public Event fensavo_get_order_good_qtyCompleted As fensavo_get_order_good_qtyCompletedEventHandler
        
        Public Event fensavo_get_order_calendar_timeCompleted As fensavo_get_order_calendar_timeCompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handlers does nothing, so
        ''' subscribing to any of these events is optional.
        ''' </summary>
        Public Event fensavo_get_order_machine_cyclesCompleted As fensavo_get_order_machine_cyclesCompletedEventHandler
        
    End Class
    
End Namespace
