Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_get_my_machinesCompleted As fensavo_get_my_machinesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_my_machines_3_0Completed As fensavo_get_my_machines_3_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_my_machines_3_0_RCompleted As fensavo_get_my_machines_3_0_RCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_my_machines_addCompleted As fensavo_my_machines_addCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_save_sys_versionCompleted As fensavo_save_sys_versionCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_save_full_D0_countCompleted As fensavo_save_full_D0_countCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_save_consumption_tool_historyCompleted As fensavo_save_consumption_tool_historyCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_save_consumption_tool_history_2Completed As fensavo_save_consumption_tool_history_2CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_save_consumption_tool_history_2_5Completed As fensavo_save_consumption_tool_history_2_5CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_machine_eff_per_24_15_2_15Completed As fensavo_report_machine_eff_per_24_15_2_15CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_machine_eff_per_intervalCompleted As fensavo_report_machine_eff_per_intervalCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_machine_eff_per_24_2_6_ICompleted As fensavo_report_machine_eff_per_24_2_6_ICompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_axis_analysisCompleted As fensavo_report_time_axis_analysisCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_axis_analysis_newCompleted As fensavo_report_time_axis_analysis_newCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_axis_analysis_2_6_HCompleted As fensavo_report_time_axis_analysis_2_6_HCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_axis_analysis_3_0_NCompleted As fensavo_report_time_axis_analysis_3_0_NCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_time_axis_analysis_15_2_15Completed As fensavo_report_time_axis_analysis_15_2_15CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_web_security_page_nameCompleted As fensavo_web_security_page_nameCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_web_security_per_siteCompleted As fensavo_web_security_per_siteCompletedEventHandler
    
End Class
