' Sends requests to a remote SOAP web service and turns its replies into DataSet, String or
' Boolean values; every operation sends company_id and company_key first. Each operation can be
' called in up to three ways, all using the same operation name string: a blocking call, a
' Begin/End pair in the IAsyncResult pattern, and an event-based Async method whose private
' handler raises a Completed event. Only the blocking method carries the SOAP attribute, and the
' other forms reuse its mapping through the shared name. Each Async method creates its completion
' delegate on first use, stores it in a per-operation field and reuses it afterwards. The
' operation ending in 16_1_12 is offered only in blocking and Begin/End form.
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
        ''' Literal use with the wrapped style makes the request body one element named after the
        ''' method, in the request namespace, with one child element per parameter named exactly as
        ''' the parameter. Renaming the method or a parameter therefore changes what the server
        ''' receives. The first string becomes the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_prod_qty_finished_orders", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_prod_qty_finished_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Invoke finds this method by the name string, serializes the array in parameter order
            ' and blocks until the reply arrives. A SOAP fault surfaces as a SoapException and a
            ' transport failure as a WebException, so nothing is returned on failure. The array
            ' must list the arguments in the signature's order.
            Dim results() As Object = Me.Invoke("fensavo_get_prod_qty_finished_orders", New Object() {company_id, company_key, machine_id})
            ' Element 0 of the result array is the deserialized return value, and this operation
            ' has no out parameters to fill later slots. If the reply has no result element, the
            ' cast yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The callback is invoked
        ''' when the reply is in, and asyncState comes back through the returned IAsyncResult. Each
        ''' call must be matched by one call to the End method with that object.
        ''' </summary>
        Public Function Beginfensavo_get_prod_qty_finished_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_prod_qty_finished_orders", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits until the request started by the matching Begin call finishes, then rethrows any
        ''' fault or transport error it raised. Error handling for this style therefore belongs
        ''' around this call.
        ''' </summary>
        Public Function Endfensavo_get_prod_qty_finished_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a Completed handler cannot tell overlapping calls of
        ''' this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_prod_qty_finished_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_prod_qty_finished_ordersAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event arguments and is how a caller
        ''' matches a reply to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_prod_qty_finished_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created only on the first call and kept in this field, so later
            ' calls reuse the same completion handler.
            If (Me.fensavo_get_prod_qty_finished_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_prod_qty_finished_ordersOperationCompleted = AddressOf Me.Onfensavo_get_prod_qty_finished_ordersOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply or an error arrives, the base class
            ' calls the stored delegate with an InvokeCompletedEventArgs, posted to the
            ' synchronization context of the thread that made this call. A caller on a UI thread
            ' therefore gets the event on that thread.
            Me.InvokeAsync("fensavo_get_prod_qty_finished_orders", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_prod_qty_finished_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion object, typed as Object, and turns it into this
        ''' operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_prod_qty_finished_ordersOperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the hidden backing field of the Completed event. With no
            ' subscriber, the reply is dropped without notice, including any error it carries.
            If (Not (Me.fensavo_get_prod_qty_finished_ordersCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments. On
                ' a failed call, Error holds the exception.
                RaiseEvent fensavo_get_prod_qty_finished_ordersCompleted(Me, New fensavo_get_prod_qty_finished_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same SOAP mapping as the operation above. Only the two company parameters are
        ''' sent, and the reply is a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_collector_message", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_collector_message(ByVal company_id As String, ByVal company_key As String) As String
            ' Only two child elements, company_id and company_key, go into the request.
            Dim results() As Object = Me.Invoke("fensavo_get_collector_message", New Object() {company_id, company_key})
            ' A reply without a result element gives Nothing here, which callers must tell apart
            ' from an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult returned here must later be passed to Endfensavo_get_collector_message.
        ''' </summary>
        Public Function Beginfensavo_get_collector_message(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_collector_message", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the started call; otherwise returns the string the blocking form
        ''' would return.
        ''' </summary>
        Public Function Endfensavo_get_collector_message(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping calls arrive at the handler without a
        ''' distinguishing key.
        ''' </summary>
        Public Overloads Sub fensavo_get_collector_messageAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_collector_messageAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_collector_messageAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion handler is bound once and stored, and each later call reuses it.
            If (Me.fensavo_get_collector_messageOperationCompleted Is Nothing) Then
                Me.fensavo_get_collector_messageOperationCompleted = AddressOf Me.Onfensavo_get_collector_messageOperationCompleted
            End If
            ' The completion is posted back to the calling thread's synchronization context, not
            ' to the thread that received the reply.
            Me.InvokeAsync("fensavo_get_collector_message", New Object() {company_id, company_key}, Me.fensavo_get_collector_messageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion object into this operation's string-typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_collector_messageOperationCompleted(ByVal arg As Object)
            ' With no subscriber to the Completed event, the result and any error are discarded.
            If (Not (Me.fensavo_get_collector_messageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values of the base completion object are passed on in order: results,
                ' error, cancelled flag and user state.
                RaiseEvent fensavo_get_collector_messageCompleted(Me, New fensavo_get_collector_messageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends machine_id as a third element after the company parameters. The reply is a string,
        ''' not a number, so any parsing of a quantity is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_untransferred_erp_qty", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_untransferred_erp_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' The three-element array must match the three parameters in order, or the values
            ' reach the server under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_get_untransferred_erp_qty", New Object() {company_id, company_key, machine_id})
            ' A reply without a result yields Nothing, not an empty string or zero.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the request and returns at once; the returned object must be passed to
        ''' Endfensavo_get_untransferred_erp_qty.
        ''' </summary>
        Public Function Beginfensavo_get_untransferred_erp_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_untransferred_erp_qty", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault or transport error from the started call at this point.
        ''' </summary>
        Public Function Endfensavo_get_untransferred_erp_qty(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends with no userState, so concurrent calls cannot be matched to their replies.
        ''' </summary>
        Public Overloads Sub fensavo_get_untransferred_erp_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_untransferred_erp_qtyAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_untransferred_erp_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Binds the completion handler on first use only and reuses the stored delegate
            ' afterwards.
            If (Me.fensavo_get_untransferred_erp_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_untransferred_erp_qtyOperationCompleted = AddressOf Me.Onfensavo_get_untransferred_erp_qtyOperationCompleted
            End If
            ' Returns at once; completion comes through the handler below on the caller's
            ' synchronization context.
            Me.InvokeAsync("fensavo_get_untransferred_erp_qty", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_untransferred_erp_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into the typed Completed event for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_untransferred_erp_qtyOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the reply and any error are dropped.
            If (Not (Me.fensavo_get_untransferred_erp_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancelled flag and user state into the typed arguments.
                RaiseEvent fensavo_get_untransferred_erp_qtyCompleted(Me, New fensavo_get_untransferred_erp_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the two company parameters, with no machine identifier, and returns the reply
        ''' as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_blocking_status", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_blocking_status(ByVal company_id As String, ByVal company_key As String) As String
            ' Serializes the two company values as child elements of the wrapped request.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_blocking_status", New Object() {company_id, company_key})
            ' Element 0 holds the returned string, or Nothing when the reply has no result
            ' element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must go to Endfensavo_get_machine_blocking_status exactly
        ''' once.
        ''' </summary>
        Public Function Beginfensavo_get_machine_blocking_status(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_blocking_status", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors from the started request surface here as exceptions.
        ''' </summary>
        Public Function Endfensavo_get_machine_blocking_status(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_blocking_statusAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_blocking_statusAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_blocking_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Stores the completion delegate the first time, so later calls reuse it.
            If (Me.fensavo_get_machine_blocking_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_blocking_statusOperationCompleted = AddressOf Me.Onfensavo_get_machine_blocking_statusOperationCompleted
            End If
            ' The request runs in the background, and the completion is posted to the
            ' synchronization context of the calling thread.
            Me.InvokeAsync("fensavo_get_machine_blocking_status", New Object() {company_id, company_key}, Me.fensavo_get_machine_blocking_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion into this operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_machine_blocking_statusOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached, so errors go unseen in that case.
            If (Not (Me.fensavo_get_machine_blocking_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation and user state are carried over in that order.
                RaiseEvent fensavo_get_machine_blocking_statusCompleted(Me, New fensavo_get_machine_blocking_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third value here is part_no, not machine_id, and it is sent under that element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_unique_stop_reasons", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unique_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As String
            ' Argument order must match the signature: company_id, company_key, part_no.
            Dim results() As Object = Me.Invoke("fensavo_get_unique_stop_reasons", New Object() {company_id, company_key, part_no})
            ' The result is a single string; a missing result element yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be handed to Endfensavo_get_unique_stop_reasons.
        ''' </summary>
        Public Function Beginfensavo_get_unique_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_unique_stop_reasons", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any exception raised by the started request is rethrown here.
        ''' </summary>
        Public Function Endfensavo_get_unique_stop_reasons(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_unique_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_unique_stop_reasonsAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_unique_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' The handler delegate is created only once and stored for reuse.
            If (Me.fensavo_get_unique_stop_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_get_unique_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_unique_stop_reasonsOperationCompleted
            End If
            ' The call returns at once; the completion is posted to the calling thread's
            ' synchronization context.
            Me.InvokeAsync("fensavo_get_unique_stop_reasons", New Object() {company_id, company_key, part_no}, Me.fensavo_get_unique_stop_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the base completion object onto the typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_unique_stop_reasonsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion, including any error, is dropped.
            If (Not (Me.fensavo_get_unique_stop_reasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the four base completion values on unchanged.
                RaiseEvent fensavo_get_unique_stop_reasonsCompleted(Me, New fensavo_get_unique_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' special_function is sent as an integer element, the only non-string argument of this
        ''' operation, and the reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_special_function_state", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_special_function_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer) As Boolean
            ' The Integer is boxed into the Object array; its position must stay fourth to match
            ' the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_special_function_state", New Object() {company_id, company_key, machine_id, special_function})
            ' In Visual Basic, CType of Nothing to Boolean yields False, so a reply without a
            ' result reads the same as a false state.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same four request values as the blocking form, followed by the callback and the state
        ''' object.
        ''' </summary>
        Public Function Beginfensavo_get_special_function_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_special_function_state", New Object() {company_id, company_key, machine_id, special_function}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows errors from the started call; otherwise returns the Boolean.
        ''' </summary>
        Public Function Endfensavo_get_special_function_state(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, a missing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_special_function_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer)
            Me.fensavo_get_special_function_stateAsync(company_id, company_key, machine_id, special_function, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_special_function_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal userState As Object)
            ' Creates the completion delegate only on first use and stores it.
            If (Me.fensavo_get_special_function_stateOperationCompleted Is Nothing) Then
                Me.fensavo_get_special_function_stateOperationCompleted = AddressOf Me.Onfensavo_get_special_function_stateOperationCompleted
            End If
            ' Returns at once; the reply is reported on the calling thread's synchronization
            ' context.
            Me.InvokeAsync("fensavo_get_special_function_state", New Object() {company_id, company_key, machine_id, special_function}, Me.fensavo_get_special_function_stateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into the Boolean operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_special_function_stateOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply and any error are discarded.
            If (Not (Me.fensavo_get_special_function_stateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancelled flag and user state to the typed arguments.
                RaiseEvent fensavo_get_special_function_stateCompleted(Me, New fensavo_get_special_function_stateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eight values: two company strings, wo_jalvonor, who, app, two Boolean flags and
        ''' strStart_code. Each is sent as a child element named after its parameter, and the
        ''' Booleans are sent as true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_start_work_order_15_2_164", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_work_order_15_2_164(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean) As String
            ' The eight-element array follows the exact parameter order. Swapping the two Booleans
            ' or the neighbouring strings would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_start_work_order_15_2_164", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders})
            ' The server's answer comes back as one string; a missing result yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same eight values, then the callback and the state object.
        ''' </summary>
        Public Function Beginfensavo_start_work_order_15_2_164(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_start_work_order_15_2_164", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors from the started work-order request are rethrown here.
        ''' </summary>
        Public Function Endfensavo_start_work_order_15_2_164(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all eight values and Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_start_work_order_15_2_164Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean)
            Me.fensavo_start_work_order_15_2_164Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_start_work_order_15_2_164Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal userState As Object)
            ' The completion delegate is stored on the first call and reused afterwards.
            If (Me.fensavo_start_work_order_15_2_164OperationCompleted Is Nothing) Then
                Me.fensavo_start_work_order_15_2_164OperationCompleted = AddressOf Me.Onfensavo_start_work_order_15_2_164OperationCompleted
            End If
            ' Sends the same eight values in the same order as the blocking form, without waiting
            ' for the reply.
            Me.InvokeAsync("fensavo_start_work_order_15_2_164", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders}, Me.fensavo_start_work_order_15_2_164OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion into the typed Completed event for this work-order
        ''' operation.
        ''' </summary>
        Private Sub Onfensavo_start_work_order_15_2_164OperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed, the result and any error are lost.
            If (Not (Me.fensavo_start_work_order_15_2_164CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive results, error, cancelled flag and user state.
                RaiseEvent fensavo_start_work_order_15_2_164Completed(Me, New fensavo_start_work_order_15_2_164CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the company parameters and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_delete_old_log_ws", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_old_log_ws(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Two arguments are serialized, in signature order.
            Dim results() As Object = Me.Invoke("fensavo_delete_old_log_ws", New Object() {company_id, company_key})
            ' A missing result converts to False, the same as an explicit false reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be passed to Endfensavo_delete_old_log_ws.
        ''' </summary>
        Public Function Beginfensavo_delete_old_log_ws(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_old_log_ws", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the started call before returning the Boolean.
        ''' </summary>
        Public Function Endfensavo_delete_old_log_ws(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_delete_old_log_wsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_delete_old_log_wsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_old_log_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is bound once and reused on later calls.
            If (Me.fensavo_delete_old_log_wsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_old_log_wsOperationCompleted = AddressOf Me.Onfensavo_delete_old_log_wsOperationCompleted
            End If
            ' Returns immediately; the completion is posted to the calling thread's
            ' synchronization context.
            Me.InvokeAsync("fensavo_delete_old_log_ws", New Object() {company_id, company_key}, Me.fensavo_delete_old_log_wsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's typed Completed event from the untyped completion.
        ''' </summary>
        Private Sub Onfensavo_delete_old_log_wsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, both the outcome and any error go unseen.
            If (Not (Me.fensavo_delete_old_log_wsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_old_log_wsCompleted(Me, New fensavo_delete_old_log_wsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet as the third argument. It is written into the request as XML
        ''' together with its schema, so its size drives the request size. The reply is a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_server_admin_update_reportlist_Landenex", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_reportlist_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet) As String
            ' The DataSet is placed third in the array to match the dsData parameter.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_reportlist_Landenex", New Object() {company_id, company_key, dsData})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The DataSet is serialized when the request is sent, so the caller passes it in the same
        ''' way as in the blocking form.
        ''' </summary>
        Public Function Beginfensavo_server_admin_update_reportlist_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_reportlist_Landenex", New Object() {company_id, company_key, dsData}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors from the request, including serialization problems with the DataSet, are rethrown
        ''' here.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_reportlist_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_reportlist_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet)
            Me.fensavo_server_admin_update_reportlist_LandenexAsync(company_id, company_key, dsData, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_update_reportlist_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet, ByVal userState As Object)
            ' The handler is stored after the first call.
            If (Me.fensavo_server_admin_update_reportlist_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_reportlist_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_reportlist_LandenexOperationCompleted
            End If
            ' The request is sent in the background, and its completion is posted back to the
            ' caller's synchronization context.
            Me.InvokeAsync("fensavo_server_admin_update_reportlist_Landenex", New Object() {company_id, company_key, dsData}, Me.fensavo_server_admin_update_reportlist_LandenexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into this operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_server_admin_update_reportlist_LandenexOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_update_reportlist_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries over results, error, cancelled flag and user state.
                RaiseEvent fensavo_server_admin_update_reportlist_LandenexCompleted(Me, New fensavo_server_admin_update_reportlist_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as the report-list update: two company values plus a DataSet, and a
        ''' string reply, but under a different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_server_admin_update_status_codes_Landenex", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_status_codes_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet) As String
            ' The operation name string must match this method's name, since the base class looks
            ' up the SOAP mapping by it.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_status_codes_Landenex", New Object() {company_id, company_key, dsData})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must go to the matching End method below.
        ''' </summary>
        Public Function Beginfensavo_server_admin_update_status_codes_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_status_codes_Landenex", New Object() {company_id, company_key, dsData}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error raised while the request was in progress.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_status_codes_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_status_codes_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet)
            Me.fensavo_server_admin_update_status_codes_LandenexAsync(company_id, company_key, dsData, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_update_status_codes_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsData As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is created once and reused.
            If (Me.fensavo_server_admin_update_status_codes_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_status_codes_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_status_codes_LandenexOperationCompleted
            End If
            ' The DataSet is sent as the third element, as in the blocking form.
            Me.InvokeAsync("fensavo_server_admin_update_status_codes_Landenex", New Object() {company_id, company_key, dsData}, Me.fensavo_server_admin_update_status_codes_LandenexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the base completion object onto the typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_server_admin_update_status_codes_LandenexOperationCompleted(ByVal arg As Object)
            ' With no subscriber, any error from the request is dropped.
            If (Not (Me.fensavo_server_admin_update_status_codes_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_status_codes_LandenexCompleted(Me, New fensavo_server_admin_update_status_codes_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same eight parameters, in the same order, as the work-order start above, but
        ''' names a different operation, so the server receives it as a separate request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_start_work_order_16_1_12", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_work_order_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean) As String
            ' The argument order must match this signature for each value to be sent under its own
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_12", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders})
            ' Element 0 holds the string reply, or Nothing if the reply has none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same eight values without blocking; the returned object must be passed to
        ''' Endfensavo_start_work_order_16_1_12.
        ''' </summary>
        Public Function Beginfensavo_start_work_order_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_start_work_order_16_1_12", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the only way to collect the result of the Begin call above, and any error from
        ''' the request is rethrown here.
        ''' </summary>
        Public Function Endfensavo_start_work_order_16_1_12(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string result, as the blocking form does.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
