' Declares, in one part of the partial SOAP client proxy Service1, a public event for each web
' operation's completion, each typed by the delegate whose name adds EventHandler to the event
' name. Callers attach handlers with AddHandler or through a WithEvents variable, and RaiseEvent
' does nothing when no handler is attached, so an unsubscribed completion goes unnoticed. Because
' the class is Partial, these events belong to the same Service1 type as its other parts, and only
' code inside Service1 can raise them.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The numeric suffix makes this an event of its own, so a handler attached to the
        ''' machine-position consumption-tool event further down is not called for this one.
        ''' </summary>
        Public Event fensavo_get_consumption_tool_history_2_5_2Completed As fensavo_get_consumption_tool_history_2_5_2CompletedEventHandler
        
        Public Event fensavo_get_daughter_companiesCompleted As fensavo_get_daughter_companiesCompletedEventHandler
        
        Public Event fensavo_get_mother_companyCompleted As fensavo_get_mother_companyCompletedEventHandler
        
        Public Event fensavo_get_cabin_listCompleted As fensavo_get_cabin_listCompletedEventHandler
        
        Public Event fensavo_get_sys_text_dataCompleted As fensavo_get_sys_text_dataCompletedEventHandler
        
        ''' <summary>
        ''' The server_admin events are separate from their plain counterparts, so a handler
        ''' attached to fensavo_get_sys_text_dataCompleted is not attached here.
        ''' </summary>
        Public Event fensavo_server_admin_get_sys_text_dataCompleted As fensavo_server_admin_get_sys_text_dataCompletedEventHandler
        
        Public Event fensavo_get_sys_text_translation_dataCompleted As fensavo_get_sys_text_translation_dataCompletedEventHandler
        
        Public Event fensavo_get_company_specific_translationCompleted As fensavo_get_company_specific_translationCompletedEventHandler
        
        Public Event fensavo_server_admin_get_sys_text_translation_dataCompleted As fensavo_server_admin_get_sys_text_translation_dataCompletedEventHandler
        
        Public Event fensavo_get_company_dataCompleted As fensavo_get_company_dataCompletedEventHandler
        
        Public Event fensavo_server_admin_get_company_dataCompleted As fensavo_server_admin_get_company_dataCompletedEventHandler
        
        Public Event fensavo_get_client_page_name_dataCompleted As fensavo_get_client_page_name_dataCompletedEventHandler
        
        Public Event fensavo_server_admin_get_client_page_name_dataCompleted As fensavo_server_admin_get_client_page_name_dataCompletedEventHandler
        
        Public Event fensavo_get_machine_positionCompleted As fensavo_get_machine_positionCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_machine_position_by_porderCompleted As fensavo_get_consumption_tool_machine_position_by_porderCompletedEventHandler
        
        ''' <summary>
        ''' Each of these three stop-reason events, the suffixed ones included, is separate, so a
        ''' caller must subscribe to the event whose name matches the operation it calls.
        ''' </summary>
        Public Event fensavo_get_stop_reason_list_translatedCompleted As fensavo_get_stop_reason_list_translatedCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_list_translated_2_5Completed As fensavo_get_stop_reason_list_translated_2_5CompletedEventHandler
        
        Public Event fensavo_get_stop_reason_list_translated_3_0_CCompleted As fensavo_get_stop_reason_list_translated_3_0_CCompletedEventHandler
        
    End Class
    
End Namespace
