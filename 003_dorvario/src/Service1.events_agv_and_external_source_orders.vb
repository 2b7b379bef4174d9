' Declares completion events for a SOAP web service client and implements one operation, the
' latest work order lookup by tool id, in the three calling styles that SoapHttpClientProtocol
' supports. The synchronous, Begin/End and event-based Async methods all send the same three
' strings, in the same order, under the same operation name. The synchronous and End methods read
' the reply as the first element of the results array, cast to a DataSet. The Async path caches a
' completion delegate and lets the base class run the request. When the request finishes, that
' delegate raises the Completed event with the results, error, cancel flag and user state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Events like this carry the outcome of an event-based Async call. As the callback below
        ''' shows for the work-order lookup, a completion with no handler attached is discarded, so
        ''' subscribe before starting the call.
        ''' </summary>
        Public Event fensavo_get_agv_monitor_reportingsCompleted As fensavo_get_agv_monitor_reportingsCompletedEventHandler
        
        Public Event fensavo_retry_agv_monitor_reportingCompleted As fensavo_retry_agv_monitor_reportingCompletedEventHandler
        
        Public Event fensavo_create_detail_planning_bundle_with_two_ordersCompleted As fensavo_create_detail_planning_bundle_with_two_ordersCompletedEventHandler
        
        Public Event fensavo_create_detail_planning_bundle_with_one_orderCompleted As fensavo_create_detail_planning_bundle_with_one_orderCompletedEventHandler
        
        Public Event fensavo_get_all_table_sizesCompleted As fensavo_get_all_table_sizesCompletedEventHandler
        
        Public Event fensavo_apply_default_part_settings_to_all_partsCompleted As fensavo_apply_default_part_settings_to_all_partsCompletedEventHandler
        
        Public Event fensavo_create_part_setting_part_propertyCompleted As fensavo_create_part_setting_part_propertyCompletedEventHandler
        
        Public Event fensavo_remove_order_from_planningCompleted As fensavo_remove_order_from_planningCompletedEventHandler
        
        Public Event fensavo_get_next_imported_jsonCompleted As fensavo_get_next_imported_jsonCompletedEventHandler
        
        Public Event fensavo_update_imported_json_statusCompleted As fensavo_update_imported_json_statusCompletedEventHandler
        
        Public Event fensavo_add_single_work_order_operations_to_planningCompleted As fensavo_add_single_work_order_operations_to_planningCompletedEventHandler
        
        Public Event fensavo_get_work_resourcesCompleted As fensavo_get_work_resourcesCompletedEventHandler
        
        Public Event fensavo_save_user_settings_stringCompleted As fensavo_save_user_settings_stringCompletedEventHandler
        
        Public Event fensavo_receive_data_datasetCompleted As fensavo_receive_data_datasetCompletedEventHandler
        
        Public Event fensavo_new_order_available_from_external_sourceCompleted As fensavo_new_order_available_from_external_sourceCompletedEventHandler
        
        Public Event fensavo_get_orders_from_external_sourceCompleted As fensavo_get_orders_from_external_sourceCompletedEventHandler
        
        Public Event fensavo_update_orders_from_external_source_statusCompleted As fensavo_update_orders_from_external_source_statusCompletedEventHandler
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service contract. Wrapped literal
        ''' style serializes the three parameters as child elements of a single request element
        ''' named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_latest_work_order_with_tool_id",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1",  _
         Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
         ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_latest_work_order_with_tool_id(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error.
            ' The argument array is matched by position to this method's parameters, so its order
            ' must follow the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_latest_work_order_with_tool_id", New Object() {company_id, company_key, tool_id})
            ' With Option Strict Off, CType yields Nothing when the service returns no dataset,
            ' and throws if the first result is some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_latest_work_order_with_tool_id(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The returned IAsyncResult must be passed
            ' to the End method to get the dataset or the exception.
            Return Me.BeginInvoke("fensavo_get_latest_work_order_with_tool_id", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_latest_work_order_with_tool_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and rethrows any error the request
            ' produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_latest_work_order_with_tool_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            ' Passing Nothing as user state means handlers cannot tell overlapping calls apart by
            ' their state.
            Me.fensavo_get_latest_work_order_with_tool_idAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_latest_work_order_with_tool_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The delegate is created on first use and reused afterwards, so every Async call of
            ' this operation shares one callback.
            If (Me.fensavo_get_latest_work_order_with_tool_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_latest_work_order_with_tool_idOperationCompleted = AddressOf Me.Onfensavo_get_latest_work_order_with_tool_idOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls the cached delegate with an
            ' InvokeCompletedEventArgs, which holds the results, error, cancel flag and user
            ' state.
            Me.InvokeAsync("fensavo_get_latest_work_order_with_tool_id", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_latest_work_order_with_tool_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_latest_work_order_with_tool_idOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result, including any error, is dropped here.
            If (Not (Me.fensavo_get_latest_work_order_with_tool_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on, not thrown, so a failed call reaches handlers
                ' only through the event arguments.
                RaiseEvent fensavo_get_latest_work_order_with_tool_idCompleted(Me, New fensavo_get_latest_work_order_with_tool_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
