Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_version_management_updates_21_4_0Completed As fensavo_version_management_updates_21_4_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_typeCompleted As fensavo_get_internal_activity_typeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_existing_orderCompleted As fensavo_check_existing_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_existing_order_3_0_RCompleted As fensavo_check_existing_order_3_0_RCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_coil_wo_qtyCompleted As fensavo_save_coil_wo_qtyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_coil_wo_qtyCompleted As fensavo_get_coil_wo_qtyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_process_master_dataCompleted As fensavo_get_machine_process_master_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sf71_textCompleted As fensavo_get_sf71_textCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_admin_get_process_valuesCompleted As fensavo_admin_get_process_valuesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_admin_get_process_values_choosen_machineCompleted As fensavo_admin_get_process_values_choosen_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_historical_process_valuesCompleted As fensavo_get_historical_process_valuesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_operation_numbers_by_work_order_noCompleted As fensavo_get_operation_numbers_by_work_order_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_operation_numbers_by_part_noCompleted As fensavo_get_operation_numbers_by_part_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_card_no_from_work_order_no_and_operation_noCompleted As fensavo_get_card_no_from_work_order_no_and_operation_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_historical_process_values_3_0Completed As fensavo_get_historical_process_values_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_historical_process_values_3_0_TCompleted As fensavo_get_historical_process_values_3_0_TCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_employee_info_by_verification_codeCompleted As fensavo_get_employee_info_by_verification_codeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_saved_grid_choicesCompleted As fensavo_get_saved_grid_choicesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_grid_choicesCompleted As fensavo_save_grid_choicesCompletedEventHandler
        
    End Class
    
End Namespace
