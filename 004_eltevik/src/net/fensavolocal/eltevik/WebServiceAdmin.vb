Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.fensavolocal.eltevik
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event reports that one background call to the service operation of the same name
        ''' has finished. In Visual Basic, raising an event with no handler attached does nothing,
        ''' so a caller that starts a call without subscribing gets no notice from it.
        ''' </summary>
        Public Event fensavo_get_internal_activities_allCompleted As fensavo_get_internal_activities_allCompletedEventHandler
        
        ''' <summary>
        ''' The numeric suffixes are part of the event names. Handles clauses and AddHandler
        ''' statements must name them exactly, so renaming an event breaks every subscriber at
        ''' compile time.
        ''' </summary>
        Public Event fensavo_update_internal_activity_events_16_1_68Completed As fensavo_update_internal_activity_events_16_1_68CompletedEventHandler
        
        Public Event fensavo_create_internal_activity_events_16_1_68Completed As fensavo_create_internal_activity_events_16_1_68CompletedEventHandler
        
        Public Event fensavo_delete_internal_activity_eventsCompleted As fensavo_delete_internal_activity_eventsCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_selection_16_1_9Completed As fensavo_get_internal_activity_selection_16_1_9CompletedEventHandler
        
        Public Event fensavo_clear_internal_activity_selection_16_1_9Completed As fensavo_clear_internal_activity_selection_16_1_9CompletedEventHandler
        
        Public Event fensavo_create_internal_activity_selection_16_1_9Completed As fensavo_create_internal_activity_selection_16_1_9CompletedEventHandler
        
        Public Event fensavo_rename_internal_activity_fileCompleted As fensavo_rename_internal_activity_fileCompletedEventHandler
        
        Public Event fensavo_get_assembly_opc_itemsCompleted As fensavo_get_assembly_opc_itemsCompletedEventHandler
        
        Public Event fensavo_remove_assembly_instructor_opc_itemCompleted As fensavo_remove_assembly_instructor_opc_itemCompletedEventHandler
        
        Public Event fensavo_update_assembly_opc_itemsCompleted As fensavo_update_assembly_opc_itemsCompletedEventHandler
        
        Public Event fensavo_get_assembly_assigned_parts_machineCompleted As fensavo_get_assembly_assigned_parts_machineCompletedEventHandler
        
        Public Event fensavo_delete_assembly_assigned_partsCompleted As fensavo_delete_assembly_assigned_partsCompletedEventHandler
        
        Public Event fensavo_create_assembly_assigned_partsCompleted As fensavo_create_assembly_assigned_partsCompletedEventHandler
        
        Public Event fensavo_get_assigned_part_per_machineCompleted As fensavo_get_assigned_part_per_machineCompletedEventHandler
        
        Public Event fensavo_update_assembly_instructions_2Completed As fensavo_update_assembly_instructions_2CompletedEventHandler
        
        Public Event fensavo_update_assembly_articlesCompleted As fensavo_update_assembly_articlesCompletedEventHandler
        
        Public Event fensavo_create_assembly_articlesCompleted As fensavo_create_assembly_articlesCompletedEventHandler
        
    End Class
    
End Namespace
