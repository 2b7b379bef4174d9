Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_search_consumption_toolCompleted As fensavo_search_consumption_toolCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_consumption_tool_info_by_idCompleted As fensavo_get_consumption_tool_info_by_idCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_consumption_tool_configurationsCompleted As fensavo_get_consumption_tool_configurationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_consumption_tool_configuration_by_p_orderCompleted As fensavo_get_consumption_tool_configuration_by_p_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_get_single_consumption_toolCompleted As fensavo_eTouch_get_single_consumption_toolCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_get_Monitor_supplierCompleted As fensavo_eTouch_get_Monitor_supplierCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_get_next_consumption_tool_positionCompleted As fensavo_eTouch_get_next_consumption_tool_positionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_eTouch_get_previous_consumption_tool_positionCompleted As fensavo_eTouch_get_previous_consumption_tool_positionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompleted As fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_consumption_tool_by_idCompleted As fensavo_get_consumption_tool_by_idCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_current_shift_code_by_machineCompleted As fensavo_get_current_shift_code_by_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_current_shift_start_by_machineCompleted As fensavo_get_current_shift_start_by_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_historical_shift_start_by_machineCompleted As fensavo_get_historical_shift_start_by_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_late_start_SF_25Completed As fensavo_check_late_start_SF_25CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_order_started_byCompleted As fensavo_set_order_started_byCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_search_part_by_op_idCompleted As fensavo_search_part_by_op_idCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_search_part_by_op_id_3_0Completed As fensavo_search_part_by_op_id_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_search_part_bellerenCompleted As fensavo_search_part_bellerenCompletedEventHandler
        
    End Class
    
End Namespace
