' Declares completion events on the partial SOAP client class Service1, which callers can
' subscribe to for the web service operations named in each event. Each event takes its own
' delegate type, so a handler receives whatever arguments that delegate defines. Option Strict Off
' permits late binding and implicit narrowing conversions throughout this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A handler must be attached with AddHandler or WithEvents before the event is raised,
        ''' because raising an event that has no handlers does nothing.
        ''' </summary>
        Public Event fensavo_SF132_is_barcode_uniqueCompleted As fensavo_SF132_is_barcode_uniqueCompletedEventHandler
        
        Public Event fensavo_get_parts_production_report_machine_15_2_126Completed As fensavo_get_parts_production_report_machine_15_2_126CompletedEventHandler
        
        Public Event fensavo_get_parts_production_report_machine_21_13_0Completed As fensavo_get_parts_production_report_machine_21_13_0CompletedEventHandler
        
        Public Event fensavo_get_efficiency_production_report_machine_15_2_126Completed As fensavo_get_efficiency_production_report_machine_15_2_126CompletedEventHandler
        
        
        
        
        
        
        
        
        
        Public Event fensavo_create_process_value_limitsCompleted As fensavo_create_process_value_limitsCompletedEventHandler
        
        Public Event fensavo_get_SF133_alarms_by_machineCompleted As fensavo_get_SF133_alarms_by_machineCompletedEventHandler
        
        Public Event fensavo_create_SF133_recordsCompleted As fensavo_create_SF133_recordsCompletedEventHandler
        
        Public Event fensavo_get_work_order_process_value_limitsCompleted As fensavo_get_work_order_process_value_limitsCompletedEventHandler
        
        Public Event fensavo_verify_employeeCompleted As fensavo_verify_employeeCompletedEventHandler
        
        Public Event fensavo_get_SF134_alarms_by_line_noCompleted As fensavo_get_SF134_alarms_by_line_noCompletedEventHandler
        
        ''' <summary>
        ''' Each event is declared separately, so a handler on one event does not run when another
        ''' event is raised.
        ''' </summary>
        Public Event fensavo_get_file_categoriesCompleted As fensavo_get_file_categoriesCompletedEventHandler
        
    End Class
    
End Namespace
