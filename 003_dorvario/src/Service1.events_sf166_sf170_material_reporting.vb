Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_get_internal_activity_follow_up_checklist_23_1_0Completed As fensavo_get_internal_activity_follow_up_checklist_23_1_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_SF166_material_listCompleted As fensavo_get_SF166_material_listCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_perform_SF166_material_reportingCompleted As fensavo_perform_SF166_material_reportingCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_perform_SF166_material_reporting_16_1_24Completed As fensavo_perform_SF166_material_reporting_16_1_24CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_perform_SF166_material_reporting_16_1_126Completed As fensavo_perform_SF166_material_reporting_16_1_126CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_cancel_fenbenix_certificateCompleted As fensavo_cancel_fenbenix_certificateCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_perform_SF166_cancel_all_materialsCompleted As fensavo_perform_SF166_cancel_all_materialsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_print_SF169_documentsCompleted As fensavo_print_SF169_documentsCompletedEventHandler
    
    '''<remarks/>
    Public Event get_card_no_from_stringCompleted As get_card_no_from_stringCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_report_settings_by_record_noCompleted As fensavo_get_report_settings_by_record_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_attention_symbol_types_16_1_25Completed As fensavo_get_attention_symbol_types_16_1_25CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_perform_SF170Completed As fensavo_perform_SF170CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_start_Monitor_work_orderCompleted As fensavo_start_Monitor_work_orderCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_SF170_end_all_running_orders_by_machine_idCompleted As fensavo_SF170_end_all_running_orders_by_machine_idCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_save_generic_print_jobCompleted As fensavo_save_generic_print_jobCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_planned_wo_material_records_at_wo_startCompleted As fensavo_create_planned_wo_material_records_at_wo_startCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_TAK_data_pivot_graphCompleted As fensavo_report_TAK_data_pivot_graphCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_machine_eff_week_16_1_27Completed As fensavo_report_machine_eff_week_16_1_27CompletedEventHandler
    
End Class
