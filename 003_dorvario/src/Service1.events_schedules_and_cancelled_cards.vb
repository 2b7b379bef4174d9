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
        Public Event fensavo_create_one_time_schedule_copy_from_record_noCompleted As fensavo_create_one_time_schedule_copy_from_record_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_remove_old_schedulesCompleted As fensavo_remove_old_schedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_customer_partsCompleted As fensavo_get_erp_customer_partsCompletedEventHandler
        
        '''<remarks/>
        Public Event exclude_from_datasetCompleted As exclude_from_datasetCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_cancelled_card_no_by_machine_and_dateCompleted As fensavo_get_cancelled_card_no_by_machine_and_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_cancelled_card_no_using_planned_order_dsCompleted As fensavo_get_cancelled_card_no_using_planned_order_dsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_is_card_cancelledCompleted As fensavo_is_card_cancelledCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_parts_from_erpCompleted As fensavo_get_parts_from_erpCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_work_order_during_dateCompleted As fensavo_get_work_order_during_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_specific_opc_actionCompleted As fensavo_get_specific_opc_actionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_material_withdrawal_by_criteriaCompleted As fensavo_check_material_withdrawal_by_criteriaCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_all_machine_erp_resourcesCompleted As fensavo_get_all_machine_erp_resourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_follow_up_summary_16_1_23Completed As fensavo_get_internal_activity_follow_up_summary_16_1_23CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_follow_up_summary_23_1_0Completed As fensavo_get_internal_activity_follow_up_summary_23_1_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23Completed As fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0Completed As fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_follow_up_checklist_16_1_23Completed As fensavo_get_internal_activity_follow_up_checklist_16_1_23CompletedEventHandler
        
    End Class
    
End Namespace
