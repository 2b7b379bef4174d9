Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_statistics_my_machines_eff_15_2_37Completed As fensavo_get_statistics_my_machines_eff_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_machine_divided_new_15_2_37Completed As fensavo_get_statistics_machine_divided_new_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_today_15_2_37Completed As fensavo_get_statistics_stop_reason_today_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_per_machine_department_15_2_37Completed As fensavo_get_stop_reason_per_machine_department_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_per_machine_zone_15_2_37Completed As fensavo_get_stop_reason_per_machine_zone_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_stop_reason_per_machine_category_15_2_37Completed As fensavo_get_stop_reason_per_machine_category_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_monitor_recalc_factorCompleted As fensavo_get_monitor_recalc_factorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_monitor_recalc_unitCompleted As fensavo_get_monitor_recalc_unitCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_unprocessed_FENBENIX_material_recordsCompleted As fensavo_get_unprocessed_FENBENIX_material_recordsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_unprocessed_FENBENIX_material_recordsCompleted As fensavo_update_unprocessed_FENBENIX_material_recordsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_FENBENIX_material_reportingsCompleted As fensavo_create_FENBENIX_material_reportingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_validate_batchCompleted As fensavo_validate_batchCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_validate_batch_15_2_114Completed As fensavo_validate_batch_15_2_114CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_validate_batch_16_1_32Completed As fensavo_validate_batch_16_1_32CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_order_materials_SF109Completed As fensavo_order_materials_SF109CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_order_materials_SF110Completed As fensavo_order_materials_SF110CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_order_materials_SF110_15_2_162Completed As fensavo_order_materials_SF110_15_2_162CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF113_dataCompleted As fensavo_get_SF113_dataCompletedEventHandler
        
    End Class
    
End Namespace
