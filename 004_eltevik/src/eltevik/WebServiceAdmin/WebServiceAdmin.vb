Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.WebServiceAdmin
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each completion event is separate, so a handler attached to an unsuffixed event is never
        ''' called for its suffixed counterpart, or the other way round. Subscribe to the event that
        ''' matches the call actually made.
        ''' </summary>
        Public Event fensavo_update_message_group_v23_6_0Completed As fensavo_update_message_group_v23_6_0CompletedEventHandler
        
        Public Event fensavo_save_message_group_23_6_0Completed As fensavo_save_message_group_23_6_0CompletedEventHandler
        
        Public Event fensavo_save_message_groupCompleted As fensavo_save_message_groupCompletedEventHandler
        
        Public Event fensavo_get_message_groupCompleted As fensavo_get_message_groupCompletedEventHandler
        
        Public Event fensavo_get_message_group_usersCompleted As fensavo_get_message_group_usersCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from fensavo_get_message_group_usersCompleted, so listening to
        ''' one does not catch the other.
        ''' </summary>
        Public Event fensavo_get_message_group_users_nogroupCompleted As fensavo_get_message_group_users_nogroupCompletedEventHandler
        
        Public Event fensavo_save_message_group_usersCompleted As fensavo_save_message_group_usersCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from fensavo_save_message_group_usersCompleted.
        ''' </summary>
        Public Event fensavo_save_message_group_users_24_1_0Completed As fensavo_save_message_group_users_24_1_0CompletedEventHandler
        
        Public Event fensavo_delete_message_group_usersCompleted As fensavo_delete_message_group_usersCompletedEventHandler
        
        ''' <summary>
        ''' The "all" delete reports through its own event, not through
        ''' fensavo_delete_message_group_usersCompleted.
        ''' </summary>
        Public Event fensavo_delete_message_group_users_allCompleted As fensavo_delete_message_group_users_allCompletedEventHandler
        
        Public Event fensavo_update_message_group_usersCompleted As fensavo_update_message_group_usersCompletedEventHandler
        
        Public Event fensavo_update_process_value_module_settingsCompleted As fensavo_update_process_value_module_settingsCompletedEventHandler
        
        Public Event fensavo_save_module_settingsCompleted As fensavo_save_module_settingsCompletedEventHandler
        
        Public Event fensavo_delete_module_settingsCompleted As fensavo_delete_module_settingsCompletedEventHandler
        
        Public Event fensavo_get_process_value_module_settingsCompleted As fensavo_get_process_value_module_settingsCompletedEventHandler
        
        Public Event fensavo_get_machine_lines_listCompleted As fensavo_get_machine_lines_listCompletedEventHandler
        
        Public Event fensavo_delete_machine_lineCompleted As fensavo_delete_machine_lineCompletedEventHandler
        
        Public Event fensavo_save_machine_lineCompleted As fensavo_save_machine_lineCompletedEventHandler
        
        Public Event fensavo_get_machine_list_3_0_1Completed As fensavo_get_machine_list_3_0_1CompletedEventHandler
        
        Public Event fensavo_get_special_function_stateCompleted As fensavo_get_special_function_stateCompletedEventHandler
    End Class
End Namespace
