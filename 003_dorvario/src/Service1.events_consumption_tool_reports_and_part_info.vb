Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_report_run_timeCompleted As fensavo_report_run_timeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_run_time_15_2_15Completed As fensavo_report_run_time_15_2_15CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_run_time_2_6_HCompleted As fensavo_report_run_time_2_6_HCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_consumption_tool_analysis_3_0_ACompleted As fensavo_report_consumption_tool_analysis_3_0_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_consumption_tool_setup_instructionCompleted As fensavo_report_consumption_tool_setup_instructionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_consumption_tool_listCompleted As fensavo_report_consumption_tool_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_consumption_tool_list_15_2_15Completed As fensavo_report_consumption_tool_list_15_2_15CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_follow_up_setup_per_weekCompleted As fensavo_report_follow_up_setup_per_weekCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_search_part_listCompleted As fensavo_get_search_part_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_search_tool_listCompleted As fensavo_get_search_tool_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_order_partsCompleted As fensavo_get_running_order_partsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_infoCompleted As fensavo_get_part_infoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_info_newCompleted As fensavo_get_part_info_newCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_info_2_3Completed As fensavo_get_part_info_2_3CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_info_2_4_ICompleted As fensavo_get_part_info_2_4_ICompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_info_2_6_BCompleted As fensavo_get_part_info_2_6_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_info_3_0_BCompleted As fensavo_get_part_info_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_info_3_0_ECompleted As fensavo_get_part_info_3_0_ECompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_availability_level_descriptionCompleted As fensavo_get_availability_level_descriptionCompletedEventHandler
        
    End Class
    
End Namespace
