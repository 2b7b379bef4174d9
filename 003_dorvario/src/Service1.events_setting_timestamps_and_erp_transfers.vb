' Declares the completion events of the Service1 SOAP client proxy, one per remote operation, each
' typed by its own handler delegate. Callers subscribe to an event to receive a result when the
' matching call finishes, and nothing in this part raises them. Option Strict Off allows late
' binding and implicit narrowing conversions across this class's code.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event has its own delegate type, so a handler must match that exact signature and
        ''' cannot be shared across events unless the delegates match.
        ''' </summary>
        Public Event fensavo_update_machine_machine_setting_machine_property_with_timestampCompleted As fensavo_update_machine_machine_setting_machine_property_with_timestampCompletedEventHandler
        
        ''' <summary>
        ''' The _16_1_121 variant is a distinct event, so handlers attached to the unsuffixed one
        ''' never see its completions.
        ''' </summary>
        Public Event fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121Completed As fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121CompletedEventHandler
        
        Public Event fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompleted As fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompletedEventHandler
        
        Public Event fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121Completed As fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121CompletedEventHandler
        
        Public Event fensavo_set_automatic_stop_reasons_16_1_97Completed As fensavo_set_automatic_stop_reasons_16_1_97CompletedEventHandler
        
        Public Event fensavo_code_performance_deviationsCompleted As fensavo_code_performance_deviationsCompletedEventHandler
        
        Public Event fensavo_workorder_materials_genericCompleted As fensavo_workorder_materials_genericCompletedEventHandler
        
        Public Event fensavo_report_SF61_target_qtyCompleted As fensavo_report_SF61_target_qtyCompletedEventHandler
        
        ''' <summary>
        ''' Pallet flag ERP transfers have three separate events for get, retry and remove, so a
        ''' caller chaining these steps must subscribe to each one.
        ''' </summary>
        Public Event fensavo_get_failed_pallet_flag_erp_transferCompleted As fensavo_get_failed_pallet_flag_erp_transferCompletedEventHandler
        
        Public Event fensavo_retry_pallet_flag_erp_transferCompleted As fensavo_retry_pallet_flag_erp_transferCompletedEventHandler
        
        Public Event fensavo_remove_pallet_flag_erp_transferCompleted As fensavo_remove_pallet_flag_erp_transferCompletedEventHandler
        
        ''' <summary>
        ''' Material ERP transfers mirror the pallet flag trio with their own get, retry and remove
        ''' events.
        ''' </summary>
        Public Event fensavo_get_failed_material_erp_transferCompleted As fensavo_get_failed_material_erp_transferCompletedEventHandler
        
        Public Event fensavo_retry_material_erp_transferCompleted As fensavo_retry_material_erp_transferCompletedEventHandler
        
        Public Event fensavo_remove_material_erp_transferCompleted As fensavo_remove_material_erp_transferCompletedEventHandler
        
        ''' <summary>
        ''' Each planned work order update has its own completion event.
        ''' </summary>
        Public Event fensavo_update_planned_work_orders_on_machineCompleted As fensavo_update_planned_work_orders_on_machineCompletedEventHandler
        
        Public Event fensavo_update_op_textsCompleted As fensavo_update_op_textsCompletedEventHandler
        
        Public Event fensavo_update_planned_work_order_materialsCompleted As fensavo_update_planned_work_order_materialsCompletedEventHandler
        
    End Class
    
End Namespace
