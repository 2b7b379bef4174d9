' Declares a set of public events on a partial class derived from the framework's SOAP HTTP client
' protocol, covering KPI overview, latest date, report, save, transaction update, daughter and
' attention operations. Each event is typed by its own delegate, so a handler must match that
' operation's delegate signature. Option Strict Off applies to the whole file and permits late
' binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attach with AddHandler or through a WithEvents field; if nobody subscribes, a
        ''' RaiseEvent on it does nothing.
        ''' </summary>
        Public Event fensavo_get_KPI_overviewCompleted As fensavo_get_KPI_overviewCompletedEventHandler
        
        ''' <summary>
        ''' Each suffixed variant is a separate event, so a handler on the unsuffixed one does not
        ''' hear the variants.
        ''' </summary>
        Public Event fensavo_get_KPI_overview_2_4_ICompleted As fensavo_get_KPI_overview_2_4_ICompletedEventHandler
        
        Public Event fensavo_get_KPI_overview_2_6_BCompleted As fensavo_get_KPI_overview_2_6_BCompletedEventHandler
        
        Public Event fensavo_get_latest_KPI_dateCompleted As fensavo_get_latest_KPI_dateCompletedEventHandler
        
        Public Event fensavo_get_latest_KPI_date_2_6_BCompleted As fensavo_get_latest_KPI_date_2_6_BCompletedEventHandler
        
        Public Event fensavo_report_KPI_2_6_BCompleted As fensavo_report_KPI_2_6_BCompletedEventHandler
        
        Public Event fensavo_save_KPICompleted As fensavo_save_KPICompletedEventHandler
        
        Public Event fensavo_save_KPI_2_6Completed As fensavo_save_KPI_2_6CompletedEventHandler
        
        Public Event fensavo_save_KPI_2_6_2Completed As fensavo_save_KPI_2_6_2CompletedEventHandler
        
        Public Event fensavo_save_KPI_2_6_BCompleted As fensavo_save_KPI_2_6_BCompletedEventHandler
        
        Public Event fensavo_save_KPI_2_6_CCompleted As fensavo_save_KPI_2_6_CCompletedEventHandler
        
        ''' <summary>
        ''' The transaction-update events likewise stay distinct per suffix, and each needs its own
        ''' subscription.
        ''' </summary>
        Public Event fensavo_update_KPI_transactionsCompleted As fensavo_update_KPI_transactionsCompletedEventHandler
        
        Public Event fensavo_update_KPI_transactions_2_6Completed As fensavo_update_KPI_transactions_2_6CompletedEventHandler
        
        Public Event fensavo_update_KPI_transactions_2_6_2Completed As fensavo_update_KPI_transactions_2_6_2CompletedEventHandler
        
        Public Event fensavo_update_KPI_transactions_2_6_CCompleted As fensavo_update_KPI_transactions_2_6_CCompletedEventHandler
        
        Public Event fensavo_get_KPI_daughterCompleted As fensavo_get_KPI_daughterCompletedEventHandler
        
        Public Event fensavo_get_KPI_daughter_2_6_DCompleted As fensavo_get_KPI_daughter_2_6_DCompletedEventHandler
        
        Public Event fensavo_get_attention_KPICompleted As fensavo_get_attention_KPICompletedEventHandler
        
        ''' <summary>
        ''' The slide variant is independent of the attention event above it.
        ''' </summary>
        Public Event fensavo_get_attention_KPI_slideCompleted As fensavo_get_attention_KPI_slideCompletedEventHandler
        
    End Class
    
End Namespace
