' Declares the public notification events of Service1, a SOAP client proxy class that inherits
' SoapHttpClientProtocol. These declarations add no methods or fields. Each event uses its own
' delegate type, so callers subscribe separately for each operation variant, with AddHandler or
' WithEvents and Handles. Option Strict Off allows implicit narrowing conversions and late binding
' throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Declared with an explicit delegate type, so a handler must match that delegate's
        ''' signature exactly and Visual Basic generates no delegate of its own.
        ''' </summary>
        Public Event fensavo_get_running_machines_by_CriteriaCompleted As fensavo_get_running_machines_by_CriteriaCompletedEventHandler
        
        Public Event fensavo_used_setup_timeCompleted As fensavo_used_setup_timeCompletedEventHandler
        
        ''' <summary>
        ''' Each suffixed variant is its own event with its own delegate type. A handler on
        ''' fensavo_used_setup_timeCompleted never receives this event's notices, and the reverse is
        ''' also true.
        ''' </summary>
        Public Event fensavo_used_setup_time_24ACompleted As fensavo_used_setup_time_24ACompletedEventHandler
        
        Public Event fensavo_used_setup_time_3_0_ACompleted As fensavo_used_setup_time_3_0_ACompletedEventHandler
        
        Public Event fensavo_get_number_of_scrapsCompleted As fensavo_get_number_of_scrapsCompletedEventHandler
        
        Public Event fensavo_get_number_of_scraps_2_5Completed As fensavo_get_number_of_scraps_2_5CompletedEventHandler
        
        Public Event fensavo_get_printerCompleted As fensavo_get_printerCompletedEventHandler
        
        Public Event fensavo_get_setup_typesCompleted As fensavo_get_setup_typesCompletedEventHandler
        
        Public Event fensavo_get_setup_types_16_1_15Completed As fensavo_get_setup_types_16_1_15CompletedEventHandler
        
        Public Event fensavo_get_setup_types_3_0_ICompleted As fensavo_get_setup_types_3_0_ICompletedEventHandler
        
        Public Event fensavo_get_company_listCompleted As fensavo_get_company_listCompletedEventHandler
        
        Public Event fensavo_get_company_list_2_6_ICompleted As fensavo_get_company_list_2_6_ICompletedEventHandler
        
        Public Event fensavo_get_company_email_listCompleted As fensavo_get_company_email_listCompletedEventHandler
        
        Public Event fensavo_get_company_email_list_2_6_ICompleted As fensavo_get_company_email_list_2_6_ICompletedEventHandler
        
        ''' <summary>
        ''' This is distinct from fensavo_get_sys_weekCompleted below despite the similar name, and
        ''' it takes a different handler type.
        ''' </summary>
        Public Event fensavo_get_number_of_sys_weekCompleted As fensavo_get_number_of_sys_weekCompletedEventHandler
        
        Public Event fensavo_get_sys_weekCompleted As fensavo_get_sys_weekCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from fensavo_get_sys_weekCompleted, and a handler on one never
        ''' hears the other.
        ''' </summary>
        Public Event fensavo_server_admin_get_sys_weekCompleted As fensavo_server_admin_get_sys_weekCompletedEventHandler
        
        Public Event fensavo_get_users_with_employeeCompleted As fensavo_get_users_with_employeeCompletedEventHandler
        
        Public Event fensavo_server_admin_get_languageCompleted As fensavo_server_admin_get_languageCompletedEventHandler
        
        ''' <summary>
        ''' As with every event here, RaiseEvent does nothing while no handler is attached, so an
        ''' unsubscribed event needs no null check.
        ''' </summary>
        Public Event fensavo_check_if_company_existsCompleted As fensavo_check_if_company_existsCompletedEventHandler
        
    End Class
    
End Namespace
