Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_update_BELVOZA_date_codesCompleted As fensavo_update_BELVOZA_date_codesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_BELVOZA_date_codesCompleted As fensavo_save_BELVOZA_date_codesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_BELVOZA_date_notesCompleted As fensavo_delete_BELVOZA_date_notesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_recreate_historyCompleted As fensavo_recreate_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_admin_get_available_stopreasonsCompleted As fensavo_admin_get_available_stopreasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_history_per_dayCompleted As fensavo_get_history_per_dayCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_perform_company_id_changeCompleted As fensavo_perform_company_id_changeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_code_layoutsCompleted As fensavo_get_code_layoutsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_code_layoutCompleted As fensavo_create_code_layoutCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_code_layoutsCompleted As fensavo_update_code_layoutsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_code_layoutCompleted As fensavo_delete_code_layoutCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_daytype_schedule_adminCompleted As fensavo_get_daytype_schedule_adminCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_available_default_part_settingsCompleted As fensavo_get_available_default_part_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_selected_default_part_settingsCompleted As fensavo_get_selected_default_part_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_add_default_part_settingCompleted As fensavo_add_default_part_settingCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_default_part_settingCompleted As fensavo_delete_default_part_settingCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pivot_pivot_graph_overviewCompleted As fensavo_save_pivot_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_copy_pivot_pivot_graph_overviewCompleted As fensavo_copy_pivot_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pivot_pivot_graph_overviewCompleted As fensavo_update_pivot_pivot_graph_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Sub New()
            ' In Visual Basic, MyBase.New has to be the first statement of a constructor. This
            ' lets the SOAP client base class finish its own setup before this class assigns any
            ' of its properties, such as Url.
            MyBase.New
            ' Every new instance starts at this fixed endpoint. To reach another server, callers
            ' must set Url after construction and before making a request. The address is read
            ' each time a call is sent, so changing it later only affects calls made after the
            ' change. Calls already running keep the address they started with.
            Me.Url = "http://www.adminhost.example/adminws/WebserviceAdmin.asmx"
        End Sub
    End Class
    
End Namespace
