Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_deviation_statistics_3_0Completed As fensavo_get_deviation_statistics_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_deviation_statistics_todayCompleted As fensavo_get_deviation_statistics_todayCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_deviation_statistics_from_dateCompleted As fensavo_get_deviation_statistics_from_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_deviation_statistics_from_to_dateCompleted As fensavo_get_deviation_statistics_from_to_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_deviation_statisticsCompleted As fensavo_report_deviation_statisticsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_deviation_statistics_15_2_15Completed As fensavo_report_deviation_statistics_15_2_15CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pickinglist_MonitorCompleted As fensavo_get_pickinglist_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pickinglist_fensavoCompleted As fensavo_get_pickinglist_fensavoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pickinglist_errorsCompleted As fensavo_get_pickinglist_errorsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_art_id_MonitorCompleted As fensavo_get_art_id_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_art_desc_MonitorCompleted As fensavo_get_art_desc_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_prodgr_desc_MonitorCompleted As fensavo_get_prodgr_desc_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_pickinglist_fensavoCompleted As fensavo_delete_pickinglist_fensavoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pickinglist_status_fensavoCompleted As fensavo_update_pickinglist_status_fensavoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pickinglist_error_text_fensavoCompleted As fensavo_update_pickinglist_error_text_fensavoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_pickinglist_entry_MonitorCompleted As fensavo_create_pickinglist_entry_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_pickinglist_entry_MonitorCompleted As fensavo_delete_pickinglist_entry_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_monitor_part_by_stop_codeCompleted As fensavo_get_monitor_part_by_stop_codeCompletedEventHandler
        
    End Class
    
End Namespace
