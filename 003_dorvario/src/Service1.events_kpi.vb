' Declares the completion events of the Service1 SOAP-over-HTTP client proxy, one per KPI
' operation, each typed by its own delegate so a handler must match that operation's signature.
' Because the class is partial, these events become members of the one Service1 type along with
' any other partial declarations of it. Visual Basic lets only code within Service1 raise them,
' while outside code can only attach and detach handlers. Option Strict Off allows late binding
' and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attach with AddHandler or through a WithEvents variable with Handles; raising
        ''' an event that has no handler attached does nothing.
        ''' </summary>
        Public Event fensavo_get_KPI_groupsCompleted As fensavo_get_KPI_groupsCompletedEventHandler
        
        Public Event fensavo_get_KPI_A_levelCompleted As fensavo_get_KPI_A_levelCompletedEventHandler
        
        Public Event fensavo_get_KPI_B_levelCompleted As fensavo_get_KPI_B_levelCompletedEventHandler
        
        Public Event fensavo_get_KPI_C_levelCompleted As fensavo_get_KPI_C_levelCompletedEventHandler
        
        Public Event fensavo_get_KPI_stakeholder_levelCompleted As fensavo_get_KPI_stakeholder_levelCompletedEventHandler
        
        Public Event fensavo_get_KPI_process_levelCompleted As fensavo_get_KPI_process_levelCompletedEventHandler
        
        Public Event fensavo_get_KPI_typesCompleted As fensavo_get_KPI_typesCompletedEventHandler
        
        Public Event fensavo_get_KPI_datesCompleted As fensavo_get_KPI_datesCompletedEventHandler
        
        Public Event fensavo_get_KPI_group_datesCompleted As fensavo_get_KPI_group_datesCompletedEventHandler
        
        Public Event fensavo_get_KPI_type_datesCompleted As fensavo_get_KPI_type_datesCompletedEventHandler
        
        Public Event fensavo_get_KPI_by_codeCompleted As fensavo_get_KPI_by_codeCompletedEventHandler
        
        Public Event fensavo_get_KPICompleted As fensavo_get_KPICompletedEventHandler
        
        ''' <summary>
        ''' Each suffixed variant is a separate event, so a handler attached here is not called for
        ''' the _A, _A_2, _B or _C variants.
        ''' </summary>
        Public Event fensavo_get_KPI_2_6Completed As fensavo_get_KPI_2_6CompletedEventHandler
        
        Public Event fensavo_get_KPI_2_6_ACompleted As fensavo_get_KPI_2_6_ACompletedEventHandler
        
        Public Event fensavo_get_KPI_2_6_A_2Completed As fensavo_get_KPI_2_6_A_2CompletedEventHandler
        
        Public Event fensavo_get_KPI_2_6_BCompleted As fensavo_get_KPI_2_6_BCompletedEventHandler
        
        Public Event fensavo_get_KPI_2_6_CCompleted As fensavo_get_KPI_2_6_CCompletedEventHandler
        
        ''' <summary>
        ''' Trend results use their own two events, separate from the plain KPI and 2_6 events
        ''' above.
        ''' </summary>
        Public Event fensavo_get_KPI_trendCompleted As fensavo_get_KPI_trendCompletedEventHandler
        
        Public Event fensavo_get_KPI_trend_2_6_BCompleted As fensavo_get_KPI_trend_2_6_BCompletedEventHandler
        
    End Class
    
End Namespace
