Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_machine_list_dep_3_0_NCompleted As fensavo_get_machine_list_dep_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_in_lines_listCompleted As fensavo_get_machine_in_lines_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_stop_code_not_orderCompleted As fensavo_get_order_stop_code_not_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_listCompleted As fensavo_get_part_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_list_16_1_83Completed As fensavo_get_part_list_16_1_83CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_scrap_2_3Completed As fensavo_receive_scrap_2_3CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_scrap_2_3_HCompleted As fensavo_receive_scrap_2_3_HCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_scrap_3_0_ACompleted As fensavo_receive_scrap_3_0_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_scrap_3_0_BCompleted As fensavo_receive_scrap_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_categoryCompleted As fensavo_get_stop_reason_categoryCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_action_list_checklist_statusCompleted As fensavo_get_internal_activity_action_list_checklist_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_good_qtyCompleted As fensavo_receive_good_qtyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_good_qty_2_3Completed As fensavo_receive_good_qty_2_3CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_good_qty_2_6Completed As fensavo_receive_good_qty_2_6CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_receive_good_qty_by_p_orderCompleted As fensavo_receive_good_qty_by_p_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_card_dataCompleted As fensavo_get_card_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_getall_card_summaryCompleted As fensavo_getall_card_summaryCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_card_summary_3_0Completed As fensavo_get_card_summary_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_card_summary_running_order_eTouchCompleted As fensavo_get_card_summary_running_order_eTouchCompletedEventHandler
        
    End Class
    
End Namespace
