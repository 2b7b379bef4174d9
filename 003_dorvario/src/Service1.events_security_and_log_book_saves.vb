' Declares a set of public events on a SOAP client proxy class that inherits
' SoapHttpClientProtocol. Each event's delegate type carries the event's own name plus
' EventHandler, so every event has its own handler signature. Subscribers attach with AddHandler
' or through a WithEvents field, and each handler must match its event's delegate exactly. The
' class is partial, so these declarations join the other Service1 members compiled with it.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event keeps its own invocation list, so RaiseEvent on one event calls only the
        ''' handlers added to that event. Raising an event that has no handlers does nothing.
        ''' </summary>
        Public Event dratenex_security_per_siteCompleted As dratenex_security_per_siteCompletedEventHandler
        
        Public Event dratenex_security_page_nameCompleted As dratenex_security_page_nameCompletedEventHandler
        
        Public Event fensavo_stopresaon_reportCompleted As fensavo_stopresaon_reportCompletedEventHandler
        
        Public Event fensavo_check_consumption_toolCompleted As fensavo_check_consumption_toolCompletedEventHandler
        
        Public Event fensavo_save_manuell_setup_timeCompleted As fensavo_save_manuell_setup_timeCompletedEventHandler
        
        Public Event fensavo_save_internal_activity_action_listCompleted As fensavo_save_internal_activity_action_listCompletedEventHandler
        
        Public Event fensavo_save_log_book_machineCompleted As fensavo_save_log_book_machineCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from fensavo_save_log_book_machineCompleted. A handler on one
        ''' does not receive the other's notifications.
        ''' </summary>
        Public Event fensavo_save_log_book_machine_2_3_KCompleted As fensavo_save_log_book_machine_2_3_KCompletedEventHandler
        
        ''' <summary>
        ''' fensavo_save_log_book and its suffixed variants below (2_3_K, 2_3_L, 2_4_B) are four
        ''' distinct events, so a handler must be added to each one it should hear.
        ''' </summary>
        Public Event fensavo_save_log_bookCompleted As fensavo_save_log_bookCompletedEventHandler
        
        Public Event fensavo_save_log_book_2_3_KCompleted As fensavo_save_log_book_2_3_KCompletedEventHandler
        
        Public Event fensavo_save_log_book_2_3_LCompleted As fensavo_save_log_book_2_3_LCompletedEventHandler
        
        Public Event fensavo_save_log_book_2_4_BCompleted As fensavo_save_log_book_2_4_BCompletedEventHandler
        
        Public Event fensavo_save_log_book_timeCompleted As fensavo_save_log_book_timeCompletedEventHandler
        
        Public Event fensavo_save_log_book_materialCompleted As fensavo_save_log_book_materialCompletedEventHandler
        
        Public Event fensavo_save_planned_workorderCompleted As fensavo_save_planned_workorderCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from fensavo_save_planned_workorderCompleted, so handlers on either
        ''' event see only their own notifications.
        ''' </summary>
        Public Event fensavo_save_planned_workorder_3_0Completed As fensavo_save_planned_workorder_3_0CompletedEventHandler
        
        Public Event dratenex_sysadmCompleted As dratenex_sysadmCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from dratenex_sysadmCompleted, so handlers on either event see
        ''' only their own notifications.
        ''' </summary>
        Public Event dratenex_sysadm_3_0Completed As dratenex_sysadm_3_0CompletedEventHandler
        
        ''' <summary>
        ''' The delete and save scrap transaction events are independent, so subscribing to one
        ''' gives no notice of the other.
        ''' </summary>
        Public Event fensavo_delete_scrap_object_transactionCompleted As fensavo_delete_scrap_object_transactionCompletedEventHandler
        
        Public Event fensavo_save_scrap_object_transactionCompleted As fensavo_save_scrap_object_transactionCompletedEventHandler
        
    End Class
    
End Namespace
