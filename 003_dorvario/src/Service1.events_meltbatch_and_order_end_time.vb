Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_set_EAN_Code_Verified_StatusCompleted As fensavo_set_EAN_Code_Verified_StatusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_EAN_Code_Verified_StatusCompleted As fensavo_get_EAN_Code_Verified_StatusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_Monitor_get_DB_ChangesCompleted As fensavo_server_admin_Monitor_get_DB_ChangesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_ex_select_Meltbatch_at_Start_orderCompleted As fensavo_ex_select_Meltbatch_at_Start_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_MeltBatchCompleted As fensavo_set_MeltBatchCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_production_variantCompleted As fensavo_set_production_variantCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_Create_work_order_consumption_tool_data_3_0Completed As fensavo_eTouch_Create_work_order_consumption_tool_data_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompleted As fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompletedEventHandler
        
        '''<remarks/>
        Public Event update_local_sys_Monitor_order_sensitive_changesCompleted As update_local_sys_Monitor_order_sensitive_changesCompletedEventHandler
        
        '''<remarks/>
        Public Event clear_Planning_at_Machine_MonitorCompleted As clear_Planning_at_Machine_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_Cycle_Time_Running_OrderCompleted As fensavo_get_Cycle_Time_Running_OrderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_EndTimeCompleted As fensavo_get_EndTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_end_timeCompleted As fensavo_get_order_end_timeCompletedEventHandler
        
        '''<remarks/>
        Public Event attention_Overview1_DataCompleted As attention_Overview1_DataCompletedEventHandler
        
        '''<remarks/>
        Public Event attention_overview1_data_erp_connectedCompleted As attention_overview1_data_erp_connectedCompletedEventHandler
        
        '''<remarks/>
        Public Event attention_DataListViewCompleted As attention_DataListViewCompletedEventHandler
        
        '''<remarks/>
        Public Event update_Remaining_Time_all_Running_MachinesCompleted As update_Remaining_Time_all_Running_MachinesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRemainingTimePercentageCompleted As GetRemainingTimePercentageCompletedEventHandler
        
    End Class
    
End Namespace
