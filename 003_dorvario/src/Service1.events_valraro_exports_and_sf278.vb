Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event export_monitor_valraro_infoCompleted As export_monitor_valraro_infoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_verify_employee_genericCompleted As fensavo_verify_employee_genericCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sys_text_translation_data_v20_0_12Completed As fensavo_get_sys_text_translation_data_v20_0_12CompletedEventHandler
        
        '''<remarks/>
        Public Event get_last_n_deliveries_by_customer_from_monitorCompleted As get_last_n_deliveries_by_customer_from_monitorCompletedEventHandler
        
        '''<remarks/>
        Public Event get_last_n_customer_orders_by_customer_from_monitorCompleted As get_last_n_customer_orders_by_customer_from_monitorCompletedEventHandler
        
        '''<remarks/>
        Public Event update_planned_setup_and_run_factorCompleted As update_planned_setup_and_run_factorCompletedEventHandler
        
        '''<remarks/>
        Public Event get_last_deliveries_by_cutomer_no_valraroCompleted As get_last_deliveries_by_cutomer_no_valraroCompletedEventHandler
        
        '''<remarks/>
        Public Event get_orders_by_customer_valraroCompleted As get_orders_by_customer_valraroCompletedEventHandler
        
        '''<remarks/>
        Public Event should_tool_be_transferredCompleted As should_tool_be_transferredCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_SF278_get_wo_materials_by_p_orderCompleted As fensavo_SF278_get_wo_materials_by_p_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_wo_material_trace_logCompleted As fensavo_update_wo_material_trace_logCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sf278_pallet_flag_printout_statusCompleted As fensavo_get_sf278_pallet_flag_printout_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_freight_bill_export_valraroCompleted As fensavo_freight_bill_export_valraroCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_additional_SF90_dataCompleted As fensavo_create_additional_SF90_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_SF280_get_number_of_copiesCompleted As fensavo_SF280_get_number_of_copiesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_all_usersCompleted As fensavo_get_all_usersCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_next_Monitor_card_noCompleted As fensavo_get_next_Monitor_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_SF_283_currently_activeCompleted As fensavo_update_SF_283_currently_activeCompletedEventHandler
        
    End Class
    
End Namespace
