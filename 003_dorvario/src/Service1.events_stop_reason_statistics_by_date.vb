Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_zone_3_0_CCompleted As fensavo_get_statistics_stop_reason_zone_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_zone_3_0_DCompleted As fensavo_get_statistics_stop_reason_zone_3_0_DCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_category_3_0_CCompleted As fensavo_get_statistics_stop_reason_category_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_category_3_0_DCompleted As fensavo_get_statistics_stop_reason_category_3_0_DCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompleted As fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompleted As fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompleted As fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompleted As fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompleted As fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompleted As fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompleted As fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_historyCompleted As fensavo_get_stop_reason_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_extended_stop_reason_historyCompleted As fensavo_get_extended_stop_reason_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_extended_stop_reason_history_3_0_NCompleted As fensavo_get_extended_stop_reason_history_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_extended_stop_reason_history_3_0_SCompleted As fensavo_get_extended_stop_reason_history_3_0_SCompletedEventHandler
        
    End Class
    
End Namespace
