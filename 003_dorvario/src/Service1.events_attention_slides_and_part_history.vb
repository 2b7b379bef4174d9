Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_attention_slide_type_listCompleted As fensavo_get_attention_slide_type_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_attention_slide_type_list_3_0_NCompleted As fensavo_get_attention_slide_type_list_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_get_attention_slide_type_listCompleted As fensavo_server_admin_get_attention_slide_type_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_attention_slides_listCompleted As fensavo_get_attention_slides_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_attention_slides_list_3_0_NCompleted As fensavo_get_attention_slides_list_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_attention_slide_show_listCompleted As fensavo_get_attention_slide_show_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_attention_slide_show_order_listCompleted As fensavo_get_attention_slide_show_order_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_documentCompleted As fensavo_get_order_documentCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_document_2_5Completed As fensavo_get_order_document_2_5CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_document_3_0Completed As fensavo_get_order_document_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_document_16_1_33Completed As fensavo_get_order_document_16_1_33CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_list_3_0Completed As fensavo_get_machine_list_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_document_21_2_0Completed As fensavo_get_order_document_21_2_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_dep_overview_no_stopreasonCompleted As fensavo_get_dep_overview_no_stopreasonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_historyCompleted As fensavo_get_part_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_history_newCompleted As fensavo_get_part_history_newCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_history_2_5Completed As fensavo_get_part_history_2_5CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_history_3_0_BCompleted As fensavo_get_part_history_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_history_3_0_CCompleted As fensavo_get_part_history_3_0_CCompletedEventHandler
        
    End Class
    
End Namespace
