' Declares events on a partial class that inherits SoapHttpClientProtocol, so it acts as a
' SOAP-over-HTTP client, with one public event per report operation variant. Each event has its
' own handler delegate type, so a subscriber's method must match that delegate's signature.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Attach handlers with AddHandler, or with a WithEvents field and Handles; in Visual
        ''' Basic, RaiseEvent does nothing when no handler is attached, so raising code needs no
        ''' null check.
        ''' </summary>
        Public Event fensavo_report_machine_hour_15_2_15Completed As fensavo_report_machine_hour_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_machine_hour_20_0_23Completed As fensavo_report_machine_hour_20_0_23CompletedEventHandler
        
        Public Event fensavo_report_machine_hour_3_0_CCompleted As fensavo_report_machine_hour_3_0_CCompletedEventHandler
        
        Public Event fensavo_report_man_hourCompleted As fensavo_report_man_hourCompletedEventHandler
        
        Public Event fensavo_report_man_hour_15_2_15Completed As fensavo_report_man_hour_15_2_15CompletedEventHandler
        
        ''' <summary>
        ''' The production-department events are distinct members; a handler on the plain event is
        ''' not called for the suffixed variants unless it is attached to each one.
        ''' </summary>
        Public Event fensavo_report_production_departmentCompleted As fensavo_report_production_departmentCompletedEventHandler
        
        Public Event fensavo_report_production_department_2_6_CCompleted As fensavo_report_production_department_2_6_CCompletedEventHandler
        
        Public Event fensavo_report_production_department_2_6_ICompleted As fensavo_report_production_department_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_production_department_3_0_BCompleted As fensavo_report_production_department_3_0_BCompletedEventHandler
        
        Public Event fensavo_report_MDTCompleted As fensavo_report_MDTCompletedEventHandler
        
        Public Event fensavo_report_MDT_2_6_ICompleted As fensavo_report_MDT_2_6_ICompletedEventHandler
        
        ''' <summary>
        ''' The insert events are declared apart from the plain MDT events, so a listener on one is
        ''' not notified for the other.
        ''' </summary>
        Public Event fensavo_report_MDT_insertCompleted As fensavo_report_MDT_insertCompletedEventHandler
        
        Public Event fensavo_report_MDT_insert_2_6_CCompleted As fensavo_report_MDT_insert_2_6_CCompletedEventHandler
        
        Public Event fensavo_report_MDT_insert_15_2_15Completed As fensavo_report_MDT_insert_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_MDT_insert_2_6_ICompleted As fensavo_report_MDT_insert_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_MTBF_insertCompleted As fensavo_report_MTBF_insertCompletedEventHandler
        
        Public Event fensavo_report_MTBF_insert_2_6_CCompleted As fensavo_report_MTBF_insert_2_6_CCompletedEventHandler
        
        Public Event fensavo_report_MTBF_insert_2_6_ICompleted As fensavo_report_MTBF_insert_2_6_ICompletedEventHandler
        
        ''' <summary>
        ''' A handler left attached keeps its target object reachable as long as this client
        ''' instance lives.
        ''' </summary>
        Public Event fensavo_report_MTBF_insert_15_2_15Completed As fensavo_report_MTBF_insert_15_2_15CompletedEventHandler
        
    End Class
    
End Namespace
