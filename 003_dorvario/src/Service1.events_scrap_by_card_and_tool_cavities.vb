' Declares completion events on the SOAP client proxy class Service1, which inherits
' SoapHttpClientProtocol. The events cover scrap lists and totals by card number, scrap reason
' categories, tool IDs and cavities, document and user settings, stop-reason colours and setup
' time. Each event has its own handler delegate type, so a subscriber attaches to one operation's
' completion at a time. Option Strict Off allows late binding and implicit narrowing conversions
' throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event belongs to the proxy instance, so a handler must be attached with AddHandler
        ''' or a WithEvents field before it can be notified.
        ''' </summary>
        Public Event fensavo_get_scrap_list_by_card_noCompleted As fensavo_get_scrap_list_by_card_noCompletedEventHandler
        
        Public Event fensavo_get_scrap_total_by_card_noCompleted As fensavo_get_scrap_total_by_card_noCompletedEventHandler
        
        Public Event fensavo_get_produced_and_scrap_by_current_shiftCompleted As fensavo_get_produced_and_scrap_by_current_shiftCompletedEventHandler
        
        Public Event fensavo_get_scrap_reason_categoriesCompleted As fensavo_get_scrap_reason_categoriesCompletedEventHandler
        
        Public Event fensavo_get_scrap_reason_by_categoryCompleted As fensavo_get_scrap_reason_by_categoryCompletedEventHandler
        
        Public Event fensavo_delete_scrap_by_category_from_cardCompleted As fensavo_delete_scrap_by_category_from_cardCompletedEventHandler
        
        Public Event fensavo_get_unit_qty_planned_orderCompleted As fensavo_get_unit_qty_planned_orderCompletedEventHandler
        
        Public Event fensavo_get_etouch_document_settingsCompleted As fensavo_get_etouch_document_settingsCompletedEventHandler
        
        Public Event fensavo_get_etouch_user_settingsCompleted As fensavo_get_etouch_user_settingsCompletedEventHandler
        
        Public Event fensavo_get_tool_id_planned_work_orderCompleted As fensavo_get_tool_id_planned_work_orderCompletedEventHandler
        
        Public Event fensavo_verify_tool_idCompleted As fensavo_verify_tool_idCompletedEventHandler
        
        ''' <summary>
        ''' Three separate tool-cavity events follow, each with a distinct delegate type, so a
        ''' handler for one does not receive the others.
        ''' </summary>
        Public Event fensavo_get_tool_cavitiesCompleted As fensavo_get_tool_cavitiesCompletedEventHandler
        
        Public Event fensavo_get_tool_cavities_planned_orderCompleted As fensavo_get_tool_cavities_planned_orderCompletedEventHandler
        
        Public Event fensavo_get_tool_cavities_2Completed As fensavo_get_tool_cavities_2CompletedEventHandler
        
        Public Event fensavo_get_running_order_by_card_noCompleted As fensavo_get_running_order_by_card_noCompletedEventHandler
        
        ''' <summary>
        ''' These two events use the attention_ prefix, unlike the fensavo_ events around them, and
        ''' are subscribed to by those exact names.
        ''' </summary>
        Public Event attention_get_control_backcolor_stopreason_red_yellow_greenCompleted As attention_get_control_backcolor_stopreason_red_yellow_greenCompletedEventHandler
        
        Public Event attention_get_current_stop_reason_colorCompleted As attention_get_current_stop_reason_colorCompletedEventHandler
        
        Public Event fensavo_get_setup_time_by_p_orderCompleted As fensavo_get_setup_time_by_p_orderCompletedEventHandler
        
    End Class
    
End Namespace
