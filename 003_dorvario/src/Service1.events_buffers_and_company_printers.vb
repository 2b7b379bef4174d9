Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_reset_work_order_bufferCompleted As fensavo_reset_work_order_bufferCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_status_view_client_on_machine_bufferedCompleted As fensavo_get_status_view_client_on_machine_bufferedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_status_view_client_bufferedCompleted As fensavo_get_status_view_client_bufferedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_reset_status_view_client_bufferCompleted As fensavo_reset_status_view_client_bufferCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_on_machine_bufferedCompleted As fensavo_get_running_orders_on_machine_bufferedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_on_card_no_bufferedCompleted As fensavo_get_running_orders_on_card_no_bufferedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_clear_running_order_bufferCompleted As fensavo_clear_running_order_bufferCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_status_bufferedCompleted As fensavo_get_machine_status_bufferedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_reset_machine_status_bufferCompleted As fensavo_reset_machine_status_bufferCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_reset_internal_activity_selection_bufferCompleted As fensavo_reset_internal_activity_selection_bufferCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_selection_bufferedCompleted As fensavo_get_internal_activity_selection_bufferedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pallet_flag_erp_reportings_status_16_1_102Completed As fensavo_update_pallet_flag_erp_reportings_status_16_1_102CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_detail_planning_16_1_103Completed As fensavo_create_detail_planning_16_1_103CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_statusCompleted As fensavo_get_company_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_running_work_ordersCompleted As fensavo_get_company_running_work_ordersCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_printersCompleted As fensavo_get_company_printersCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_property_settings_with_sqlCompleted As fensavo_get_property_settings_with_sqlCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_synchronize_property_settingCompleted As fensavo_synchronize_property_settingCompletedEventHandler
        
    End Class
    
End Namespace
