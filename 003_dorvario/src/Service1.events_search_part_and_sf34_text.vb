Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_search_part_by_part_no_or_description_2Completed As fensavo_search_part_by_part_no_or_description_2CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_search_part_by_part_no_or_descriptionCompleted As fensavo_search_part_by_part_no_or_descriptionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_validate_partCompleted As fensavo_validate_partCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_order_info_by_op_idCompleted As fensavo_get_order_info_by_op_idCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_employee_first_pieceCompleted As fensavo_set_employee_first_pieceCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_machine_blocked_statusCompleted As fensavo_set_machine_blocked_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_machine_blocked_status_3_0_SCompleted As fensavo_set_machine_blocked_status_3_0_SCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_employee_stopping_orderCompleted As fensavo_set_employee_stopping_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_number_of_internal_activities_by_criteriaCompleted As fensavo_get_number_of_internal_activities_by_criteriaCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_setup_time_nowCompleted As fensavo_update_setup_time_nowCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_setup_time_now_3_0_SCompleted As fensavo_update_setup_time_now_3_0_SCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_setup_utilization_degreeCompleted As fensavo_report_setup_utilization_degreeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_setup_utilization_degree_15_2_15Completed As fensavo_report_setup_utilization_degree_15_2_15CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_formula_explanation_SF17Completed As fensavo_get_formula_explanation_SF17CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF34_TextCompleted As fensavo_get_SF34_TextCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_SF34_TextCompleted As fensavo_update_SF34_TextCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_OPE_infoCompleted As fensavo_get_OPE_infoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF37_scrap_informationCompleted As fensavo_get_SF37_scrap_informationCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_scrap_this_and_previous_opCompleted As fensavo_get_scrap_this_and_previous_opCompletedEventHandler
        
    End Class
    
End Namespace
