' Declares public events on Service1, which talks to SOAP web services over HTTP through the
' SoapHttpClientProtocol base class. Each event has its own handler delegate type, so a handler
' must match the signature of the delegate it is attached to. Callers subscribe with AddHandler or
' a WithEvents variable. Visual Basic lets only the declaring class raise an event, so only
' Service1's own code can fire these.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Until a handler is attached, RaiseEvent on this event does nothing, so firing it with no
        ''' subscribers is harmless.
        ''' </summary>
        Public Event fensavo_check_SF258Completed As fensavo_check_SF258CompletedEventHandler
        
        Public Event fensavo_internal_activity_block_first_pieceCompleted As fensavo_internal_activity_block_first_pieceCompletedEventHandler
        
        Public Event fensavo_internal_activity_block_pallet_flagCompleted As fensavo_internal_activity_block_pallet_flagCompletedEventHandler
        
        Public Event fensavo_get_adjusted_date_buffered_and_unbuffered_testCompleted As fensavo_get_adjusted_date_buffered_and_unbuffered_testCompletedEventHandler
        
        Public Event fensavo_update_planned_work_orders_on_companyCompleted As fensavo_update_planned_work_orders_on_companyCompletedEventHandler
        
        Public Event fensavo_un_check_internal_activityCompleted As fensavo_un_check_internal_activityCompletedEventHandler
        
        Public Event fensavo_SF274_check_tools_in_planningCompleted As fensavo_SF274_check_tools_in_planningCompletedEventHandler
        
        Public Event fensavo_get_man_at_machine_qtyCompleted As fensavo_get_man_at_machine_qtyCompletedEventHandler
        
        Public Event fensavo_sign_in_employee_at_machine_20_0_13Completed As fensavo_sign_in_employee_at_machine_20_0_13CompletedEventHandler
        
        Public Event fensavo_get_unsent_sf90_palletsCompleted As fensavo_get_unsent_sf90_palletsCompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp_to_centralCompleted As fensavo_get_running_transactions_order_erp_to_centralCompletedEventHandler
        
        Public Event fensavo_get_fensavo_transactions_centralCompleted As fensavo_get_fensavo_transactions_centralCompletedEventHandler
        
        ''' <summary>
        ''' This is a distinct event from fensavo_get_fensavo_transactions_centralCompleted. A
        ''' handler attached to one is never called when the other is raised.
        ''' </summary>
        Public Event fensavo_get_fensavo_transactions_central_22_8_0Completed As fensavo_get_fensavo_transactions_central_22_8_0CompletedEventHandler
        
        Public Event fensavo_update_fensavo_transactions_centralCompleted As fensavo_update_fensavo_transactions_centralCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from fensavo_update_fensavo_transactions_centralCompleted, so a
        ''' subscriber that needs both must attach to each.
        ''' </summary>
        Public Event fensavo_update_fensavo_transactions_central_20_0_23Completed As fensavo_update_fensavo_transactions_central_20_0_23CompletedEventHandler
        
        Public Event fensavo_download_company_scrap_centralCompleted As fensavo_download_company_scrap_centralCompletedEventHandler
        
        Public Event fensavo_get_company_scrap_centralCompleted As fensavo_get_company_scrap_centralCompletedEventHandler
        
        ''' <summary>
        ''' Attaching the same handler twice means it is called twice per raise, and RemoveHandler
        ''' drops one attachment each time.
        ''' </summary>
        Public Event fensavo_update_company_scrap_status_centralCompleted As fensavo_update_company_scrap_status_centralCompletedEventHandler
    End Class
    
End Namespace
