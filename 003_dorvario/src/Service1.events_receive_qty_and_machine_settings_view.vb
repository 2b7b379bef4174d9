' Declares the completion events of the SOAP client proxy Service1, which inherits
' SoapHttpClientProtocol, with one event per web-service operation. Each event has its own
' delegate type, so a subscriber gets only that operation's completion, with arguments typed for
' it. Option Strict Off allows implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Event fensavo_get_internal_activity_action_list_by_machine_15_2_161Completed As fensavo_get_internal_activity_action_list_by_machine_15_2_161CompletedEventHandler
        
        ''' <summary>
        ''' Operations that share a name but differ in suffix get separate events, so a handler
        ''' attached to one suffix is not called for the other.
        ''' </summary>
        Public Event fensavo_report_production_report_different_units_15_2_161Completed As fensavo_report_production_report_different_units_15_2_161CompletedEventHandler
        
        Public Event fensavo_report_production_report_different_units_20_0_26Completed As fensavo_report_production_report_different_units_20_0_26CompletedEventHandler
        
        Public Event fensavo_receive_scrap_15_2_161Completed As fensavo_receive_scrap_15_2_161CompletedEventHandler
        
        ''' <summary>
        ''' Each of the three good-quantity events is distinct, so subscribing to one does not cover
        ''' the others.
        ''' </summary>
        Public Event fensavo_receive_good_qty_15_2_161Completed As fensavo_receive_good_qty_15_2_161CompletedEventHandler
        
        Public Event fensavo_receive_good_qty_16_1_81Completed As fensavo_receive_good_qty_16_1_81CompletedEventHandler
        
        Public Event fensavo_receive_good_qty_16_1_112Completed As fensavo_receive_good_qty_16_1_112CompletedEventHandler
        
        Public Event fensavo_get_unique_work_order_noCompleted As fensavo_get_unique_work_order_noCompletedEventHandler
        
        Public Event fensavo_get_employee_signed_in_15_2_164Completed As fensavo_get_employee_signed_in_15_2_164CompletedEventHandler
        
        Public Event fensavo_set_complementary_pyramid_info_by_card_noCompleted As fensavo_set_complementary_pyramid_info_by_card_noCompletedEventHandler
        
        Public Event fensavo_get_work_orderCompleted As fensavo_get_work_orderCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_action_list_15_2_165Completed As fensavo_get_internal_activity_action_list_15_2_165CompletedEventHandler
        
        ''' <summary>
        ''' The get and update operations for this property each have their own event, so reading
        ''' and writing are signalled separately.
        ''' </summary>
        Public Event fensavo_get_machine_setting_part_type_propertyCompleted As fensavo_get_machine_setting_part_type_propertyCompletedEventHandler
        
        Public Event fensavo_get_machine_settings_machine_viewCompleted As fensavo_get_machine_settings_machine_viewCompletedEventHandler
        
        Public Event fensavo_create_material_cancellation_PyramidCompleted As fensavo_create_material_cancellation_PyramidCompletedEventHandler
        
        Public Event fensavo_get_opc_last_process_value_by_record_noCompleted As fensavo_get_opc_last_process_value_by_record_noCompletedEventHandler
        
        Public Event fensavo_update_machine_setting_part_type_property_from_machine_viewCompleted As fensavo_update_machine_setting_part_type_property_from_machine_viewCompletedEventHandler
        
        ''' <summary>
        ''' As with every event here, raising it calls only the handlers attached to this event, and
        ''' does nothing when none are attached.
        ''' </summary>
        Public Event fensavo_test_asynch_callCompleted As fensavo_test_asynch_callCompletedEventHandler
        
    End Class
    
End Namespace
