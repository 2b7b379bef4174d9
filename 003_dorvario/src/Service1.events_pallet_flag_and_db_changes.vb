Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_save_print_command_20_0_27Completed As fensavo_save_print_command_20_0_27CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pallet_flag_3_0Completed As fensavo_save_pallet_flag_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pallet_flag_3_0_NCompleted As fensavo_save_pallet_flag_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pallet_flag_15_2_143Completed As fensavo_save_pallet_flag_15_2_143CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pallet_flag_15_2_164Completed As fensavo_save_pallet_flag_15_2_164CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_pallet_flag_16_1_82Completed As fensavo_save_pallet_flag_16_1_82CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_object_touch_parameters_listCompleted As fensavo_get_object_touch_parameters_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_object_touch_parameters_menu_listCompleted As fensavo_get_object_touch_parameters_menu_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_object_touch_parameters_menu_list_2_6_CCompleted As fensavo_get_object_touch_parameters_menu_list_2_6_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_label_typesCompleted As fensavo_get_label_typesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_functionsCompleted As fensavo_get_functionsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_forced_stopCompleted As fensavo_get_forced_stopCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_object_company_document_infoCompleted As fensavo_get_object_company_document_infoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_db_changesCompleted As fensavo_get_db_changesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_get_db_changesCompleted As fensavo_server_admin_get_db_changesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_get_db_level_LandenexCompleted As fensavo_server_admin_get_db_level_LandenexCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_update_db_changes_LandenexCompleted As fensavo_server_admin_update_db_changes_LandenexCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_update_sys_text_LandenexCompleted As fensavo_server_admin_update_sys_text_LandenexCompletedEventHandler
        
    End Class
    
End Namespace
