Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Only code in this class can raise these events, since RaiseEvent works only in the
        ''' declaring type. Raising an event that has no handlers does nothing.
        ''' </summary>
        Public Event fensavo_delete_assembly_articlesCompleted As fensavo_delete_assembly_articlesCompletedEventHandler
        
        Public Event fensavo_get_assembly_articlesCompleted As fensavo_get_assembly_articlesCompletedEventHandler
        
        ''' <summary>
        ''' Each event has its own delegate type, so a handler is bound to one operation and never
        ''' hears about the others finishing.
        ''' </summary>
        Public Event fensavo_assembly_part_is_assignedCompleted As fensavo_assembly_part_is_assignedCompletedEventHandler
        
        Public Event fensavo_get_process_values_sortedCompleted As fensavo_get_process_values_sortedCompletedEventHandler
        
        Public Event fensavo_get_machine_opc_action_item_listCompleted As fensavo_get_machine_opc_action_item_listCompletedEventHandler
        
        Public Event fensavo_delete_machine_opc_action_itemCompleted As fensavo_delete_machine_opc_action_itemCompletedEventHandler
        
        Public Event fensavo_update_machine_opc_action_itemCompleted As fensavo_update_machine_opc_action_itemCompletedEventHandler
        
        Public Event fensavo_create_machine_opc_action_itemCompleted As fensavo_create_machine_opc_action_itemCompletedEventHandler
        
        Public Event fensavo_get_process_value_limits_16_1_1Completed As fensavo_get_process_value_limits_16_1_1CompletedEventHandler
        
        ''' <summary>
        ''' The 16_1_77 and 22_5_0 updates are separate events. A handler on one is not called when
        ''' the other finishes.
        ''' </summary>
        Public Event fensavo_update_process_value_limits_16_1_77Completed As fensavo_update_process_value_limits_16_1_77CompletedEventHandler
        
        Public Event fensavo_update_process_value_limits_22_5_0Completed As fensavo_update_process_value_limits_22_5_0CompletedEventHandler
        
        ''' <summary>
        ''' The create operations are split the same way. Subscribe to both if either may be called.
        ''' </summary>
        Public Event fensavo_create_process_value_limits_16_1_77Completed As fensavo_create_process_value_limits_16_1_77CompletedEventHandler
        
        Public Event fensavo_create_process_value_limits_22_5_0Completed As fensavo_create_process_value_limits_22_5_0CompletedEventHandler
        
        Public Event fensavo_delete_process_value_limitsCompleted As fensavo_delete_process_value_limitsCompletedEventHandler
        
        Public Event fensavo_get_machine_opc_action_listCompleted As fensavo_get_machine_opc_action_listCompletedEventHandler
        
        Public Event fensavo_create_process_value_groupCompleted As fensavo_create_process_value_groupCompletedEventHandler
        
        Public Event fensavo_update_process_value_groupCompleted As fensavo_update_process_value_groupCompletedEventHandler
        
        Public Event fensavo_delete_process_value_groupCompleted As fensavo_delete_process_value_groupCompletedEventHandler
        
        Public Event fensavo_delete_machine_opc_actionCompleted As fensavo_delete_machine_opc_actionCompletedEventHandler
        
    End Class
    
End Namespace
