' Declares the public events of the Service1 SOAP client proxy, which inherits its HTTP transport
' and XML serialization from SoapHttpClientProtocol. Each event has its own delegate type, so a
' subscriber gets a handler signature specific to that one report operation. Because the class is
' Partial, these events join the rest of its declarations in one type.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Every event here is an ordinary Visual Basic event. Callers subscribe with AddHandler or
        ''' with WithEvents and Handles, and raising an event that has no subscribers does nothing.
        ''' </summary>
        Public Event fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15Completed As fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2Completed As fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2CompletedEventHandler
        
        Public Event fensavo_report_machine_analysis_run_stop_time_2_6_ICompleted As fensavo_report_machine_analysis_run_stop_time_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_machine_analysis_run_stop_time_15_2_15Completed As fensavo_report_machine_analysis_run_stop_time_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_machine_analysis_run_stop_time_3_0_NCompleted As fensavo_report_machine_analysis_run_stop_time_3_0_NCompletedEventHandler
        
        Public Event fensavo_report_machine_analysis_3_0_NCompleted As fensavo_report_machine_analysis_3_0_NCompletedEventHandler
        
        Public Event fensavo_report_log_book_location_2_3_KCompleted As fensavo_report_log_book_location_2_3_KCompletedEventHandler
        
        Public Event fensavo_report_log_book_list_2_4_ACompleted As fensavo_report_log_book_list_2_4_ACompletedEventHandler
        
        Public Event fensavo_report_log_book_list_2_4_BCompleted As fensavo_report_log_book_list_2_4_BCompletedEventHandler
        
        ''' <summary>
        ''' The oee_data report events and the later oee_data_insert events are distinct events, so
        ''' a handler attached to one never receives notifications raised for the other.
        ''' </summary>
        Public Event fensavo_report_oee_dataCompleted As fensavo_report_oee_dataCompletedEventHandler
        
        Public Event fensavo_report_oee_data_2_6_ICompleted As fensavo_report_oee_data_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_TAK_data_3_0_MCompleted As fensavo_report_TAK_data_3_0_MCompletedEventHandler
        
        Public Event fensavo_report_production_report_different_unitsCompleted As fensavo_report_production_report_different_unitsCompletedEventHandler
        
        Public Event fensavo_report_TAK_data_3_0_NCompleted As fensavo_report_TAK_data_3_0_NCompletedEventHandler
        
        Public Event fensavo_report_oee_data_insertCompleted As fensavo_report_oee_data_insertCompletedEventHandler
        
        Public Event fensavo_report_oee_data_insert_2_6_ICompleted As fensavo_report_oee_data_insert_2_6_ICompletedEventHandler
        
        ''' <summary>
        ''' Handlers attached to one event run in the order they were added, synchronously on
        ''' whichever thread raises the event.
        ''' </summary>
        Public Event fensavo_report_oee_data_insert_3_0_CCompleted As fensavo_report_oee_data_insert_3_0_CCompletedEventHandler
        
    End Class
    
End Namespace
