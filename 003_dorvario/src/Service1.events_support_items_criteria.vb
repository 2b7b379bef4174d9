' Declares the public events of Service1, a SOAP client proxy class that extends the framework's
' SoapHttpClientProtocol to call web service methods over HTTP. Each event is typed by its own
' delegate, so an attached handler must match that delegate's signature. Being Partial, this
' declaration merges at compile time with the other Service1 declarations in the same namespace.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Subscribing to one event does not subscribe to its suffixed variants below; each is a
    ''' separate event needing its own AddHandler.
    ''' </summary>
    Public Event fensavo_save_support_user_2_5_BCompleted As fensavo_save_support_user_2_5_BCompletedEventHandler

    Public Event fensavo_save_support_user_2_6_HCompleted As fensavo_save_support_user_2_6_HCompletedEventHandler

    Public Event fensavo_save_support_user_2_6_ICompleted As fensavo_save_support_user_2_6_ICompletedEventHandler

    Public Event fensavo_save_support_itemCompleted As fensavo_save_support_itemCompletedEventHandler

    Public Event fensavo_save_support_item_2_5_BCompleted As fensavo_save_support_item_2_5_BCompletedEventHandler

    Public Event fensavo_save_support_item_2_5_B_2Completed As fensavo_save_support_item_2_5_B_2CompletedEventHandler

    Public Event fensavo_save_support_item_2_6_ICompleted As fensavo_save_support_item_2_6_ICompletedEventHandler

    Public Event fensavo_save_support_item_ownerCompleted As fensavo_save_support_item_ownerCompletedEventHandler

    Public Event fensavo_save_support_item_owner_2_6_ICompleted As fensavo_save_support_item_owner_2_6_ICompletedEventHandler

    Public Event fensavo_get_special_functionCompleted As fensavo_get_special_functionCompletedEventHandler

    Public Event fensavo_get_special_function_2_6_CCompleted As fensavo_get_special_function_2_6_CCompletedEventHandler

    Public Event fensavo_server_admin_get_special_functionCompleted As fensavo_server_admin_get_special_functionCompletedEventHandler

    Public Event fensavo_server_admin_update_Monitor_ViewsCompleted As fensavo_server_admin_update_Monitor_ViewsCompletedEventHandler

    ''' <summary>
    ''' The arguments a handler receives are whatever the named delegate declares, since an event
    ''' typed by an explicit delegate gets no generated signature.
    ''' </summary>
    Public Event get_departmentsCompleted As get_departmentsCompletedEventHandler

    Public Event get_categoriesCompleted As get_categoriesCompletedEventHandler

    Public Event get_zonesCompleted As get_zonesCompletedEventHandler

    Public Event get_non_Working_HoursCompleted As get_non_Working_HoursCompletedEventHandler

    Public Event get_operations_by_ProductionOrder_MonitorCompleted As get_operations_by_ProductionOrder_MonitorCompletedEventHandler

    Public Event get_machines_at_criteriaCompleted As get_machines_at_criteriaCompletedEventHandler

    ''' <summary>
    ''' This event is a member distinct from the one above, so code attaching by name must use the
    ''' exact name.
    ''' </summary>
    Public Event get_machines_at_criteria_CategoryCompleted As get_machines_at_criteria_CategoryCompletedEventHandler
End Class
