' Declares public events on a SOAP client proxy class that inherits SoapHttpClientProtocol, one
' for each operation that lists or updates stop reasons, stop reason groups and categories, scrap
' reason categories, and planned work orders. Each event's handler signature is fixed by its own
' delegate type, so a subscriber must match that delegate. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attach through AddHandler or a WithEvents field, and when the event is raised
        ''' with no handlers attached, nothing happens.
        ''' </summary>
        Public Event fensavo_get_stop_reason_list_translated_3_0_NCompleted As fensavo_get_stop_reason_list_translated_3_0_NCompletedEventHandler
        
        ''' <summary>
        ''' The C and D variants are separate events, so a handler attached to one is never called
        ''' for the other.
        ''' </summary>
        Public Event fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompleted As fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompleted As fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompletedEventHandler
        
        ''' <summary>
        ''' This unsuffixed event and its 3_0 S, C and N variants are four independent events, each
        ''' needing its own subscription.
        ''' </summary>
        Public Event fensavo_get_all_stop_reason_listCompleted As fensavo_get_all_stop_reason_listCompletedEventHandler
        
        Public Event fensavo_get_all_stop_reason_list_3_0_SCompleted As fensavo_get_all_stop_reason_list_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_all_stop_reason_list_3_0_CCompleted As fensavo_get_all_stop_reason_list_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_all_stop_reason_list_3_0_NCompleted As fensavo_get_all_stop_reason_list_3_0_NCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_group_listCompleted As fensavo_get_stop_reason_group_listCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_group_list_3_0Completed As fensavo_get_stop_reason_group_list_3_0CompletedEventHandler
        
        Public Event fensavo_get_stop_reason_group_list_searchableCompleted As fensavo_get_stop_reason_group_list_searchableCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_group_list_3_0_CCompleted As fensavo_get_stop_reason_group_list_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_category_listCompleted As fensavo_get_stop_reason_category_listCompletedEventHandler
        
        Public Event fensavo_get_scrap_reason_category_listCompleted As fensavo_get_scrap_reason_category_listCompletedEventHandler
        
        ''' <summary>
        ''' Update completions use their own delegate types, so each handler signature follows its
        ''' own delegate.
        ''' </summary>
        Public Event fensavo_update_planned_work_orderCompleted As fensavo_update_planned_work_orderCompletedEventHandler
        
        Public Event fensavo_update_stop_reason_3_0_SCompleted As fensavo_update_stop_reason_3_0_SCompletedEventHandler
        
        Public Event fensavo_update_stop_reason_3_0Completed As fensavo_update_stop_reason_3_0CompletedEventHandler
        
        Public Event fensavo_update_stop_reason_3_0_RCompleted As fensavo_update_stop_reason_3_0_RCompletedEventHandler
        
    End Class
    
End Namespace
