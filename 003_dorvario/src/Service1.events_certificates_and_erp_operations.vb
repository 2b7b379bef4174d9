Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_latest_batch_no_for_work_orderCompleted As fensavo_get_latest_batch_no_for_work_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_fenbenix_tests_from_work_ordersCompleted As fensavo_get_fenbenix_tests_from_work_ordersCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_fenbenix_overview_inclusionCompleted As fensavo_update_fenbenix_overview_inclusionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_certificateCompleted As fensavo_create_certificateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_certificate_headCompleted As fensavo_get_certificate_headCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_certificate_lines_for_certificateCompleted As fensavo_get_certificate_lines_for_certificateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_certificatesCompleted As fensavo_get_certificatesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_checklist_standard_entered_valueCompleted As fensavo_get_internal_activity_checklist_standard_entered_valueCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_write_opc_action_sequenceCompleted As fensavo_write_opc_action_sequenceCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_entered_value_by_question_noteCompleted As fensavo_get_entered_value_by_question_noteCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_messagesCompleted As fensavo_get_messagesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_wo_documents_ERPCompleted As fensavo_get_wo_documents_ERPCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_operation_from_card_noCompleted As fensavo_get_erp_operation_from_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_next_operationsCompleted As fensavo_get_erp_next_operationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_textCompleted As fensavo_get_erp_textCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_material_for_t_orderCompleted As fensavo_get_erp_material_for_t_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_erp_material_for_t_order_16_1_121Completed As fensavo_get_erp_material_for_t_order_16_1_121CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_good_qty_on_pallet_flagCompleted As fensavo_get_good_qty_on_pallet_flagCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_quick_reports_listCompleted As fensavo_get_quick_reports_listCompletedEventHandler
        
    End Class
    
End Namespace
