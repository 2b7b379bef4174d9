' Declares, on the SOAP client proxy Service1, a set of public completion events for web
' operations on system messages, graphical history data, tool lists, company lookups, SF148 status
' and work order or action list updates. Each event has its own handler delegate, so callers
' subscribe per operation with AddHandler or WithEvents, and only handlers attached to a given
' event are called when it is raised.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Every event is typed by a delegate whose name is the event name plus EventHandler, so
        ''' changing a delegate's signature changes what every subscriber to that event must accept.
        ''' </summary>
        Public Event fensavo_create_system_messageCompleted As fensavo_create_system_messageCompletedEventHandler
        
        Public Event fensavo_get_SF144_instructionCompleted As fensavo_get_SF144_instructionCompletedEventHandler
        
        Public Event fensavo_get_graphical_history_dataCompleted As fensavo_get_graphical_history_dataCompletedEventHandler
        
        ''' <summary>
        ''' The interval variant has its own event and delegate, so a handler attached only to plain
        ''' graphical history data is not called for interval results.
        ''' </summary>
        Public Event fensavo_get_graphical_history_data_intervalCompleted As fensavo_get_graphical_history_data_intervalCompletedEventHandler
        
        Public Event fensavo_get_new_system_message_emailsCompleted As fensavo_get_new_system_message_emailsCompletedEventHandler
        
        Public Event fensavo_update_system_message_statusCompleted As fensavo_update_system_message_statusCompletedEventHandler
        
        Public Event fensavo_show_tool_listCompleted As fensavo_show_tool_listCompletedEventHandler
        
        Public Event fensavo_get_n_top_deviations_15_2_155Completed As fensavo_get_n_top_deviations_15_2_155CompletedEventHandler
        
        Public Event fensavo_get_company_with_report_runner_15_2_156Completed As fensavo_get_company_with_report_runner_15_2_156CompletedEventHandler
        
        Public Event fensavo_get_company_with_internal_activities_15_2_156Completed As fensavo_get_company_with_internal_activities_15_2_156CompletedEventHandler
        
        Public Event fensavo_get_company_with_print_jobCompleted As fensavo_get_company_with_print_jobCompletedEventHandler
        
        ''' <summary>
        ''' Reading and updating the last-checked system messages are separate events, so a handler
        ''' on one is not called when the other finishes.
        ''' </summary>
        Public Event fensavo_get_last_checked_sys_messagesCompleted As fensavo_get_last_checked_sys_messagesCompletedEventHandler
        
        Public Event fensavo_update_last_checked_sys_messagesCompleted As fensavo_update_last_checked_sys_messagesCompletedEventHandler
        
        Public Event fensavo_get_system_messagesCompleted As fensavo_get_system_messagesCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from fensavo_create_system_messageCompleted, so a handler
        ''' attached to one is not called when the other finishes.
        ''' </summary>
        Public Event fensavo_create_system_message_15_2_157Completed As fensavo_create_system_message_15_2_157CompletedEventHandler
        
        Public Event fensavo_get_user_with_sys_message_for_companyCompleted As fensavo_get_user_with_sys_message_for_companyCompletedEventHandler
        
        Public Event fensavo_check_sf148_statusCompleted As fensavo_check_sf148_statusCompletedEventHandler
        
        Public Event fensavo_update_running_work_order_planned_quantityCompleted As fensavo_update_running_work_order_planned_quantityCompletedEventHandler
        
        ''' <summary>
        ''' Renaming an event or its delegate here without changing the other breaks compilation,
        ''' because each declaration refers to its delegate type by name.
        ''' </summary>
        Public Event fensavo_update_internal_activity_action_list_status_15_2_159Completed As fensavo_update_internal_activity_action_list_status_15_2_159CompletedEventHandler
    End Class
    
End Namespace
