' Declares, on the partial SOAP web service client class, one public completion event for each of
' several report operations and one machine-deletion operation. Each event takes its handler type
' from its own delegate, so callers can subscribe to just the operation they invoke. With Option
' Strict Off, implicit narrowing conversions and late binding compile without error.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Only code inside Service1, including its other partial parts, can raise these events
        ''' with RaiseEvent; outside code can only attach or remove handlers. The delegate fixes the
        ''' handler's signature, so changing a delegate breaks every handler attached to its event.
        ''' </summary>
        Public Event fensavo_report_TAK_data_insert_15_2_69Completed As fensavo_report_TAK_data_insert_15_2_69CompletedEventHandler
        
        Public Event fensavo_report_TAK_data_insert_3_0_MCompleted As fensavo_report_TAK_data_insert_3_0_MCompletedEventHandler
        
        ''' <summary>
        ''' Numeric and letter suffixes on otherwise identical names mark separate events, so a
        ''' handler attached to one is never called for another.
        ''' </summary>
        Public Event fensavo_report_stop_reasonCompleted As fensavo_report_stop_reasonCompletedEventHandler
        
        Public Event fensavo_report_special_function2Completed As fensavo_report_special_function2CompletedEventHandler
        
        Public Event fensavo_report_special_function2_15_2_15Completed As fensavo_report_special_function2_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_stop_reason_newCompleted As fensavo_report_stop_reason_newCompletedEventHandler
        
        Public Event fensavo_report_internal_activity_action_listCompleted As fensavo_report_internal_activity_action_listCompletedEventHandler
        
        Public Event fensavo_report_internal_activity_action_list_2_5_BCompleted As fensavo_report_internal_activity_action_list_2_5_BCompletedEventHandler
        
        Public Event fensavo_report_internal_activity_checklistCompleted As fensavo_report_internal_activity_checklistCompletedEventHandler
        
        Public Event fensavo_report_stop_reason_2_3_ACompleted As fensavo_report_stop_reason_2_3_ACompletedEventHandler
        
        Public Event fensavo_report_stop_reason_2_6_BCompleted As fensavo_report_stop_reason_2_6_BCompletedEventHandler
        
        Public Event fensavo_report_ortCompleted As fensavo_report_ortCompletedEventHandler
        
        Public Event fensavo_report_stop_reason_with_timeCompleted As fensavo_report_stop_reason_with_timeCompletedEventHandler
        
        Public Event fensavo_report_stop_reason_with_time_3_0_SCompleted As fensavo_report_stop_reason_with_time_3_0_SCompletedEventHandler
        
        Public Event fensavo_report_stop_reason_departmentCompleted As fensavo_report_stop_reason_departmentCompletedEventHandler
        
        Public Event fensavo_report_stop_reason_department_2_6_BCompleted As fensavo_report_stop_reason_department_2_6_BCompletedEventHandler
        
        Public Event fensavo_report_machine_eff_week_2_6_HCompleted As fensavo_report_machine_eff_week_2_6_HCompletedEventHandler
        
        Public Event fensavo_report_machine_eff_week_3_0_OCompleted As fensavo_report_machine_eff_week_3_0_OCompletedEventHandler
        
        ''' <summary>
        ''' Unlike the report events above it, this event's name refers to a delete operation.
        ''' </summary>
        Public Event fensavo_my_machines_deleteCompleted As fensavo_my_machines_deleteCompletedEventHandler
        
    End Class
    
End Namespace
