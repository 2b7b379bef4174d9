' Declares the completion events that callers of the SOAP client proxy Service1 subscribe to, for
' operations on user-defined SQL, level checks, assembly instructions, machine stop reasons,
' statistics, checklist PDF views and stops. Each event takes its signature from its own
' CompletedEventHandler delegate type. Visual Basic allows RaiseEvent only inside the declaring
' class, so only code in Service1's partial declarations can raise these events. Option Strict Off
' permits implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Update and create each have their own event, so a caller tracking both operations must
        ''' attach a handler to each.
        ''' </summary>
        Public Event fensavo_update_user_defined_sqlCompleted As fensavo_update_user_defined_sqlCompletedEventHandler
        
        Public Event fensavo_create_user_defined_sqlCompleted As fensavo_create_user_defined_sqlCompletedEventHandler
        
        Public Event fensavo_check_translation_levelCompleted As fensavo_check_translation_levelCompletedEventHandler
        
        Public Event fensavo_check_sys_db_changes_levelCompleted As fensavo_check_sys_db_changes_levelCompletedEventHandler
        
        Public Event fensavo_check_delete_daytypeCompleted As fensavo_check_delete_daytypeCompletedEventHandler
        
        ''' <summary>
        ''' Three separate events cover assembly instructions, and a handler on one is not invoked
        ''' for completions signalled through the others.
        ''' </summary>
        Public Event fensavo_update_assembly_started_orders_instructionsCompleted As fensavo_update_assembly_started_orders_instructionsCompletedEventHandler
        
        Public Event fensavo_update_specific_assembly_instructionCompleted As fensavo_update_specific_assembly_instructionCompletedEventHandler
        
        Public Event fensavo_get_current_assembly_instruction_idCompleted As fensavo_get_current_assembly_instruction_idCompletedEventHandler
        
        Public Event fensavo_get_machines_with_stop_reasonCompleted As fensavo_get_machines_with_stop_reasonCompletedEventHandler
        
        Public Event fensavo_get_machines_without_specific_stop_reasonCompleted As fensavo_get_machines_without_specific_stop_reasonCompletedEventHandler
        
        ''' <summary>
        ''' Saving and deleting a stop reason report through distinct events, so a subscriber to one
        ''' is not told when the other finishes.
        ''' </summary>
        Public Event fensavo_save_machine_stop_reasonCompleted As fensavo_save_machine_stop_reasonCompletedEventHandler
        
        Public Event fensavo_delete_machine_stop_reasonCompleted As fensavo_delete_machine_stop_reasonCompletedEventHandler
        
        Public Event fensavo_get_next_card_no_bellerenCompleted As fensavo_get_next_card_no_bellerenCompletedEventHandler
        
        Public Event fensavo_update_belleren_statisticsCompleted As fensavo_update_belleren_statisticsCompletedEventHandler
        
        Public Event fensavo_update_internal_activity_action_list_checklists_pdf_viewCompleted As fensavo_update_internal_activity_action_list_checklists_pdf_viewCompletedEventHandler
        
        Public Event fensavo_update_checklist_lines_pdf_viewCompleted As fensavo_update_checklist_lines_pdf_viewCompletedEventHandler
        
        Public Event fensavo_update_stop_and_stop_noteCompleted As fensavo_update_stop_and_stop_noteCompletedEventHandler
        
        ''' <summary>
        ''' This event has its own delegate type, separate from the event above, so handlers
        ''' attached to one are not called for the other.
        ''' </summary>
        Public Event fensavo_update_stop_and_stop_note_3_0_S_2Completed As fensavo_update_stop_and_stop_note_3_0_S_2CompletedEventHandler
    End Class
    
End Namespace
