Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_delete_pivot_pivot_graph_overviewCompleted As fensavo_delete_pivot_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_unitsCompleted As fensavo_get_unitsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_unitsCompleted As fensavo_create_unitsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_units_21_10_0Completed As fensavo_create_units_21_10_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_unitsCompleted As fensavo_update_unitsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_units_21_10_0Completed As fensavo_update_units_21_10_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_unitsCompleted As fensavo_delete_unitsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_event_21_5_0Completed As fensavo_create_event_21_5_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_resource_from_machine_idCompleted As fensavo_get_erp_resource_from_machine_idCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_template_machineCompleted As fensavo_check_template_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_target_schedulesCompleted As fensavo_get_target_schedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_target_schedulesCompleted As fensavo_save_target_schedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_target_schedulesCompleted As fensavo_delete_target_schedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sf_historyCompleted As fensavo_get_sf_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_document_groupsCompleted As fensavo_get_document_groupsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_user_stopreasonsCompleted As fensavo_get_user_stopreasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_add_user_stop_reasonCompleted As fensavo_add_user_stop_reasonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_user_stop_reasonCompleted As fensavo_delete_user_stop_reasonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_user_stop_reason_list_selected_itemsCompleted As fensavo_get_user_stop_reason_list_selected_itemsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_admin_get_available_user_stopreasonsCompleted As fensavo_admin_get_available_user_stopreasonsCompletedEventHandler
        
    End Class
    
End Namespace
