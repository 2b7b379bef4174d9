Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event import_all_dynamics_material_textsCompleted As import_all_dynamics_material_textsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_write_stored_file_to_diskCompleted As fensavo_write_stored_file_to_diskCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_finish_activityCompleted As fensavo_finish_activityCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_op_card_analysisCompleted As fensavo_report_op_card_analysisCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_dynamics_opCompleted As fensavo_report_dynamics_opCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_dynamics_op_16_1_117Completed As fensavo_report_dynamics_op_16_1_117CompletedEventHandler
        
        '''<remarks/>
        Public Event get_dynamics_error_messageCompleted As get_dynamics_error_messageCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_SF208_recordCompleted As fensavo_create_SF208_recordCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_start_internal_activity_16_1_83Completed As fensavo_start_internal_activity_16_1_83CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_action_list_record_noCompleted As fensavo_get_internal_activity_action_list_record_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_SF211Completed As fensavo_check_SF211CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sap_idoc_bad_reportingsCompleted As fensavo_get_sap_idoc_bad_reportingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_remove_sap_idoc_bad_reportingsCompleted As fensavo_remove_sap_idoc_bad_reportingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_retry_sap_idoc_bad_reportingsCompleted As fensavo_retry_sap_idoc_bad_reportingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sap_idoc_fileCompleted As fensavo_get_sap_idoc_fileCompletedEventHandler
        
        '''<remarks/>
        Public Event get_materials_dynamicsCompleted As get_materials_dynamicsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_dynamics_material_outtakeCompleted As fensavo_report_dynamics_material_outtakeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_stop_reason_eTouch_16_1_81Completed As fensavo_update_stop_reason_eTouch_16_1_81CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_mtbf_production_report_all_machinesCompleted As fensavo_get_mtbf_production_report_all_machinesCompletedEventHandler
        
    End Class
    
End Namespace
