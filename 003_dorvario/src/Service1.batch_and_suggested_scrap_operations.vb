' Client-side SOAP calls for batch-unit reports, batch checks and lookups, work-order quantity
' updates, consumed and suggested scrap quantities, scrap info and employee sign-in lookups, each
' built on the inherited SoapHttpClientProtocol. A blocking method packs its arguments into an
' Object array in parameter order and passes it to Invoke. Invoke sends a wrapped literal document
' request and returns the response values, whose element 0 is cast to the declared return type.
' The Begin/End pair does the same through BeginInvoke and EndInvoke. The Async overloads use
' InvokeAsync with a completion delegate that is created once and cached, and that delegate raises
' the operation's Completed event when the reply arrives; each operation has its own cached
' delegate field and its own event.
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
        ''' Completion callback for the batch-units report operation ending in 3_0_S. InvokeAsync
        ''' hands it the completion data boxed as Object, so the parameter is untyped and must be
        ''' cast back before use.
        ''' </summary>
        Private Sub Onfensavo_report_to_object_batch_units_3_0_SOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of a VB event stays Nothing until a handler is attached.
            ' Checking it skips building event arguments when nobody is listening.
            If (Not (Me.fensavo_report_to_object_batch_units_3_0_SCompletedEvent) Is Nothing) Then
                ' The base protocol passes an InvokeCompletedEventArgs to callbacks registered
                ' through InvokeAsync, so this cast matches what that path delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A failed or
                ' cancelled call still raises the event, with the exception in Error instead of
                ' thrown here, so handlers must check Error and Cancelled before they read a
                ' result.
                RaiseEvent fensavo_report_to_object_batch_units_3_0_SCompleted(Me, New fensavo_report_to_object_batch_units_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_to_object_batch_units_15_2_147",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_to_object_batch_units_15_2_147(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal strCard_no As String, ByVal strPart_no As String) As String
            ' Invoke finds the SOAP attribute and parameter names by reflecting on the proxy
            ' method whose name equals this string, so the string must match this method's name
            ' exactly. Array order must follow the parameter list: for example, batch_current_qty
            ' is at index 6, batch_real_scrap_qty at 8 and strPart_no at 10. The call blocks until
            ' the reply arrives and throws on a SOAP fault or transport error.
            Dim results() As Object = Me.Invoke("fensavo_report_to_object_batch_units_15_2_147", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty, strCard_no, strPart_no})
            ' In the wrapped style the reply carries a single return value, which lands at index
            ' 0. Any out values the server might add would follow it, but this operation declares
            ' none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_to_object_batch_units_15_2_147(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal strCard_no As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same eleven values as the blocking call without waiting. The callback may
            ' run on a different thread from the caller, and asyncState comes back through the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_report_to_object_batch_units_15_2_147", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty, strCard_no, strPart_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_to_object_batch_units_15_2_147(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult from the matching Begin call. It waits if the reply
            ' has not yet arrived, and any fault or transport error is thrown here rather than
            ' from the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same index-0 extraction as the blocking method, so both paths give the same
            ' value for the same reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_to_object_batch_units_15_2_147Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal strCard_no As String, ByVal strPart_no As String)
            ' Nothing as userState means handlers see Nothing in UserState and cannot tell this
            ' call apart from other pending calls with the same token; CancelAsync also has
            ' nothing to target.
            Me.fensavo_report_to_object_batch_units_15_2_147Async(company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty, strCard_no, strPart_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_to_object_batch_units_15_2_147Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal strCard_no As String, ByVal strPart_no As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and stored in a field, so later
            ' calls reuse it instead of allocating a new one each time.
            If (Me.fensavo_report_to_object_batch_units_15_2_147OperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion event is raised on the same
                ' proxy object that started the call.
                Me.fensavo_report_to_object_batch_units_15_2_147OperationCompleted = AddressOf Me.Onfensavo_report_to_object_batch_units_15_2_147OperationCompleted
            End If
            ' Returns at once. The completion delegate is posted through the
            ' SynchronizationContext captured by this call, so in a UI application the Completed
            ' event fires on the thread that called this method.
            Me.InvokeAsync("fensavo_report_to_object_batch_units_15_2_147", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty, strCard_no, strPart_no}, Me.fensavo_report_to_object_batch_units_15_2_147OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the eleven-argument batch-units report. It runs only for calls
        ''' started through the Async overloads, not for Begin/End or blocking calls.
        ''' </summary>
        Private Sub Onfensavo_report_to_object_batch_units_15_2_147OperationCompleted(ByVal arg As Object)
            ' With no subscriber the result is dropped silently, including any error carried in
            ' the completion data.
            If (Not (Me.fensavo_report_to_object_batch_units_15_2_147CompletedEvent) Is Nothing) Then
                ' Unboxes the completion data that InvokeAsync packed for this operation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the raw result array; the string result is at index 0,
                ' matching the blocking method.
                RaiseEvent fensavo_report_to_object_batch_units_15_2_147Completed(Me, New fensavo_report_to_object_batch_units_15_2_147CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_existing_batch",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_existing_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String) As Boolean
            ' Three-element request: company_id at 0, company_key at 1, batch_unit_id at 2.
            ' Reordering the array would put values into the wrong SOAP elements without any
            ' compile error.
            Dim results() As Object = Me.Invoke("fensavo_check_existing_batch", New Object() {company_id, company_key, batch_unit_id})
            ' The reply value is deserialized as a boxed Boolean, which CType unboxes. A transport
            ' or server failure throws instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_existing_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values as the blocking check. The callback and asyncState are passed
            ' straight through to the base protocol.
            Return Me.BeginInvoke("fensavo_check_existing_batch", New Object() {company_id, company_key, batch_unit_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_existing_batch(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the check. Calling it twice for one IAsyncResult, or with a result from
            ' another operation, is not supported by the base protocol.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean unboxing as the blocking check.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_existing_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String)
            ' Convenience overload that supplies Nothing as the user state.
            Me.fensavo_check_existing_batchAsync(company_id, company_key, batch_unit_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_existing_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal userState As Object)
            ' Lazily creates the cached completion delegate for the batch-existence check.
            If (Me.fensavo_check_existing_batchOperationCompleted Is Nothing) Then
                ' Points the cache at the handler below, which turns the completion data into the
                ' public event.
                Me.fensavo_check_existing_batchOperationCompleted = AddressOf Me.Onfensavo_check_existing_batchOperationCompleted
            End If
            ' The Boolean answer reaches the caller only through the Completed event raised by the
            ' handler below, never as a return value.
            Me.InvokeAsync("fensavo_check_existing_batch", New Object() {company_id, company_key, batch_unit_id}, Me.fensavo_check_existing_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished batch-existence check from the base protocol.
        ''' </summary>
        Private Sub Onfensavo_check_existing_batchOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is subscribed.
            If (Not (Me.fensavo_check_existing_batchCompletedEvent) Is Nothing) Then
                ' Converts the callback argument back to its concrete completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array, error, cancel flag and user state to subscribers in one
                ' argument object.
                RaiseEvent fensavo_check_existing_batchCompleted(Me, New fensavo_check_existing_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_batch_info",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_batch_info(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String) As System.Data.DataSet
            ' Request keyed on batch_unit_id, with the same company_id and company_key prefix used
            ' by every operation here.
            Dim results() As Object = Me.Invoke("fensavo_get_batch_info", New Object() {company_id, company_key, batch_unit_id})
            ' The reply carries a serialized DataSet, schema included, which is rebuilt as a new
            ' DataSet object. The caller owns it, and local edits to it are not sent anywhere by
            ' this class.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_batch_info(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the batch-info lookup. The DataSet is only available once the matching End
            ' call completes.
            Return Me.BeginInvoke("fensavo_get_batch_info", New Object() {company_id, company_key, batch_unit_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_batch_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and collects the batch-info reply, rethrowing any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking lookup.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_batch_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_batch_infoAsync(company_id, company_key, batch_unit_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_batch_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal userState As Object)
            ' First asynchronous batch-info call creates the cached completion delegate.
            If (Me.fensavo_get_batch_infoOperationCompleted Is Nothing) Then
                ' Binds the cache to this instance's batch-info completion handler.
                Me.fensavo_get_batch_infoOperationCompleted = AddressOf Me.Onfensavo_get_batch_infoOperationCompleted
            End If
            ' The DataSet arrives later through the Completed event, on the context captured here.
            Me.InvokeAsync("fensavo_get_batch_info", New Object() {company_id, company_key, batch_unit_id}, Me.fensavo_get_batch_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous batch-info lookup.
        ''' </summary>
        Private Sub Onfensavo_get_batch_infoOperationCompleted(ByVal arg As Object)
            ' Avoids creating event arguments when no handler is attached.
            If (Not (Me.fensavo_get_batch_infoCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet sits at index 0 of the forwarded results when the call succeeded.
                RaiseEvent fensavo_get_batch_infoCompleted(Me, New fensavo_get_batch_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_fensavo_work_order_with_monitor_info",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_fensavo_work_order_with_monitor_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal remaining_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String) As String
            ' Seven-element request: machine_id at 2, then the three Double quantities at 3
            ' (remaining), 4 (produced) and 5 (scrap), and card_no at 6. Swapping two of the
            ' Double arguments still compiles but sends the wrong quantities.
            Dim results() As Object = Me.Invoke("fensavo_update_fensavo_work_order_with_monitor_info", New Object() {company_id, company_key, machine_id, remaining_op_qty, produced_op_qty, scrap_op_qty, card_no})
            ' The string result is whatever text the server returns at index 0; this method does
            ' not interpret it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_fensavo_work_order_with_monitor_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal remaining_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the work-order update. The quantities are copied into the array
            ' at call time, so changing the caller's variables afterwards has no effect on what is
            ' sent.
            Return Me.BeginInvoke("fensavo_update_fensavo_work_order_with_monitor_info", New Object() {company_id, company_key, machine_id, remaining_op_qty, produced_op_qty, scrap_op_qty, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_fensavo_work_order_with_monitor_info(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the work-order update reply, throwing any failure here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same string extraction as the blocking update.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_fensavo_work_order_with_monitor_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal remaining_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String)
            ' Forwards the seven values with Nothing as userState.
            Me.fensavo_update_fensavo_work_order_with_monitor_infoAsync(company_id, company_key, machine_id, remaining_op_qty, produced_op_qty, scrap_op_qty, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_fensavo_work_order_with_monitor_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal remaining_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String, ByVal userState As Object)
            ' Caches the completion delegate for the work-order update on first use.
            If (Me.fensavo_update_fensavo_work_order_with_monitor_infoOperationCompleted Is Nothing) Then
                ' Binds that delegate to this instance's update handler.
                Me.fensavo_update_fensavo_work_order_with_monitor_infoOperationCompleted = AddressOf Me.Onfensavo_update_fensavo_work_order_with_monitor_infoOperationCompleted
            End If
            ' Fire-and-forget from the caller's side: success or failure is known only from the
            ' Completed event.
            Me.InvokeAsync("fensavo_update_fensavo_work_order_with_monitor_info", New Object() {company_id, company_key, machine_id, remaining_op_qty, produced_op_qty, scrap_op_qty, card_no}, Me.fensavo_update_fensavo_work_order_with_monitor_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous work-order update.
        ''' </summary>
        Private Sub Onfensavo_update_fensavo_work_order_with_monitor_infoOperationCompleted(ByVal arg As Object)
            ' An update whose result no one subscribes to finishes silently, even if it failed.
            If (Not (Me.fensavo_update_fensavo_work_order_with_monitor_infoCompletedEvent) Is Nothing) Then
                ' Typed view of the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the update's Completed event with the reply or error attached.
                RaiseEvent fensavo_update_fensavo_work_order_with_monitor_infoCompleted(Me, New fensavo_update_fensavo_work_order_with_monitor_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumed_qty_by_card_no",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumed_qty_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double
            ' Consumed-quantity query keyed only by card_no.
            Dim results() As Object = Me.Invoke("fensavo_get_consumed_qty_by_card_no", New Object() {company_id, company_key, card_no})
            ' The reply is unboxed to Double, so a fractional quantity such as 7.5 is kept exactly
            ' as the server sent it.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_consumed_qty_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the consumed-quantity query without waiting.
            Return Me.BeginInvoke("fensavo_get_consumed_qty_by_card_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_consumed_qty_by_card_no(ByVal asyncResult As System.IAsyncResult) As Double
            ' Waits for and collects the consumed-quantity reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Double unboxing as the blocking query.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumed_qty_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Supplies Nothing as userState.
            Me.fensavo_get_consumed_qty_by_card_noAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumed_qty_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Lazily creates the consumed-quantity completion delegate.
            If (Me.fensavo_get_consumed_qty_by_card_noOperationCompleted Is Nothing) Then
                ' Binds it to the handler below.
                Me.fensavo_get_consumed_qty_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_consumed_qty_by_card_noOperationCompleted
            End If
            ' The Double result is delivered only through the Completed event.
            Me.InvokeAsync("fensavo_get_consumed_qty_by_card_no", New Object() {company_id, company_key, card_no}, Me.fensavo_get_consumed_qty_by_card_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous consumed-quantity query.
        ''' </summary>
        Private Sub Onfensavo_get_consumed_qty_by_card_noOperationCompleted(ByVal arg As Object)
            ' No work is done when nothing is subscribed.
            If (Not (Me.fensavo_get_consumed_qty_by_card_noCompletedEvent) Is Nothing) Then
                ' Casts the boxed completion data back.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the query outcome to subscribers.
                RaiseEvent fensavo_get_consumed_qty_by_card_noCompleted(Me, New fensavo_get_consumed_qty_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_signed_in_Fensavo",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_employee_signed_in_Fensavo(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String) As String
            ' Sign-in lookup keyed by employee_id. The string sent as the operation name decides
            ' which server operation runs, which matters because a second operation takes the same
            ' three arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_employee_signed_in_Fensavo", New Object() {company_id, company_key, employee_id})
            ' The returned string is passed through without any parsing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_employee_signed_in_Fensavo(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of this sign-in lookup, using the same operation name as the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_get_employee_signed_in_Fensavo", New Object() {company_id, company_key, employee_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_employee_signed_in_Fensavo(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the sign-in lookup reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same string extraction as the blocking call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_employee_signed_in_FensavoAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String)
            ' Supplies Nothing as userState.
            Me.fensavo_get_employee_signed_in_FensavoAsync(company_id, company_key, employee_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_employee_signed_in_FensavoAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal userState As Object)
            ' This sign-in lookup caches its own delegate, separate from the 16_1_38 variant's.
            If (Me.fensavo_get_employee_signed_in_FensavoOperationCompleted Is Nothing) Then
                ' Binds it to this variant's handler, so each variant raises only its own event.
                Me.fensavo_get_employee_signed_in_FensavoOperationCompleted = AddressOf Me.Onfensavo_get_employee_signed_in_FensavoOperationCompleted
            End If
            ' The answer comes back through this variant's Completed event.
            Me.InvokeAsync("fensavo_get_employee_signed_in_Fensavo", New Object() {company_id, company_key, employee_id}, Me.fensavo_get_employee_signed_in_FensavoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this sign-in lookup.
        ''' </summary>
        Private Sub Onfensavo_get_employee_signed_in_FensavoOperationCompleted(ByVal arg As Object)
            ' Skips event construction with no subscribers.
            If (Not (Me.fensavo_get_employee_signed_in_FensavoCompletedEvent) Is Nothing) Then
                ' Typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to the other sign-in variant's event are not notified by this call.
                RaiseEvent fensavo_get_employee_signed_in_FensavoCompleted(Me, New fensavo_get_employee_signed_in_FensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_signed_in_Fensavo_16_1_38",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_employee_signed_in_Fensavo_16_1_38(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String) As String
            ' Separate server operation from fensavo_get_employee_signed_in_Fensavo. Callers must
            ' pick one deliberately, since both compile with identical arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_employee_signed_in_Fensavo_16_1_38", New Object() {company_id, company_key, employee_id})
            ' Index 0 holds this operation's string result, read the same way as in the other
            ' sign-in lookup.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_employee_signed_in_Fensavo_16_1_38(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the 16_1_38 sign-in lookup. Its End call must be the matching 16_1_38 End
            ' method, because EndInvoke reads the reply using that method's metadata.
            Return Me.BeginInvoke("fensavo_get_employee_signed_in_Fensavo_16_1_38", New Object() {company_id, company_key, employee_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_employee_signed_in_Fensavo_16_1_38(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the 16_1_38 sign-in reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same string cast as the blocking call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_employee_signed_in_Fensavo_16_1_38Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String)
            ' Supplies Nothing as userState.
            Me.fensavo_get_employee_signed_in_Fensavo_16_1_38Async(company_id, company_key, employee_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_employee_signed_in_Fensavo_16_1_38Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal userState As Object)
            ' Separate cached delegate for the 16_1_38 variant.
            If (Me.fensavo_get_employee_signed_in_Fensavo_16_1_38OperationCompleted Is Nothing) Then
                ' Binds it to the 16_1_38 handler.
                Me.fensavo_get_employee_signed_in_Fensavo_16_1_38OperationCompleted = AddressOf Me.Onfensavo_get_employee_signed_in_Fensavo_16_1_38OperationCompleted
            End If
            ' The result is raised through the 16_1_38 Completed event only.
            Me.InvokeAsync("fensavo_get_employee_signed_in_Fensavo_16_1_38", New Object() {company_id, company_key, employee_id}, Me.fensavo_get_employee_signed_in_Fensavo_16_1_38OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the 16_1_38 sign-in lookup.
        ''' </summary>
        Private Sub Onfensavo_get_employee_signed_in_Fensavo_16_1_38OperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no allocation.
            If (Not (Me.fensavo_get_employee_signed_in_Fensavo_16_1_38CompletedEvent) Is Nothing) Then
                ' Typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply, error and user state to the 16_1_38 event's subscribers.
                RaiseEvent fensavo_get_employee_signed_in_Fensavo_16_1_38Completed(Me, New fensavo_get_employee_signed_in_Fensavo_16_1_38CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_suggest_scrap_qty",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_suggest_scrap_qty(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double
            ' Suggested-scrap query by card_no only. The p_order-specific suggestion is a separate
            ' operation with four arguments.
            Dim results() As Object = Me.Invoke("fensavo_suggest_scrap_qty", New Object() {company_id, company_key, card_no})
            ' Unboxes the suggested quantity as a Double.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_suggest_scrap_qty(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the scrap suggestion.
            Return Me.BeginInvoke("fensavo_suggest_scrap_qty", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_suggest_scrap_qty(ByVal asyncResult As System.IAsyncResult) As Double
            ' Collects the scrap suggestion, throwing any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Double unboxing as the blocking query.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_suggest_scrap_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Supplies Nothing as userState.
            Me.fensavo_suggest_scrap_qtyAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_suggest_scrap_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for the card-only scrap suggestion.
            If (Me.fensavo_suggest_scrap_qtyOperationCompleted Is Nothing) Then
                ' Binds it to the handler below.
                Me.fensavo_suggest_scrap_qtyOperationCompleted = AddressOf Me.Onfensavo_suggest_scrap_qtyOperationCompleted
            End If
            ' The suggested quantity arrives through the Completed event on the captured context.
            Me.InvokeAsync("fensavo_suggest_scrap_qty", New Object() {company_id, company_key, card_no}, Me.fensavo_suggest_scrap_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the card-only scrap suggestion.
        ''' </summary>
        Private Sub Onfensavo_suggest_scrap_qtyOperationCompleted(ByVal arg As Object)
            ' Skips work with no subscribers.
            If (Not (Me.fensavo_suggest_scrap_qtyCompletedEvent) Is Nothing) Then
                ' Typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the card-only suggestion event. Subscribers to the p_order variant are
                ' not notified.
                RaiseEvent fensavo_suggest_scrap_qtyCompleted(Me, New fensavo_suggest_scrap_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_suggest_scrap_qty_by_p_order",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_suggest_scrap_qty_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String) As Double
            ' Four-element request: card_no at 2 and p_order at 3. Both are strings, so swapping
            ' them compiles but queries the wrong order.
            Dim results() As Object = Me.Invoke("fensavo_suggest_scrap_qty_by_p_order", New Object() {company_id, company_key, card_no, p_order})
            ' Unboxes the suggested quantity for this card and order pair.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_suggest_scrap_qty_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the p_order scrap suggestion with the same four values.
            Return Me.BeginInvoke("fensavo_suggest_scrap_qty_by_p_order", New Object() {company_id, company_key, card_no, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_suggest_scrap_qty_by_p_order(ByVal asyncResult As System.IAsyncResult) As Double
            ' Collects the p_order suggestion reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Double unboxing as the blocking call.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_suggest_scrap_qty_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String)
            ' Supplies Nothing as userState.
            Me.fensavo_suggest_scrap_qty_by_p_orderAsync(company_id, company_key, card_no, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_suggest_scrap_qty_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String, ByVal userState As Object)
            ' The by_p_order variant caches its own delegate, independent of
            ' fensavo_suggest_scrap_qty.
            If (Me.fensavo_suggest_scrap_qty_by_p_orderOperationCompleted Is Nothing) Then
                ' Binds the cached delegate to the p_order handler below.
                Me.fensavo_suggest_scrap_qty_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_suggest_scrap_qty_by_p_orderOperationCompleted
            End If
            ' The result reaches callers through the p_order Completed event.
            Me.InvokeAsync("fensavo_suggest_scrap_qty_by_p_order", New Object() {company_id, company_key, card_no, p_order}, Me.fensavo_suggest_scrap_qty_by_p_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the p_order scrap suggestion.
        ''' </summary>
        Private Sub Onfensavo_suggest_scrap_qty_by_p_orderOperationCompleted(ByVal arg As Object)
            ' Skips work with no subscribers.
            If (Not (Me.fensavo_suggest_scrap_qty_by_p_orderCompletedEvent) Is Nothing) Then
                ' Typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the p_order suggestion outcome to its own event's subscribers.
                RaiseEvent fensavo_suggest_scrap_qty_by_p_orderCompleted(Me, New fensavo_suggest_scrap_qty_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_info_SF17",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_info_SF17(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double()
            ' Scrap-info query keyed by card_no, returning several values in one reply.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_info_SF17", New Object() {company_id, company_key, card_no})
            ' The reply is cast as a whole Double array. The server decides how many elements it
            ' holds and what each position means, so callers must not assume a length without
            ' checking.
            Return CType(results(0),Double())
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_scrap_info_SF17(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the scrap-info query.
            Return Me.BeginInvoke("fensavo_get_scrap_info_SF17", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_scrap_info_SF17(ByVal asyncResult As System.IAsyncResult) As Double()
            ' Collects the scrap-info reply, throwing any failure here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same array cast as the blocking query.
            Return CType(results(0),Double())
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_scrap_info_SF17Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards with Nothing as userState, following the same pattern as the other Async
            ' overloads.
            Me.fensavo_get_scrap_info_SF17Async(company_id, company_key, card_no, Nothing)
        End Sub
        
    End Class
    
End Namespace
