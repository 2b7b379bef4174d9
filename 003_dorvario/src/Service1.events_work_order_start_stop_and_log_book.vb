' Declares the events of a SOAP web-service client class derived from SoapHttpClientProtocol,
' covering work order start and stop, cycle time reset, machine blocking, log book, attention text
' and server administration calls. Each event has its own delegate type. Subscribers attach with
' AddHandler, or with a WithEvents field and Handles, while only code inside Service1 can raise
' the events with RaiseEvent.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so callers may
        ''' leave any of these events unsubscribed.
        ''' </summary>
        Public Event fensavo_get_machine_blocking_statusCompleted As fensavo_get_machine_blocking_statusCompletedEventHandler
        
        Public Event fensavo_get_unique_stop_reasonsCompleted As fensavo_get_unique_stop_reasonsCompletedEventHandler
        
        Public Event fensavo_get_special_function_stateCompleted As fensavo_get_special_function_stateCompletedEventHandler
        
        ''' <summary>
        ''' The start events come in two numbered variants, each with a separate delegate, so a
        ''' handler attached to one never receives the other.
        ''' </summary>
        Public Event fensavo_start_work_order_15_2_164Completed As fensavo_start_work_order_15_2_164CompletedEventHandler
        
        Public Event fensavo_delete_old_log_wsCompleted As fensavo_delete_old_log_wsCompletedEventHandler
        
        Public Event fensavo_server_admin_update_reportlist_LandenexCompleted As fensavo_server_admin_update_reportlist_LandenexCompletedEventHandler
        
        Public Event fensavo_server_admin_update_status_codes_LandenexCompleted As fensavo_server_admin_update_status_codes_LandenexCompletedEventHandler
        
        Public Event fensavo_start_work_order_16_1_12Completed As fensavo_start_work_order_16_1_12CompletedEventHandler
        
        Public Event fensavo_reset_cycle_timeCompleted As fensavo_reset_cycle_timeCompletedEventHandler
        
        ''' <summary>
        ''' The three numbered stop events are independent of one another, and a caller must
        ''' subscribe to the one matching the variant it uses.
        ''' </summary>
        Public Event fensavo_stop_work_order_16_1_14Completed As fensavo_stop_work_order_16_1_14CompletedEventHandler
        
        Public Event fensavo_stop_work_order_16_1_32Completed As fensavo_stop_work_order_16_1_32CompletedEventHandler
        
        Public Event fensavo_stop_work_order_16_1_33Completed As fensavo_stop_work_order_16_1_33CompletedEventHandler
        
        Public Event fensavo_get_log_book_list_2_4_GCompleted As fensavo_get_log_book_list_2_4_GCompletedEventHandler
        
        Public Event fensavo_report_log_book_tool_listCompleted As fensavo_report_log_book_tool_listCompletedEventHandler
        
        Public Event fensavo_get_log_book_recordCompleted As fensavo_get_log_book_recordCompletedEventHandler
        
        ''' <summary>
        ''' The four attention events each have their own delegate, so handlers for one form never
        ''' fire for another.
        ''' </summary>
        Public Event fensavo_get_attention_textCompleted As fensavo_get_attention_textCompletedEventHandler
        
        Public Event fensavo_get_attention_webpageCompleted As fensavo_get_attention_webpageCompletedEventHandler
        
        Public Event fensavo_get_attention_text_listCompleted As fensavo_get_attention_text_listCompletedEventHandler
        
        Public Event fensavo_get_attention_text_content_listCompleted As fensavo_get_attention_text_content_listCompletedEventHandler
        
    End Class
    
End Namespace
