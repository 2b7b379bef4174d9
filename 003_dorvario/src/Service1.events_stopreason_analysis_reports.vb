Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_list_3_0_CCompleted As fensavo_report_time_per_stopreason_list_3_0_CCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_list_3_0_GCompleted As fensavo_report_time_per_stopreason_list_3_0_GCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_list_3_0_HCompleted As fensavo_report_time_per_stopreason_list_3_0_HCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_list_3_0_NCompleted As fensavo_report_time_per_stopreason_list_3_0_NCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_graph_15_2_15Completed As fensavo_report_time_per_stopreason_graph_15_2_15CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_graph_3_0_HCompleted As fensavo_report_time_per_stopreason_graph_3_0_HCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_2_6_ACompleted As fensavo_report_time_per_stopreason_2_6_ACompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_per_stopreason_graphCompleted As fensavo_report_time_per_stopreason_graphCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_cavity_reduction_in_toolCompleted As fensavo_report_cavity_reduction_in_toolCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_cavity_reduction_in_tool_15_2_15Completed As fensavo_report_cavity_reduction_in_tool_15_2_15CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analysCompleted As fensavo_report_stopreason_analysCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analys_2_6_GCompleted As fensavo_report_stopreason_analys_2_6_GCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analys_15_2_15Completed As fensavo_report_stopreason_analys_15_2_15CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analys_3_0_CCompleted As fensavo_report_stopreason_analys_3_0_CCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analys_selectionCompleted As fensavo_report_stopreason_analys_selectionCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analys_totalCompleted As fensavo_report_stopreason_analys_totalCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_stopreason_analys_total_selectionCompleted As fensavo_report_stopreason_analys_total_selectionCompletedEventHandler
    
End Class
