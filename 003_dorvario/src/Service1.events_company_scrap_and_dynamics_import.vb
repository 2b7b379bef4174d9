Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_insert_16_1_78Completed As fensavo_report_TAK_data_insert_16_1_78CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_insert_20_0_16Completed As fensavo_report_TAK_data_insert_20_0_16CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_insert_20_0_17Completed As fensavo_report_TAK_data_insert_20_0_17CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_insert_20_0_18Completed As fensavo_report_TAK_data_insert_20_0_18CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_insert_21_11_0Completed As fensavo_report_TAK_data_insert_21_11_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_scrap_16_1_79Completed As fensavo_get_company_scrap_16_1_79CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_scrap_16_1_81Completed As fensavo_get_company_scrap_16_1_81CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_scrap_16_1_113Completed As fensavo_get_company_scrap_16_1_113CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_company_scrap_16_1_79Completed As fensavo_update_company_scrap_16_1_79CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_imageCompleted As fensavo_get_stop_imageCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_image_linkCompleted As fensavo_get_stop_image_linkCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_image_link_16_1_118Completed As fensavo_get_stop_image_link_16_1_118CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_perform_material_outtake_by_card_no_16_1_111Completed As fensavo_perform_material_outtake_by_card_no_16_1_111CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_perform_material_outtake_by_card_no_16_1_118Completed As fensavo_perform_material_outtake_by_card_no_16_1_118CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_perform_material_outtake_by_card_no_21_8_1Completed As fensavo_perform_material_outtake_by_card_no_21_8_1CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_history_from_client_16_1_80Completed As fensavo_get_scrap_history_from_client_16_1_80CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_import_dynamics_dataCompleted As fensavo_import_dynamics_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event import_dynamics_material_textsCompleted As import_dynamics_material_textsCompletedEventHandler
        
    End Class
    
End Namespace
