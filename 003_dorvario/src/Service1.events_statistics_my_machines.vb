' Declares public events on the Service1 SOAP client proxy, a partial class derived from
' SoapHttpClientProtocol, for machine statistics, stop reasons and categories. Each event gets its
' handler signature from its own delegate type, so callers subscribe per operation and variant
' rather than to one shared event. VB lets only the declaring class raise an event, so RaiseEvent
' for these must come from within Service1, including its other partial declarations.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attach with AddHandler or through a WithEvents field; raising an event that has
        ''' no subscribers does nothing.
        ''' </summary>
        Public Event fensavo_get_statistics_my_machinesCompleted As fensavo_get_statistics_my_machinesCompletedEventHandler
        
        Public Event fensavo_get_statistics_my_machines_3_0_RCompleted As fensavo_get_statistics_my_machines_3_0_RCompletedEventHandler
        
        Public Event fensavo_get_statistics_my_machines_3_0_ICompleted As fensavo_get_statistics_my_machines_3_0_ICompletedEventHandler
        
        Public Event fensavo_get_statistics_my_machines_3_0_JCompleted As fensavo_get_statistics_my_machines_3_0_JCompletedEventHandler
        
        Public Event fensavo_get_statistics_my_machines_dateCompleted As fensavo_get_statistics_my_machines_dateCompletedEventHandler
        
        Public Event fensavo_get_statistics_my_machines_date_3_0_ICompleted As fensavo_get_statistics_my_machines_date_3_0_ICompletedEventHandler
        
        ''' <summary>
        ''' Events whose names differ only by suffix are still separate events, so a handler
        ''' attached to one is never called when another is raised.
        ''' </summary>
        Public Event fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompleted As fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompleted As fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompleted As fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompleted As fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompletedEventHandler
        
        Public Event fensavo_get_stop_reason_per_machine_departmentCompleted As fensavo_get_stop_reason_per_machine_departmentCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_per_machine_zoneCompleted As fensavo_get_stop_reason_per_machine_zoneCompletedEventHandler
        
        Public Event fensavo_get_stop_reason_per_machine_categoryCompleted As fensavo_get_stop_reason_per_machine_categoryCompletedEventHandler
        
        Public Event fensavo_get_statistics_categoryCompleted As fensavo_get_statistics_categoryCompletedEventHandler
        
        Public Event fensavo_get_statistics_category_3_0_RCompleted As fensavo_get_statistics_category_3_0_RCompletedEventHandler
        
        ''' <summary>
        ''' Renaming or removing any of these events breaks callers that attach to it by name with
        ''' Handles or AddHandler.
        ''' </summary>
        Public Event fensavo_get_statistics_category_3_0_ICompleted As fensavo_get_statistics_category_3_0_ICompletedEventHandler
        
    End Class
    
End Namespace
