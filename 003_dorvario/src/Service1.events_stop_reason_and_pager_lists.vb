Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_extended_stop_reason_history_3_0_TCompleted As fensavo_get_extended_stop_reason_history_3_0_TCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_extended_stop_reason_history_alt_interval_16_1_12Completed As fensavo_get_extended_stop_reason_history_alt_interval_16_1_12CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_manuell_setup_time_hstCompleted As fensavo_get_manuell_setup_time_hstCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reasonCompleted As fensavo_get_stop_reasonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_all_stop_reasonCompleted As fensavo_get_all_stop_reasonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_all_stop_reason_2_4_ACompleted As fensavo_get_all_stop_reason_2_4_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_all_stop_reason_3_0_RCompleted As fensavo_get_all_stop_reason_3_0_RCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_without_stop_reason_from_tmp_tableCompleted As fensavo_get_stop_without_stop_reason_from_tmp_tableCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_without_stop_reason_from_tmp_table_2_4_ICompleted As fensavo_get_stop_without_stop_reason_from_tmp_table_2_4_ICompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_without_stopreason_2_4_ICompleted As fensavo_get_stop_without_stopreason_2_4_ICompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_listCompleted As fensavo_get_stop_reason_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_setup_stop_reason_listCompleted As fensavo_get_setup_stop_reason_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_list_3_0_BCompleted As fensavo_get_stop_reason_list_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrapreason_listCompleted As fensavo_get_scrapreason_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pager_listCompleted As fensavo_get_pager_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pagerCompleted As fensavo_get_pagerCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pager_group_listCompleted As fensavo_get_pager_group_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machines_with_log_bookCompleted As fensavo_get_machines_with_log_bookCompletedEventHandler
        
    End Class
    
End Namespace
