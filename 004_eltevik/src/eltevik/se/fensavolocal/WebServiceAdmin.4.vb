Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_automatic_stopreasons_16_1_97Completed As fensavo_get_automatic_stopreasons_16_1_97CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_conditionCompleted As fensavo_get_conditionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_automatic_stopreasonsCompleted As fensavo_delete_automatic_stopreasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_auto_stopreasons_16_1_97Completed As fensavo_create_auto_stopreasons_16_1_97CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_conditionsCompleted As fensavo_create_conditionsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_auto_stopreasons_16_1_97Completed As fensavo_update_auto_stopreasons_16_1_97CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_conditionsCompleted As fensavo_update_conditionsCompletedEventHandler
        
        '''<remarks/>
        Public Event dratenex_get_all_stop_reason_list_3_0_NCompleted As dratenex_get_all_stop_reason_list_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_admin_auto_stopreasons_get_when_stopreasonsCompleted As fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_list_headerCompleted As fensavo_get_list_headerCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_list_rowsCompleted As fensavo_get_list_rowsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_list_headerCompleted As fensavo_create_list_headerCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_list_headerCompleted As fensavo_delete_list_headerCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_list_headerCompleted As fensavo_update_list_headerCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_list_rowCompleted As fensavo_create_list_rowCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_list_row_20_0_10Completed As fensavo_create_list_row_20_0_10CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_list_row_21_11_0Completed As fensavo_create_list_row_21_11_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_list_rowCompleted As fensavo_delete_list_rowCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_list_rowCompleted As fensavo_update_list_rowCompletedEventHandler
        
    End Class
    
End Namespace
