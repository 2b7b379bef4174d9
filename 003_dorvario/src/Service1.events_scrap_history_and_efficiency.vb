Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_object_scrap_reason_per_categoryCompleted As fensavo_get_object_scrap_reason_per_categoryCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_historyCompleted As fensavo_get_scrap_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_history_2_3_OCompleted As fensavo_get_scrap_history_2_3_OCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_history_2_3_PCompleted As fensavo_get_scrap_history_2_3_PCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_history_3_0Completed As fensavo_get_scrap_history_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_reporting_historyCompleted As fensavo_reporting_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_history_from_clientCompleted As fensavo_get_scrap_history_from_clientCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_history_from_client_start_stop_dateCompleted As fensavo_get_scrap_history_from_client_start_stop_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_from_object_transactionCompleted As fensavo_get_scrap_from_object_transactionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_machine_dividedCompleted As fensavo_get_statistics_machine_dividedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_machine_divided_newCompleted As fensavo_get_statistics_machine_divided_newCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_department_effCompleted As fensavo_get_statistics_department_effCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_my_machines_effCompleted As fensavo_get_statistics_my_machines_effCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_zone_effCompleted As fensavo_get_statistics_zone_effCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_category_effCompleted As fensavo_get_statistics_category_effCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_departmentCompleted As fensavo_get_statistics_departmentCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_department_3_0_RCompleted As fensavo_get_statistics_department_3_0_RCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_department_3_0_ICompleted As fensavo_get_statistics_department_3_0_ICompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_department_3_0_JCompleted As fensavo_get_statistics_department_3_0_JCompletedEventHandler
    End Class
    
End Namespace
