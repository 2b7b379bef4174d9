' Declares the completion events of a SOAP client proxy for stop-reason, stop-note, checklist and
' batch updates, since the class derives from SoapHttpClientProtocol. Each event has its own
' delegate type, which sets the arguments a handler receives. A handler should be attached with
' AddHandler before the matching call starts, because raising an event with no subscribers does
' nothing. Option Strict Off allows late binding and implicit narrowing in this file only.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Stop-reason events with different suffixes are separate events, so a handler on one
        ''' never receives another's completions.
        ''' </summary>
        Public Event fensavo_update_stop_reason_eTouchCompleted As fensavo_update_stop_reason_eTouchCompletedEventHandler
        
        Public Event fensavo_update_stop_reason_eTouch_3_0Completed As fensavo_update_stop_reason_eTouch_3_0CompletedEventHandler
        
        Public Event fensavo_update_stop_reason_eTouch_3_0_RCompleted As fensavo_update_stop_reason_eTouch_3_0_RCompletedEventHandler
        
        ''' <summary>
        ''' Divide, current-reason, manual-status and 24-hour uncoded-stop updates each have a
        ''' dedicated event rather than sharing one.
        ''' </summary>
        Public Event fensavo_divide_stop_reasonCompleted As fensavo_divide_stop_reasonCompletedEventHandler
        
        Public Event fensavo_update_current_stop_reasonCompleted As fensavo_update_current_stop_reasonCompletedEventHandler
        
        Public Event fensavo_update_manual_machine_statusCompleted As fensavo_update_manual_machine_statusCompletedEventHandler
        
        Public Event fensavo_update_uncoded_stops_24hCompleted As fensavo_update_uncoded_stops_24hCompletedEventHandler
        
        ''' <summary>
        ''' Each stop-note variant has its own handler type, so switching a caller to another
        ''' variant also means changing its handler signature.
        ''' </summary>
        Public Event fensavo_update_stop_noteCompleted As fensavo_update_stop_noteCompletedEventHandler
        
        Public Event fensavo_update_stop_note_2_6Completed As fensavo_update_stop_note_2_6CompletedEventHandler
        
        Public Event fensavo_update_stop_note_3_0Completed As fensavo_update_stop_note_3_0CompletedEventHandler
        
        Public Event fensavo_update_stop_note_3_0_NCompleted As fensavo_update_stop_note_3_0_NCompletedEventHandler
        
        Public Event fensavo_update_stop_note_3_0_RCompleted As fensavo_update_stop_note_3_0_RCompletedEventHandler
        
        Public Event fensavo_update_stop_note_3_0_SCompleted As fensavo_update_stop_note_3_0_SCompletedEventHandler
        
        ''' <summary>
        ''' The two checklist events differ only by suffix and are not interchangeable.
        ''' </summary>
        Public Event fensavo_update_internal_activity_action_list_checklist_3_0_SCompleted As fensavo_update_internal_activity_action_list_checklist_3_0_SCompletedEventHandler
        
        Public Event fensavo_update_internal_activity_action_list_checklist_21_8_0Completed As fensavo_update_internal_activity_action_list_checklist_21_8_0CompletedEventHandler
        
        ''' <summary>
        ''' Work-order, batch number, remaining quantity and counter updates each report completion
        ''' through their own event.
        ''' </summary>
        Public Event fensavo_update_work_order_batchCompleted As fensavo_update_work_order_batchCompletedEventHandler
        
        Public Event fensavo_update_work_order_batch_noCompleted As fensavo_update_work_order_batch_noCompletedEventHandler
        
        Public Event fensavo_update_remaining_batch_qtyCompleted As fensavo_update_remaining_batch_qtyCompletedEventHandler
        
        Public Event fensavo_update_batch_counterCompleted As fensavo_update_batch_counterCompletedEventHandler
        
    End Class
    
End Namespace
