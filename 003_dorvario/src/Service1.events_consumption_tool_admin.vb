' Declares the completion events of the partial SOAP client class Service1 for its
' consumption-tool queries, each typed by its own handler delegate. Callers subscribe with
' AddHandler, or with Handles on a WithEvents field, to get notified per operation. Option Strict
' Off permits late binding and implicit narrowing conversions anywhere in this partial file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Because each event has a distinct delegate type, a handler written for one event can't
        ''' be attached to a sibling event unless its signature matches that delegate.
        ''' </summary>
        Public Event fensavo_get_consumption_tool_list_adminCompleted As fensavo_get_consumption_tool_list_adminCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_group_adminCompleted As fensavo_get_consumption_tool_group_adminCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_group_listCompleted As fensavo_get_consumption_tool_group_listCompletedEventHandler
        
        ''' <summary>
        ''' The versioned sibling of the group-list event is separate, so subscribing to one does
        ''' not also deliver notifications from the other.
        ''' </summary>
        Public Event fensavo_get_consumption_tool_group_list_3_0_ACompleted As fensavo_get_consumption_tool_group_list_3_0_ACompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_group_list_searchable_3_0_ACompleted As fensavo_get_consumption_tool_group_list_searchable_3_0_ACompletedEventHandler
        
        ''' <summary>
        ''' The searchable group list and its with_exceptions variant each need their own
        ''' subscription.
        ''' </summary>
        Public Event fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompleted As fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_combinationCompleted As fensavo_get_consumption_tool_combinationCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_combination_2_6_GCompleted As fensavo_get_consumption_tool_combination_2_6_GCompletedEventHandler
        
        ''' <summary>
        ''' Unlike its neighbours, this event's name carries an eTouch segment, so a lookup by name
        ''' pattern would skip it.
        ''' </summary>
        Public Event fensavo_eTouch_get_consumption_tool_combination_3_0_ACompleted As fensavo_eTouch_get_consumption_tool_combination_3_0_ACompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_machine_partCompleted As fensavo_get_consumption_tool_machine_partCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_machine_part_3_0_ACompleted As fensavo_get_consumption_tool_machine_part_3_0_ACompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_otherCompleted As fensavo_get_consumption_tool_otherCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_in_groupCompleted As fensavo_get_consumption_tool_in_groupCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_10_2_6Completed As fensavo_get_consumption_tool_10_2_6CompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_searchCompleted As fensavo_get_consumption_tool_searchCompletedEventHandler
        
        ''' <summary>
        ''' The history event and its _2_5 variant are independent, so a handler attached to one is
        ''' never called for the other.
        ''' </summary>
        Public Event fensavo_get_consumption_tool_historyCompleted As fensavo_get_consumption_tool_historyCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_history_2_5Completed As fensavo_get_consumption_tool_history_2_5CompletedEventHandler
        
    End Class
    
End Namespace
