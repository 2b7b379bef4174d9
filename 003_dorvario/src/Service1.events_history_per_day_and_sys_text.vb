Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_update_historical_history_per_day_intervalCompleted As fensavo_update_historical_history_per_day_intervalCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_recreate_history_per_day_asynchCompleted As fensavo_recreate_history_per_day_asynchCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sf285_suggested_qtyCompleted As fensavo_get_sf285_suggested_qtyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_SF286_start_WO_at_lineCompleted As fensavo_SF286_start_WO_at_lineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_SF286_end_WO_at_lineCompleted As fensavo_SF286_end_WO_at_lineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_translation_v20_0_20Completed As fensavo_update_sys_text_translation_v20_0_20CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_translation_v20_0_21Completed As fensavo_update_sys_text_translation_v20_0_21CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_v20_0_21Completed As fensavo_update_sys_text_v20_0_21CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_v20_0_20Completed As fensavo_update_sys_text_v20_0_20CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_translation_v20_0_22Completed As fensavo_update_sys_text_translation_v20_0_22CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_translation_v20_0_25Completed As fensavo_update_sys_text_translation_v20_0_25CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_v20_0_25Completed As fensavo_update_sys_text_v20_0_25CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sys_text_20_0_22Completed As fensavo_update_sys_text_20_0_22CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_finish_up_synchCompleted As fensavo_finish_up_synchCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sys_text_synch_summaryCompleted As fensavo_get_sys_text_synch_summaryCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_valraro_kund_artCompleted As fensavo_valraro_kund_artCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF287_man_factor_previous_orderCompleted As fensavo_get_SF287_man_factor_previous_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF288_infotextCompleted As fensavo_get_SF288_infotextCompletedEventHandler
        
    End Class
    
End Namespace
