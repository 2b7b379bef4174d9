Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.fensavolocal_se_8082
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each Completed event is its own member, so a handler attached to one never receives
        ''' completions raised through another, even where only a suffix differs in the name. With
        ''' no handler attached, VB's RaiseEvent does nothing.
        ''' </summary>
        Public Event fensavo_get_available_stopreasons_for_machine_20_0_19Completed As fensavo_get_available_stopreasons_for_machine_20_0_19CompletedEventHandler
        
        Public Event fensavo_get_selected_machines_having_stop_reasonCompleted As fensavo_get_selected_machines_having_stop_reasonCompletedEventHandler
        
        Public Event fensavo_delete_old_log_wsadminCompleted As fensavo_delete_old_log_wsadminCompletedEventHandler
        
        Public Event fensavo_create_checklist_line_20_0_9Completed As fensavo_create_checklist_line_20_0_9CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_20_0_9Completed As fensavo_update_checklist_line_20_0_9CompletedEventHandler
        
        Public Event fensavo_get_certificateCompleted As fensavo_get_certificateCompletedEventHandler
        
        Public Event fensavo_delete_certificateCompleted As fensavo_delete_certificateCompletedEventHandler
        
        ''' <summary>
        ''' The save and update certificate events each come in an unsuffixed and a _20_0_19 form,
        ''' so code that needs both must subscribe to both.
        ''' </summary>
        Public Event fensavo_save_certificateCompleted As fensavo_save_certificateCompletedEventHandler
        
        Public Event fensavo_save_certificate_20_0_19Completed As fensavo_save_certificate_20_0_19CompletedEventHandler
        
        Public Event fensavo_update_certificateCompleted As fensavo_update_certificateCompletedEventHandler
        
        Public Event fensavo_update_certificate_20_0_19Completed As fensavo_update_certificate_20_0_19CompletedEventHandler
        
        Public Event fensavo_create_internal_activity_selection_20_0_9Completed As fensavo_create_internal_activity_selection_20_0_9CompletedEventHandler
        
        Public Event fensavo_get_internal_activity_selection_20_0_9Completed As fensavo_get_internal_activity_selection_20_0_9CompletedEventHandler
        
        Public Event fensavo_clear_internal_activity_selection_20_0_9Completed As fensavo_clear_internal_activity_selection_20_0_9CompletedEventHandler
        
        Public Event fensavo_get_listCompleted As fensavo_get_listCompletedEventHandler
        
        ''' <summary>
        ''' The _20_0_9_2 event is separate from the _20_0_9 event, which makes five separate
        ''' checklist line creation events in all.
        ''' </summary>
        Public Event fensavo_create_checklist_line_20_0_9_2Completed As fensavo_create_checklist_line_20_0_9_2CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_20_0_14Completed As fensavo_create_checklist_line_20_0_14CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_21_9_0Completed As fensavo_create_checklist_line_21_9_0CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_21_12_0Completed As fensavo_create_checklist_line_21_12_0CompletedEventHandler
        
    End Class
    
End Namespace
