' Declares the completion events of a SOAP-over-HTTP client proxy class, covering shift handover
' reports, headers, schedules, comments and signatures, machine cycle data, stop reason history,
' finished work orders, planned manpower, message group users and a connection check. Each event
' has its own delegate type, so a handler attached with AddHandler or through a WithEvents field
' must match that delegate's signature. Option Strict Off allows late binding and implicit
' narrowing conversions in this class.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The numeric suffix is part of the event name, so this is a separate event from any other
        ''' report event, and handlers do not carry over between them.
        ''' </summary>
        Public Event fensavo_create_shift_overhand_report_24_2_1Completed As fensavo_create_shift_overhand_report_24_2_1CompletedEventHandler
        
        Public Event fensavo_get_shift_overhand_headersCompleted As fensavo_get_shift_overhand_headersCompletedEventHandler
        
        Public Event fensavo_get_shift_overhand_schedulesCompleted As fensavo_get_shift_overhand_schedulesCompletedEventHandler
        
        Public Event fensavo_get_shift_handoverCompleted As fensavo_get_shift_handoverCompletedEventHandler
        
        Public Event fensavo_update_shift_overhand_schedule_last_and_next_runCompleted As fensavo_update_shift_overhand_schedule_last_and_next_runCompletedEventHandler
        
        Public Event fensavo_update_shift_overhand_commentCompleted As fensavo_update_shift_overhand_commentCompletedEventHandler
        
        ''' <summary>
        ''' The three signature-update events are independent, so a caller must attach a handler to
        ''' each variant it uses.
        ''' </summary>
        Public Event fensavo_update_shift_overhand_signatureCompleted As fensavo_update_shift_overhand_signatureCompletedEventHandler
        
        Public Event fensavo_update_shift_overhand_signature_20_0_18Completed As fensavo_update_shift_overhand_signature_20_0_18CompletedEventHandler
        
        Public Event fensavo_update_shift_overhand_signature_21_2_0Completed As fensavo_update_shift_overhand_signature_21_2_0CompletedEventHandler
        
        Public Event fensavo_get_shift_handover_headerCompleted As fensavo_get_shift_handover_headerCompletedEventHandler
        
        Public Event fensavo_get_machine_cycles_per_hourCompleted As fensavo_get_machine_cycles_per_hourCompletedEventHandler
        
        Public Event fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompleted As fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompletedEventHandler
        
        Public Event fensavo_get_machine_cycle_timestampsCompleted As fensavo_get_machine_cycle_timestampsCompletedEventHandler
        
        ''' <summary>
        ''' Finished work orders and the production report's finished work orders raise separate
        ''' events.
        ''' </summary>
        Public Event fensavo_get_finished_work_ordersCompleted As fensavo_get_finished_work_ordersCompletedEventHandler
        
        Public Event fensavo_get_production_report_work_order_finished_work_ordersCompleted As fensavo_get_production_report_work_order_finished_work_ordersCompletedEventHandler
        
        Public Event fensavo_update_planned_man_qtyCompleted As fensavo_update_planned_man_qtyCompletedEventHandler
        
        Public Event fensavo_get_message_group_users_with_use_emailCompleted As fensavo_get_message_group_users_with_use_emailCompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent on an event with no attached handlers does nothing, so
        ''' subscribing to any of these events is optional.
        ''' </summary>
        Public Event fensavo_verify_webservice_connection_with_companyCompleted As fensavo_verify_webservice_connection_with_companyCompletedEventHandler
        
    End Class
    
End Namespace
