Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_all_machine_erp_resources_16_1_100Completed As fensavo_get_all_machine_erp_resources_16_1_100CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_16_1_110Completed As fensavo_save_internal_activity_16_1_110CompletedEventHandler
        
        
        
        
        
        
        '''<remarks/>
        Public Event fensavo_start_internal_activity_21_12_1Completed As fensavo_start_internal_activity_21_12_1CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_verify_sf228_scrapCompleted As fensavo_verify_sf228_scrapCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_dashboard_listCompleted As fensavo_get_dashboard_listCompletedEventHandler
        
        '''<remarks/>
        Public Event update_sys_statusCompleted As update_sys_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_empty_planned_work_order_datasetCompleted As fensavo_get_empty_planned_work_order_datasetCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_empty_planned_work_order_material_datasetCompleted As fensavo_get_empty_planned_work_order_material_datasetCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_planned_work_order_materials_on_card_noCompleted As fensavo_update_planned_work_order_materials_on_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_operation_textsCompleted As fensavo_update_operation_textsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_empty_operation_texts_datasetCompleted As fensavo_get_empty_operation_texts_datasetCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_process_parameters_for_companyCompleted As fensavo_get_machine_process_parameters_for_companyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_lines_listCompleted As fensavo_get_machine_lines_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_ws_templateCompleted As fensavo_ws_templateCompletedEventHandler
        
    End Class
    
End Namespace
