' Declares on Service1, a SOAP HTTP client proxy class, one public completion event per service
' operation, each typed by its own handler delegate, so callers can subscribe to the outcome of a
' specific operation. Option Strict Off lets this file use late binding and implicit narrowing
' conversions, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event name is an operation name plus a Completed suffix, in the event-based
        ''' asynchronous style, and handlers attach through AddHandler or through a WithEvents field
        ''' with Handles.
        ''' </summary>
        Public Event fensavo_finish_up_sys_text_synchCompleted As fensavo_finish_up_sys_text_synchCompletedEventHandler
        
        Public Event fensavo_create_cancel_records_for_p_orderCompleted As fensavo_create_cancel_records_for_p_orderCompletedEventHandler
        
        Public Event fensavo_update_wo_row_SF290Completed As fensavo_update_wo_row_SF290CompletedEventHandler
        
        Public Event fensavo_get_eTouch_machine_list_form_settingsCompleted As fensavo_get_eTouch_machine_list_form_settingsCompletedEventHandler
        
        Public Event fensavo_write_eTouch_machine_list_form_settingsCompleted As fensavo_write_eTouch_machine_list_form_settingsCompletedEventHandler
        
        Public Event fensavo_get_SF292_stopcode_21_3_0Completed As fensavo_get_SF292_stopcode_21_3_0CompletedEventHandler
        
        Public Event fensavo_get_sf291_operationslistCompleted As fensavo_get_sf291_operationslistCompletedEventHandler
        
        Public Event fensavo_ws_log_from_appCompleted As fensavo_ws_log_from_appCompletedEventHandler
        
        Public Event fensavo_get_WISE_machine_listCompleted As fensavo_get_WISE_machine_listCompletedEventHandler
        
        Public Event fensavo_get_sf_stateCompleted As fensavo_get_sf_stateCompletedEventHandler
        
        ''' <summary>
        ''' The buffer events come in get and reset pairs for the machine, company and part scopes,
        ''' alongside this reset across all buffers and the separate gets for all machines and for
        ''' work orders.
        ''' </summary>
        Public Event fensavo_reset_all_buffersCompleted As fensavo_reset_all_buffersCompletedEventHandler
        
        Public Event fensavo_get_machine_bufferedCompleted As fensavo_get_machine_bufferedCompletedEventHandler
        
        Public Event fensavo_get_all_machine_bufferedCompleted As fensavo_get_all_machine_bufferedCompletedEventHandler
        
        Public Event fensavo_reset_machine_bufferCompleted As fensavo_reset_machine_bufferCompletedEventHandler
        
        Public Event fensavo_get_company_bufferedCompleted As fensavo_get_company_bufferedCompletedEventHandler
        
        Public Event fensavo_reset_company_bufferCompleted As fensavo_reset_company_bufferCompletedEventHandler
        
        Public Event fensavo_get_parts_bufferedCompleted As fensavo_get_parts_bufferedCompletedEventHandler
        
        Public Event fensavo_reset_part_bufferCompleted As fensavo_reset_part_bufferCompletedEventHandler
        
        Public Event fensavo_get_work_order_bufferedCompleted As fensavo_get_work_order_bufferedCompletedEventHandler
        
    End Class
    
End Namespace
