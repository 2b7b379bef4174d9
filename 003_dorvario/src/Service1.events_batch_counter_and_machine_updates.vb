Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_update_batch_counter_26ACompleted As fensavo_update_batch_counter_26ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_batch_counter_2_6_ACompleted As fensavo_update_batch_counter_2_6_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_machine_to_run_timeCompleted As fensavo_update_machine_to_run_timeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_machine_to_stop_timeCompleted As fensavo_update_machine_to_stop_timeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pallet_flagCompleted As fensavo_update_pallet_flagCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pallet_flag_2_5_BCompleted As fensavo_update_pallet_flag_2_5_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_prepare_statusCompleted As fensavo_update_prepare_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_prepare_status_16_1_98Completed As fensavo_update_prepare_status_16_1_98CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_stop_all_running_orders_3_0_CCompleted As fensavo_stop_all_running_orders_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_stop_all_running_orders_3_0_SCompleted As fensavo_stop_all_running_orders_3_0_SCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_stop_all_running_orders_20_0_23Completed As fensavo_stop_all_running_orders_20_0_23CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_scrap_noteCompleted As fensavo_update_scrap_noteCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_scrap_note_3_0_SCompleted As fensavo_update_scrap_note_3_0_SCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_tool_service_resetCompleted As fensavo_tool_service_resetCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_machine_priorityCompleted As fensavo_update_machine_priorityCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_machine_priority_2_4_ICompleted As fensavo_update_machine_priority_2_4_ICompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_machine_priority_3_0_SCompleted As fensavo_update_machine_priority_3_0_SCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_KPICompleted As fensavo_update_KPICompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_erp_transfer_flagCompleted As fensavo_update_erp_transfer_flagCompletedEventHandler
        
    End Class
    
End Namespace
