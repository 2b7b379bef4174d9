' Declares the completion events of a SOAP-over-HTTP web-service client, one per remote operation
' covering internal activities, activity selections, batch information, properties and part types.
' Each event is typed by its own handler delegate, so subscribers receive that operation's
' specific arguments. As one part of the partial Service1 class, these events share the instance
' with the rest of the class, and by Visual Basic rules only code inside Service1 can raise them.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribers attach with AddHandler or a WithEvents field plus Handles; an event with no
        ''' handlers attached is simply skipped when raised.
        ''' </summary>
        Public Event fensavo_update_internal_activity_action_list_status_21_8_0Completed As fensavo_update_internal_activity_action_list_status_21_8_0CompletedEventHandler
        
        Public Event fensavo_get_internal_activity_sf0Completed As fensavo_get_internal_activity_sf0CompletedEventHandler
        
        Public Event fensavo_get_manual_internal_activities_15_2_160Completed As fensavo_get_manual_internal_activities_15_2_160CompletedEventHandler
        
        Public Event fensavo_get_internal_activities_in_batchCompleted As fensavo_get_internal_activities_in_batchCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_checklists_in_batchCompleted As fensavo_get_internal_activity_checklists_in_batchCompletedEventHandler
        
        Public Event fensavo_get_batch_info_PyramidCompleted As fensavo_get_batch_info_PyramidCompletedEventHandler
        
        Public Event fensavo_delete_internal_activity_batchCompleted As fensavo_delete_internal_activity_batchCompletedEventHandler
        
        Public Event fensavo_create_propertyCompleted As fensavo_create_propertyCompletedEventHandler
        
        Public Event fensavo_update_propertyCompleted As fensavo_update_propertyCompletedEventHandler
        
        Public Event fensavo_create_part_typeCompleted As fensavo_create_part_typeCompletedEventHandler
        
        Public Event fensavo_remove_part_typeCompleted As fensavo_remove_part_typeCompletedEventHandler
        
        Public Event fensavo_update_part_typeCompleted As fensavo_update_part_typeCompletedEventHandler
        
        ''' <summary>
        ''' Numbered variants of one operation, such as the three batch-info events, are separate
        ''' events, so a handler attached to one never receives the others' completions.
        ''' </summary>
        Public Event fensavo_get_batch_info_Pyramid_15_2_161Completed As fensavo_get_batch_info_Pyramid_15_2_161CompletedEventHandler
        
        Public Event fensavo_get_batch_info_Pyramid_16_1_25Completed As fensavo_get_batch_info_Pyramid_16_1_25CompletedEventHandler
        
        Public Event fensavo_get_SF166_batch_info_PyramidCompleted As fensavo_get_SF166_batch_info_PyramidCompletedEventHandler
        
        ''' <summary>
        ''' Clear, get and create selection each signal completion separately; a caller chaining
        ''' them must wait for each event itself, since nothing here orders them.
        ''' </summary>
        Public Event fensavo_clear_internal_activity_selectionCompleted As fensavo_clear_internal_activity_selectionCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_selectionCompleted As fensavo_get_internal_activity_selectionCompletedEventHandler
        
        Public Event fensavo_create_internal_activity_selectionCompleted As fensavo_create_internal_activity_selectionCompletedEventHandler
        
    End Class
    
End Namespace
