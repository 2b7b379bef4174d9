' Declares public completion events on Service1, a SOAP client proxy built on
' SoapHttpClientProtocol, for operations on machine lookup, workorder object status, batch info
' and batch units, employee info, sign-in and sign-out at machines, and running-order monitor
' info. Each event is typed by its own handler delegate, which fixes the signature subscribers
' must match. Option Strict Off lets this file rely on implicit narrowing conversions and late
' binding.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Event fensavo_get_machine_id_from_descriptionCompleted As fensavo_get_machine_id_from_descriptionCompletedEventHandler
        
        Public Event fensavo_reset_object_status_at_workorder_startCompleted As fensavo_reset_object_status_at_workorder_startCompletedEventHandler
        
        Public Event fensavo_add_batch_infoCompleted As fensavo_add_batch_infoCompletedEventHandler
        
        Public Event fensavo_get_employee_info_MonitorCompleted As fensavo_get_employee_info_MonitorCompletedEventHandler
        
        Public Event fensavo_sign_in_employee_at_machineCompleted As fensavo_sign_in_employee_at_machineCompletedEventHandler
        
        ''' <summary>
        ''' The numerically suffixed sign-in events are independent of each other and of the
        ''' unsuffixed one, so a handler attached to only one of them does not receive the others'
        ''' notifications.
        ''' </summary>
        Public Event fensavo_sign_in_employee_at_machine_16_1_56Completed As fensavo_sign_in_employee_at_machine_16_1_56CompletedEventHandler
        
        Public Event fensavo_sign_in_employee_at_machine_16_1_57Completed As fensavo_sign_in_employee_at_machine_16_1_57CompletedEventHandler
        
        Public Event fensavo_sign_in_employee_at_machine_16_1_110Completed As fensavo_sign_in_employee_at_machine_16_1_110CompletedEventHandler
        
        Public Event fensavo_sign_out_employee_at_machineCompleted As fensavo_sign_out_employee_at_machineCompletedEventHandler
        
        ''' <summary>
        ''' Sign-out likewise has three separate events, for the plain call, the suffixed variant
        ''' and the by-name variant, and each needs its own subscription.
        ''' </summary>
        Public Event fensavo_sign_out_employee_at_machine_3_0Completed As fensavo_sign_out_employee_at_machine_3_0CompletedEventHandler
        
        Public Event fensavo_sign_out_employee_at_machine_by_nameCompleted As fensavo_sign_out_employee_at_machine_by_nameCompletedEventHandler
        
        Public Event fensavo_get_signed_in_at_machineCompleted As fensavo_get_signed_in_at_machineCompletedEventHandler
        
        Public Event fensavo_get_running_orders_Monitor_infoCompleted As fensavo_get_running_orders_Monitor_infoCompletedEventHandler
        
        Public Event fensavo_update_running_orders_with_Monitor_infoCompleted As fensavo_update_running_orders_with_Monitor_infoCompletedEventHandler
        
        Public Event fensavo_report_to_object_batch_unitsCompleted As fensavo_report_to_object_batch_unitsCompletedEventHandler
        
        ''' <summary>
        ''' The batch-unit reporting events follow the same pattern: the two suffixed events are
        ''' distinct from the unsuffixed one and from each other.
        ''' </summary>
        Public Event fensavo_report_to_object_batch_units_3_0_SCompleted As fensavo_report_to_object_batch_units_3_0_SCompletedEventHandler
        
        Public Event fensavo_report_to_object_batch_units_15_2_147Completed As fensavo_report_to_object_batch_units_15_2_147CompletedEventHandler
        
        ''' <summary>
        ''' The batch existence check has a single completion event with no suffixed variants.
        ''' </summary>
        Public Event fensavo_check_existing_batchCompleted As fensavo_check_existing_batchCompletedEventHandler
        
    End Class
    
End Namespace
