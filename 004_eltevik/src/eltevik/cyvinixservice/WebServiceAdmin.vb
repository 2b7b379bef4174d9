Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.cyvinixservice

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each event uses its own delegate type, which fixes the handler signature. In Visual Basic,
    ''' RaiseEvent does nothing when no handler is attached, so callers that never subscribe are
    ''' unaffected.
    ''' </summary>
    Public Event fensavo_get_internal_activity_type_without_machineCompleted As fensavo_get_internal_activity_type_without_machineCompletedEventHandler
    
    Public Event fensavo_get_internal_activity_schemaCompleted As fensavo_get_internal_activity_schemaCompletedEventHandler
    
    Public Event fensavo_get_setting_input_groupsCompleted As fensavo_get_setting_input_groupsCompletedEventHandler
    
    Public Event fensavo_delete_internal_activityCompleted As fensavo_delete_internal_activityCompletedEventHandler
    
    ''' <summary>
    ''' The numeric suffix is part of the event name. Code that binds a handler with Handles or
    ''' AddHandler must spell it exactly, and renaming the event breaks those bindings at compile
    ''' time.
    ''' </summary>
    Public Event fensavo_update_internal_activity_16_1_122Completed As fensavo_update_internal_activity_16_1_122CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_16_1_122Completed As fensavo_save_internal_activity_16_1_122CompletedEventHandler
    
    Public Event fensavo_get_machine_process_parameters_for_companyCompleted As fensavo_get_machine_process_parameters_for_companyCompletedEventHandler
    
    Public Event fensavo_create_internal_activity_schema_15_2_85Completed As fensavo_create_internal_activity_schema_15_2_85CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_schema_in_admin_15_2_85Completed As fensavo_update_internal_activity_schema_in_admin_15_2_85CompletedEventHandler
    
    Public Event fensavo_delete_internal_activity_schemaCompleted As fensavo_delete_internal_activity_schemaCompletedEventHandler
    
    Public Event fensavo_get_process_value_groupCompleted As fensavo_get_process_value_groupCompletedEventHandler
    
    Public Event fensavo_get_checklist_lines_checklist_id_3_0_SCompleted As fensavo_get_checklist_lines_checklist_id_3_0_SCompletedEventHandler
    
    Public Event fensavo_delete_checklist_lineCompleted As fensavo_delete_checklist_lineCompletedEventHandler
    
    Public Event fensavo_delete_conditionsCompleted As fensavo_delete_conditionsCompletedEventHandler
    
    Public Event fensavo_create_checklist_line_16_1_123Completed As fensavo_create_checklist_line_16_1_123CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_16_1_123Completed As fensavo_update_checklist_line_16_1_123CompletedEventHandler
    
    Public Event fensavo_delete_checklistCompleted As fensavo_delete_checklistCompletedEventHandler
    
    Public Event fensavo_get_internal_activity_eventsCompleted As fensavo_get_internal_activity_eventsCompletedEventHandler
    
    Public Event fensavo_get_distinct_partCompleted As fensavo_get_distinct_partCompletedEventHandler
    
End Class

End Namespace
