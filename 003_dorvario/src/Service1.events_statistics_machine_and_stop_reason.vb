' Declares public completion events for statistics operations on a partial Service1 class that
' inherits the SOAP client base. The operations cover machine, department, zone, category and
' stop-reason statistics. Each event has its own handler delegate type, so code outside the class
' subscribes only to the operation it needs.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A handler is typed to one operation's delegate, so it cannot be attached to another
        ''' operation's event.
        ''' </summary>
        Public Event fensavo_get_statistics_machine_3_0_ICompleted As fensavo_get_statistics_machine_3_0_ICompletedEventHandler
        
        ''' <summary>
        ''' The plain and suffixed variants, such as dateCompleted and date_3_0_ICompleted, are
        ''' separate events, and a handler on one is not told of the other.
        ''' </summary>
        Public Event fensavo_get_statistics_machine_dateCompleted As fensavo_get_statistics_machine_dateCompletedEventHandler
        
        Public Event fensavo_get_statistics_machine_date_3_0_ICompleted As fensavo_get_statistics_machine_date_3_0_ICompletedEventHandler
        
        Public Event fensavo_get_statistics_department_dateCompleted As fensavo_get_statistics_department_dateCompletedEventHandler
        
        Public Event fensavo_get_statistics_department_date_3_0_ICompleted As fensavo_get_statistics_department_date_3_0_ICompletedEventHandler
        
        Public Event fensavo_get_statistics_zone_dateCompleted As fensavo_get_statistics_zone_dateCompletedEventHandler
        
        Public Event fensavo_get_statistics_zone_date_3_0_ICompleted As fensavo_get_statistics_zone_date_3_0_ICompletedEventHandler
        
        Public Event fensavo_get_statistics_category_dateCompleted As fensavo_get_statistics_category_dateCompletedEventHandler
        
        Public Event fensavo_get_statistics_category_date_3_0_ICompleted As fensavo_get_statistics_category_date_3_0_ICompletedEventHandler
        
        ''' <summary>
        ''' The stop-reason events end in different suffixes (_C, _R, _N, _16_1_27), so match the
        ''' name exactly when subscribing.
        ''' </summary>
        Public Event fensavo_get_statistics_stop_reason_today_3_0_CCompleted As fensavo_get_statistics_stop_reason_today_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_shift_3_0_RCompleted As fensavo_get_statistics_stop_reason_shift_3_0_RCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_3_0_CCompleted As fensavo_get_statistics_stop_reason_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_historical_shiftCompleted As fensavo_get_statistics_stop_reason_historical_shiftCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompleted As fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_historical_shift_16_1_27Completed As fensavo_get_statistics_stop_reason_historical_shift_16_1_27CompletedEventHandler
        
        ''' <summary>
        ''' The _C and _D department variants are two distinct events with two distinct handler
        ''' types.
        ''' </summary>
        Public Event fensavo_get_statistics_stop_reason_department_3_0_CCompleted As fensavo_get_statistics_stop_reason_department_3_0_CCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_department_3_0_DCompleted As fensavo_get_statistics_stop_reason_department_3_0_DCompletedEventHandler
        
    End Class
    
End Namespace
