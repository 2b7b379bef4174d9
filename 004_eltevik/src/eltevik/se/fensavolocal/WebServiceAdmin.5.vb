Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_load_languages_for_translationsCompleted As fensavo_load_languages_for_translationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_multiple_translationsCompleted As fensavo_update_multiple_translationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_pivot_graph_overviewCompleted As fensavo_delete_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_sql_overview_3_0_RCompleted As fensavo_save_sql_overview_3_0_RCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_sql_overview_20_0_27Completed As fensavo_save_sql_overview_20_0_27CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_copy_own_sql_overview_22_4_0Completed As fensavo_copy_own_sql_overview_22_4_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pivot_graph_overviewCompleted As fensavo_save_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pivot_graph_overview_20_0_27Completed As fensavo_save_pivot_graph_overview_20_0_27CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_copy_pivot_graph_overview_22_4_0Completed As fensavo_copy_pivot_graph_overview_22_4_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sql_overview_3_0_RCompleted As fensavo_update_sql_overview_3_0_RCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sql_overview_20_0_27Completed As fensavo_update_sql_overview_20_0_27CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pivot_graph_overviewCompleted As fensavo_update_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pivot_graph_overview_20_0_27Completed As fensavo_update_pivot_graph_overview_20_0_27CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sql_overview_record_noCompleted As fensavo_get_sql_overview_record_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pivot_graph_overview_record_noCompleted As fensavo_get_pivot_graph_overview_record_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sql_overview_16_1_0Completed As fensavo_get_sql_overview_16_1_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pivot_graph_overview_16_1_0Completed As fensavo_get_pivot_graph_overview_16_1_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pivot_plus_pivot_graph_overviewCompleted As fensavo_get_pivot_plus_pivot_graph_overviewCompletedEventHandler
        
    End Class
    
End Namespace
