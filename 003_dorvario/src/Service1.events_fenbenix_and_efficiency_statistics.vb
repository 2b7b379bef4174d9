' Declares completion events for a SOAP web service client whose base class,
' SoapHttpClientProtocol, handles the HTTP and XML transport. Each event pairs one service
' operation with a delegate type of the same name plus EventHandler. A handler must be attached
' before an event is raised to receive that notification. Option Strict Off permits late binding
' and implicit narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The machine and TAK report events carry the 16_1_13 suffix, while the stop-reason and
        ''' efficiency events carry 15_2_37, so a handler must use the full suffixed name.
        ''' </summary>
        Public Event fensavo_get_machines_16_1_13Completed As fensavo_get_machines_16_1_13CompletedEventHandler
        
        Public Event fensavo_get_fenbenix_test_overviewCompleted As fensavo_get_fenbenix_test_overviewCompletedEventHandler
        
        Public Event fensavo_convert_from_stoptime_to_runtimeCompleted As fensavo_convert_from_stoptime_to_runtimeCompletedEventHandler
        
        Public Event fensavo_report_TAK_data_16_1_13Completed As fensavo_report_TAK_data_16_1_13CompletedEventHandler
        
        ''' <summary>
        ''' Getting and saving the same overview row raise separate events, so code that tracks a
        ''' save must subscribe to the save event, not the get event.
        ''' </summary>
        Public Event fensavo_get_fenbenix_overview_rowCompleted As fensavo_get_fenbenix_overview_rowCompletedEventHandler
        
        Public Event fensavo_save_fenbenix_overview_rowCompleted As fensavo_save_fenbenix_overview_rowCompletedEventHandler
        
        Public Event fensavo_get_activities_with_timestampCompleted As fensavo_get_activities_with_timestampCompletedEventHandler
        
        Public Event fensavo_report_TAK_data_employee_insertCompleted As fensavo_report_TAK_data_employee_insertCompletedEventHandler
        
        Public Event fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37Completed As fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37CompletedEventHandler
        
        Public Event fensavo_get_stop_without_stopreason_2_4_I_15_2_37Completed As fensavo_get_stop_without_stopreason_2_4_I_15_2_37CompletedEventHandler
        
        Public Event fensavo_get_partial_specific_stop_reason_info_15_2_37Completed As fensavo_get_partial_specific_stop_reason_info_15_2_37CompletedEventHandler
        
        Public Event fensavo_split_stop_reason_by_dates_15_2_37Completed As fensavo_split_stop_reason_by_dates_15_2_37CompletedEventHandler
        
        Public Event fensavo_report_stop_reason_with_time_15_2_37Completed As fensavo_report_stop_reason_with_time_15_2_37CompletedEventHandler
        
        ''' <summary>
        ''' The department, zone, category and machine efficiency results each arrive through a
        ''' separate event and a separate delegate type.
        ''' </summary>
        Public Event fensavo_get_statistics_department_eff_15_2_37Completed As fensavo_get_statistics_department_eff_15_2_37CompletedEventHandler
        
        Public Event fensavo_get_statistics_zone_eff_15_2_37Completed As fensavo_get_statistics_zone_eff_15_2_37CompletedEventHandler
        
        Public Event fensavo_get_statistics_category_eff_15_2_37Completed As fensavo_get_statistics_category_eff_15_2_37CompletedEventHandler
        
        Public Event fensavo_get_machine_eff_15_2_37Completed As fensavo_get_machine_eff_15_2_37CompletedEventHandler
        
    End Class
    
End Namespace
