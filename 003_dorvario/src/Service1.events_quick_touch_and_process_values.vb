Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reason_today_16_1_27Completed As fensavo_get_statistics_stop_reason_today_16_1_27CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_quick_touch_get_machinesCompleted As fensavo_quick_touch_get_machinesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_quick_touch_get_stop_reasons_by_machineCompleted As fensavo_quick_touch_get_stop_reasons_by_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event create_material_correctionsCompleted As create_material_correctionsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_quick_touch_get_generic_stop_reasonsCompleted As fensavo_quick_touch_get_generic_stop_reasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_quicktouch_get_machine_bound_stop_reason_listCompleted As fensavo_quicktouch_get_machine_bound_stop_reason_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_terminate_internal_activitiesCompleted As fensavo_terminate_internal_activitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_with_internal_activitiesCompleted As fensavo_get_company_with_internal_activitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_Monitor_TO_textCompleted As fensavo_get_Monitor_TO_textCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_all_stop_reason_15_2_37Completed As fensavo_get_all_stop_reason_15_2_37CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_company_settingsCompleted As fensavo_get_company_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_card_historyCompleted As fensavo_get_card_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_process_values_for_displayCompleted As fensavo_get_process_values_for_displayCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_process_values_for_display_3_0Completed As fensavo_get_process_values_for_display_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_process_values_for_display_3_0_TCompleted As fensavo_get_process_values_for_display_3_0_TCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_multitable_process_valuesCompleted As fensavo_get_multitable_process_valuesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_multitable_valueCompleted As fensavo_save_multitable_valueCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_current_process_info_valuesCompleted As fensavo_get_current_process_info_valuesCompletedEventHandler
        
    End Class
    
End Namespace
