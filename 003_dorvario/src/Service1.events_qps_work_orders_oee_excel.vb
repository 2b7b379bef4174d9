Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_get_pallet_flag_history_by_record_noCompleted As fensavo_get_pallet_flag_history_by_record_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_pallet_flag_history_noteCompleted As fensavo_update_pallet_flag_history_noteCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_material_reciept_reportCompleted As fensavo_material_reciept_reportCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_oee_to_excel_stop_time_from_oee_dataCompleted As fensavo_report_oee_to_excel_stop_time_from_oee_dataCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_oee_to_excel_run_time_from_oee_dataCompleted As fensavo_report_oee_to_excel_run_time_from_oee_dataCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0Completed As fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_scrapCompleted As fensavo_report_scrapCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_sf265_find_and_start_work_order_from_qpsCompleted As fensavo_sf265_find_and_start_work_order_from_qpsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_sf265_stop_work_order_from_qpsCompleted As fensavo_sf265_stop_work_order_from_qpsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_sf265_find_and_start_work_order_from_qps_oldCompleted As fensavo_sf265_find_and_start_work_order_from_qps_oldCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_sf265_stop_work_order_from_qps_oldCompleted As fensavo_sf265_stop_work_order_from_qps_oldCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_stop_reason_list_for_machineCompleted As fensavo_get_stop_reason_list_for_machineCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_stop_and_stop_note_on_machineCompleted As fensavo_update_stop_and_stop_note_on_machineCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_shift_overhand_reportCompleted As fensavo_create_shift_overhand_reportCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_shift_overhand_report_20_0_21Completed As fensavo_create_shift_overhand_report_20_0_21CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_ogp_measurementsCompleted As fensavo_create_ogp_measurementsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_verify_dashboard_quick_loginCompleted As fensavo_verify_dashboard_quick_loginCompletedEventHandler
    
End Class
