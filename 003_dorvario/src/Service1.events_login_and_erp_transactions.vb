Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_verify_login_22_4_0Completed As fensavo_verify_login_22_4_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_loginCompleted As fensavo_eTouch_loginCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_language_translationCompleted As fensavo_get_language_translationCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_language_translation_2_4_HCompleted As fensavo_get_language_translation_2_4_HCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_language_translation_2_6_CCompleted As fensavo_get_language_translation_2_6_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_language_translation_3_0Completed As fensavo_get_language_translation_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_language_translation_15_2_96Completed As fensavo_get_language_translation_15_2_96CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_setup_timeCompleted As fensavo_get_setup_timeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pallet_flag_qtyCompleted As fensavo_get_pallet_flag_qtyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_transactions_erpCompleted As fensavo_get_transactions_erpCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_unsent_mail_alarmsCompleted As fensavo_get_unsent_mail_alarmsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_unsent_mail_alarms_3_0Completed As fensavo_get_unsent_mail_alarms_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_unsent_sms_alarmsCompleted As fensavo_get_unsent_sms_alarmsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_melt_batchCompleted As fensavo_get_melt_batchCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_transactions_erp22Completed As fensavo_get_transactions_erp22CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_transactions_order_erp23Completed As fensavo_get_running_transactions_order_erp23CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_quantity_transactions_order_erp24Completed As fensavo_get_quantity_transactions_order_erp24CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_quantity_transactions_order_erp25Completed As fensavo_get_quantity_transactions_order_erp25CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_quantity_transactions_order_erp_3_0BCompleted As fensavo_get_quantity_transactions_order_erp_3_0BCompletedEventHandler
        
    End Class
    
End Namespace
