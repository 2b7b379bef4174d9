Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.fensavolocal.se
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each versioned update event is a separate event, so a handler attached to one version's
        ''' event is never called through another version's event. Subscribe to the event whose name
        ''' matches the method actually invoked.
        ''' </summary>
        Public Event fensavo_update_internal_activity_20_0_14Completed As fensavo_update_internal_activity_20_0_14CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_21_12_0Completed As fensavo_update_internal_activity_21_12_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_22_8_0Completed As fensavo_update_internal_activity_22_8_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_24_0_0Completed As fensavo_update_internal_activity_24_0_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_24_1_0Completed As fensavo_update_internal_activity_24_1_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_24_4_0Completed As fensavo_update_internal_activity_24_4_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_24_5_0Completed As fensavo_update_internal_activity_24_5_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_24_6_0Completed As fensavo_update_internal_activity_24_6_0CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_25_3_0Completed As fensavo_update_internal_activity_25_3_0CompletedEventHandler
        
        ''' <summary>
        ''' Handlers must match the signature of the declared delegate type. If no handler is
        ''' attached, RaiseEvent on this event does nothing.
        ''' </summary>
        Public Event fensavo_get_report_listCompleted As fensavo_get_report_listCompletedEventHandler
        
        Public Event fensavo_add_machine_stop_reasonCompleted As fensavo_add_machine_stop_reasonCompletedEventHandler
        
        Public Event fensavo_delete_machine_stop_reasonCompleted As fensavo_delete_machine_stop_reasonCompletedEventHandler
        
        Public Event fensavo_delete_all_machine_stop_reasonsCompleted As fensavo_delete_all_machine_stop_reasonsCompletedEventHandler
        
        Public Event fensavo_add_machines_having_stop_reasonCompleted As fensavo_add_machines_having_stop_reasonCompletedEventHandler
        
        Public Event fensavo_delete_machines_having_stop_reasonCompleted As fensavo_delete_machines_having_stop_reasonCompletedEventHandler
        
        Public Event fensavo_delete_all_machines_having_stop_reasonCompleted As fensavo_delete_all_machines_having_stop_reasonCompletedEventHandler
        
        Public Event fensavo_get_available_machines_having_stop_reasonCompleted As fensavo_get_available_machines_having_stop_reasonCompletedEventHandler
        
        ''' <summary>
        ''' This and the unversioned form above are distinct events, so a listener must subscribe to
        ''' the one that matches its call.
        ''' </summary>
        Public Event fensavo_get_available_machines_having_stop_reason_20_0_19Completed As fensavo_get_available_machines_having_stop_reason_20_0_19CompletedEventHandler
        
    End Class
    
End Namespace
