' Declares the completion events of a SOAP HTTP client class, one per service operation, covering
' shift handover reports, employee and machine lookups, scrap and pivot graph data, bundle headers
' and lines, and planned work order materials. Code outside this partial class must raise the
' events; here they are only declared, and callers attach handlers of each event's own delegate
' type. Option Strict Off allows late binding and implicit narrowing conversions throughout the
' file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event has its own delegate type, so a handler gets arguments shaped for that one
        ''' operation and cannot be attached to another event.
        ''' </summary>
        Public Event fensavo_get_report_shift_handover_reportCompleted As fensavo_get_report_shift_handover_reportCompletedEventHandler
        
        ''' <summary>
        ''' The next three events cover lookups of active employees, employees logged in within an
        ''' area, and machines with an employee logged in.
        ''' </summary>
        Public Event fensavo_get_active_employeesCompleted As fensavo_get_active_employeesCompletedEventHandler
        
        Public Event fensavo_get_logged_in_employees_in_areaCompleted As fensavo_get_logged_in_employees_in_areaCompletedEventHandler
        
        Public Event fensavo_get_machines_with_employee_logged_inCompleted As fensavo_get_machines_with_employee_logged_inCompletedEventHandler
        
        ''' <summary>
        ''' Scrap reason and pivot graph events, including reading and updating an overview layout.
        ''' </summary>
        Public Event fensavo_get_n_top_scrap_reasonsCompleted As fensavo_get_n_top_scrap_reasonsCompletedEventHandler
        
        Public Event fensavo_report_scrap_pivot_graph_good_qtyCompleted As fensavo_report_scrap_pivot_graph_good_qtyCompletedEventHandler
        
        Public Event fensavo_get_pivot_plus_pivot_graph_overview_record_noCompleted As fensavo_get_pivot_plus_pivot_graph_overview_record_noCompletedEventHandler
        
        Public Event fensavo_update_pivot_plus_pivot_graph_overview_layoutCompleted As fensavo_update_pivot_plus_pivot_graph_overview_layoutCompletedEventHandler
        
        ''' <summary>
        ''' Bundle events for creating, updating, deleting and reading headers and lines, and
        ''' reading their work orders.
        ''' </summary>
        Public Event fensavo_create_bundle_headerCompleted As fensavo_create_bundle_headerCompletedEventHandler
        
        Public Event fensavo_update_bundle_headerCompleted As fensavo_update_bundle_headerCompletedEventHandler
        
        Public Event fensavo_delete_bundleCompleted As fensavo_delete_bundleCompletedEventHandler
        
        Public Event fensavo_get_bundle_headersCompleted As fensavo_get_bundle_headersCompletedEventHandler
        
        Public Event fensavo_get_bundle_linesCompleted As fensavo_get_bundle_linesCompletedEventHandler
        
        Public Event fensavo_create_bundle_lineCompleted As fensavo_create_bundle_lineCompletedEventHandler
        
        Public Event fensavo_delete_bundle_lineCompleted As fensavo_delete_bundle_lineCompletedEventHandler
        
        Public Event fensavo_get_bundle_line_work_ordersCompleted As fensavo_get_bundle_line_work_ordersCompletedEventHandler
        
        Public Event fensavo_get_bundle_line_work_orders_on_specific_machineCompleted As fensavo_get_bundle_line_work_orders_on_specific_machineCompletedEventHandler
        
        ''' <summary>
        ''' Planned work order materials event.
        ''' </summary>
        Public Event fensavo_get_all_planned_work_order_materialsCompleted As fensavo_get_all_planned_work_order_materialsCompletedEventHandler
        
    End Class
    
End Namespace
