' Declares the completion events of a SOAP HTTP client proxy, one per remote operation. The
' operations cover tool status, calendar recreation and adjustments, shift codes, occurred-event
' status, tool service counters, and ERP order status posts and transactions. Each event has its
' own handler delegate type, so a subscriber's handler must match that operation's signature. The
' only state declared here is the events' handler lists.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribe with AddHandler, or with a WithEvents field and Handles. In Visual Basic,
        ''' RaiseEvent does nothing when no handler is attached, so subscribing is optional.
        ''' </summary>
        Public Event fensavo_get_tool_status_from_Monitor_by_card_noCompleted As fensavo_get_tool_status_from_Monitor_by_card_noCompletedEventHandler
        
        Public Event fensavo_recreate_calendarCompleted As fensavo_recreate_calendarCompletedEventHandler
        
        Public Event fensavo_get_calendar_adjustmentsCompleted As fensavo_get_calendar_adjustmentsCompletedEventHandler
        
        Public Event fensavo_update_occurred_event_statusCompleted As fensavo_update_occurred_event_statusCompletedEventHandler
        
        Public Event fensavo_get_shift_codesCompleted As fensavo_get_shift_codesCompletedEventHandler
        
        Public Event fensavo_reset_tool_service_counter_on_ia_eventCompleted As fensavo_reset_tool_service_counter_on_ia_eventCompletedEventHandler
        
        Public Event fensavo_SF176_create_machinespecific_calendar_exceptionCompleted As fensavo_SF176_create_machinespecific_calendar_exceptionCompletedEventHandler
        
        Public Event fensavo_delete_calendar_adjustmentCompleted As fensavo_delete_calendar_adjustmentCompletedEventHandler
        
        ''' <summary>
        ''' These four events cover creating, reading, deleting and marking handled ERP order status
        ''' changed posts. Each one needs its own subscription.
        ''' </summary>
        Public Event fensavo_create_erp_order_status_changed_postCompleted As fensavo_create_erp_order_status_changed_postCompletedEventHandler
        
        Public Event fensavo_get_erp_order_status_changed_postCompleted As fensavo_get_erp_order_status_changed_postCompletedEventHandler
        
        Public Event fensavo_delete_old_handled_erp_order_status_changed_postCompleted As fensavo_delete_old_handled_erp_order_status_changed_postCompletedEventHandler
        
        Public Event fensavo_update_handled_erp_order_status_changed_postCompleted As fensavo_update_handled_erp_order_status_changed_postCompletedEventHandler
        
        Public Event fensavo_is_machine_erp_connectedCompleted As fensavo_is_machine_erp_connectedCompletedEventHandler
        
        ''' <summary>
        ''' The 16_1_33 and 16_1_81 events are separate events with separate delegate types. A
        ''' handler attached to one of them is never called for the other.
        ''' </summary>
        Public Event fensavo_get_quantity_transactions_order_erp_16_1_33Completed As fensavo_get_quantity_transactions_order_erp_16_1_33CompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp_16_1_33Completed As fensavo_get_running_transactions_order_erp_16_1_33CompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp_16_1_81Completed As fensavo_get_running_transactions_order_erp_16_1_81CompletedEventHandler
        
        Public Event fensavo_get_quantity_transactions_order_erp_16_1_81Completed As fensavo_get_quantity_transactions_order_erp_16_1_81CompletedEventHandler
    End Class
    
End Namespace
