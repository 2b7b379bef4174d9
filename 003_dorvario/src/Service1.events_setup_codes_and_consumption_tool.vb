Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_machines_running_orders_direct_connectedCompleted As fensavo_get_machines_running_orders_direct_connectedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_next_card_noCompleted As fensavo_get_next_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF16_OPE_dataCompleted As fensavo_get_SF16_OPE_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_picking_list_after_printing_pallet_flagCompleted As fensavo_create_picking_list_after_printing_pallet_flagCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_calendar_time_between_datesCompleted As fensavo_get_calendar_time_between_datesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_direct_connectedCompleted As fensavo_get_machine_direct_connectedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_add_to_my_qtyCompleted As fensavo_add_to_my_qtyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_next_pgCompleted As fensavo_get_next_pgCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_storage_logCompleted As fensavo_get_storage_logCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_setup_noteCompleted As fensavo_update_setup_noteCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_setup_codesCompleted As fensavo_get_setup_codesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_setup_codeCompleted As fensavo_set_setup_codeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_consumption_tool_change_statusCompleted As fensavo_get_consumption_tool_change_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_tool_id_availabilityCompleted As fensavo_tool_id_availabilityCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_single_consumption_tool_dataCompleted As fensavo_get_single_consumption_tool_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_consumption_tool_combination_3_0_ACompleted As fensavo_get_running_consumption_tool_combination_3_0_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_consumption_tool_machine_part_3_0_ACompleted As fensavo_check_consumption_tool_machine_part_3_0_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_consumption_toolCompleted As fensavo_save_consumption_toolCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_consumption_tool_by_porderCompleted As fensavo_get_running_consumption_tool_by_porderCompletedEventHandler
        
    End Class
    
End Namespace
