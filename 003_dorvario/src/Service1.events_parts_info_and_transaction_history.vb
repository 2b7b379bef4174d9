' Declares completion events on Service1, a SOAP client proxy class, for a set of
' part-information, part-overview, department-list and transaction-history operations. Each event
' has its own handler delegate type, so callers subscribe to exactly the operation variant they
' care about. Option Strict Off allows late binding and implicit narrowing conversions throughout
' the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribers attach with AddHandler or through a WithEvents field; the event's signature
        ''' comes from its handler delegate.
        ''' </summary>
        Public Event fensavo_get_part_info_3_0_FCompleted As fensavo_get_part_info_3_0_FCompletedEventHandler
        
        Public Event fensavo_get_part_info_3_0_GCompleted As fensavo_get_part_info_3_0_GCompletedEventHandler
        
        Public Event fensavo_get_part_info_3_0_MCompleted As fensavo_get_part_info_3_0_MCompletedEventHandler
        
        Public Event fensavo_get_part_info_3_0_NCompleted As fensavo_get_part_info_3_0_NCompletedEventHandler
        
        Public Event fensavo_get_part_info_3_0_RCompleted As fensavo_get_part_info_3_0_RCompletedEventHandler
        
        ''' <summary>
        ''' The part_2 variant has an event separate from the 3_0_M event above, so a handler on one
        ''' is not called for the other.
        ''' </summary>
        Public Event fensavo_get_part_info_part_2_3_0_MCompleted As fensavo_get_part_info_part_2_3_0_MCompletedEventHandler
        
        Public Event fensavo_get_part_overviewCompleted As fensavo_get_part_overviewCompletedEventHandler
        
        Public Event fensavo_get_parts_info_part_noCompleted As fensavo_get_parts_info_part_noCompletedEventHandler
        
        Public Event fensavo_get_parts_info_part_no_3_0_RCompleted As fensavo_get_parts_info_part_no_3_0_RCompletedEventHandler
        
        Public Event fensavo_get_parts_info_part_descriptionCompleted As fensavo_get_parts_info_part_descriptionCompletedEventHandler
        
        Public Event fensavo_get_parts_info_part_description_3_0_RCompleted As fensavo_get_parts_info_part_description_3_0_RCompletedEventHandler
        
        ''' <summary>
        ''' Department-list completions arrive only on this event, not on any part-info event.
        ''' </summary>
        Public Event fensavo_get_dep_listCompleted As fensavo_get_dep_listCompletedEventHandler
        
        ''' <summary>
        ''' The day, week and hour history variants are separate events, and the three week versions
        ''' are distinct too, so a handler must be attached to each variant it should hear.
        ''' </summary>
        Public Event fensavo_get_transaction_history_per_day_3_0Completed As fensavo_get_transaction_history_per_day_3_0CompletedEventHandler
        
        Public Event fensavo_get_transaction_history_per_weekCompleted As fensavo_get_transaction_history_per_weekCompletedEventHandler
        
        Public Event fensavo_get_transaction_history_per_week_3_0Completed As fensavo_get_transaction_history_per_week_3_0CompletedEventHandler
        
        Public Event fensavo_get_transaction_history_per_week_3_0_2Completed As fensavo_get_transaction_history_per_week_3_0_2CompletedEventHandler
        
        Public Event fensavo_get_transaction_history_per_hourCompleted As fensavo_get_transaction_history_per_hourCompletedEventHandler
        
        Public Event fensavo_get_transaction_history_per_hour_3_0_HCompleted As fensavo_get_transaction_history_per_hour_3_0_HCompletedEventHandler
    End Class
    
End Namespace
