' Client calls to a SOAP web service for order documents, work orders, machine activities,
' material texts and tool settings. Each call puts its arguments into an object array, in the
' order of the method's parameters, and sends it through the inherited SoapHttpClientProtocol. It
' then reads the operation's return value from the first slot of the reply. Most operations come
' in several forms: a blocking call, a Begin/End pair for the IAsyncResult pattern, and two Async
' overloads that raise a completion event. The Async form stores a completion delegate in a
' per-operation field the first time it runs, passes it to InvokeAsync, and a private handler
' wraps the raw result in typed event arguments. Every operation sends company_id and company_key
' as its first two arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function Beginfensavo_get_empty_order_documents(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request for the empty order documents and returns at once. The two values in
        ' the array become the child elements of the wrapped request, in this order. The
        ' IAsyncResult returned here must later be passed to the matching End method to get the
        ' DataSet. The callback, if one is given, may run on a different thread from the caller.
        Return Me.BeginInvoke("fensavo_get_empty_order_documents", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_empty_order_documents(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the reply arrives if the call is still running. A SOAP fault or a
        ' transport error from the call is thrown here, not at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 of the reply array holds the operation's return value. If the reply carries no
        ' DataSet, this cast gives Nothing rather than throwing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_empty_order_documentsAsync(ByVal company_id As String, ByVal company_key As String)
        ' This overload passes Nothing as userState, so handlers of the completion event cannot
        ' tell apart overlapping calls made this way.
        Me.fensavo_get_empty_order_documentsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_empty_order_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate is created on the first async call and reused by every later
        ' call on this proxy instance, so no new delegate is allocated per request.
        If (Me.fensavo_get_empty_order_documentsOperationCompleted Is Nothing) Then
            Me.fensavo_get_empty_order_documentsOperationCompleted = AddressOf Me.Onfensavo_get_empty_order_documentsOperationCompleted
        End If
        ' InvokeAsync returns without waiting. The completion delegate is posted through the
        ' synchronization context captured at this call, so in a UI application the event fires on
        ' the thread that started the call. userState is handed back in the event arguments and
        ' can also be passed to CancelAsync to cancel this call.
        Me.InvokeAsync("fensavo_get_empty_order_documents", New Object() {company_id, company_key}, Me.fensavo_get_empty_order_documentsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an async call to this operation finishes, whether it succeeded, failed or was
    ''' cancelled. It turns the base protocol's untyped argument into the typed event for
    ''' subscribers.
    ''' </summary>
    Private Sub Onfensavo_get_empty_order_documentsOperationCompleted(ByVal arg As Object)
        ' CompletedEvent is the backing field Visual Basic creates for the event. Checking it
        ' first avoids building event arguments when no handler is attached. In that case the
        ' result, including any error, is discarded without notice.
        If (Not (Me.fensavo_get_empty_order_documentsCompletedEvent) Is Nothing) Then
            ' The base protocol passes this handler an InvokeCompletedEventArgs, so the cast holds
            ' for calls started through InvokeAsync above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. When Error is set
            ' or Cancelled is true, Results does not hold a usable return value.
            RaiseEvent fensavo_get_empty_order_documentsCompleted(Me, New fensavo_get_empty_order_documentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_add_order_documents", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_add_order_documents(ByVal company_id As String, ByVal company_key As String, ByVal dsDocuments As System.Data.DataSet) As System.Data.DataSet
        ' Blocks the calling thread until the service replies. The operation name passed here must
        ' match a method of this class that carries the SOAP method attribute, because the
        ' protocol finds the action and namespaces by that name. The DataSet is serialized into
        ' the request body together with its schema.
        Dim results() As Object = Me.Invoke("fensavo_add_order_documents", New Object() {company_id, company_key, dsDocuments})
        ' The DataSet that comes back is a separate object built from the reply XML. It is not the
        ' dsDocuments instance that was sent.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_add_order_documents(ByVal company_id As String, ByVal company_key As String, ByVal dsDocuments As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments as the blocking call, in the same order. Adding, removing or
        ' reordering an argument in one form without changing the others would send a request that
        ' no longer matches the service contract.
        Return Me.BeginInvoke("fensavo_add_order_documents", New Object() {company_id, company_key, dsDocuments}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_add_order_documents(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If asyncResult came from a different Begin call, the reply would not match this
        ' operation and the cast below could fail.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast assumes the service returns a DataSet for this operation. A reply of any other
        ' type makes the cast throw InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_add_order_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsDocuments As System.Data.DataSet)
        ' Forwards to the four-argument overload with no user state. The same cached completion
        ' delegate therefore serves both overloads.
        Me.fensavo_add_order_documentsAsync(company_id, company_key, dsDocuments, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_add_order_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsDocuments As System.Data.DataSet, ByVal userState As Object)
        ' The check and the assignment are not locked. If two threads start their first call at
        ' the same moment, each may create a delegate, but both delegates point to the same
        ' handler, so the outcome is the same.
        If (Me.fensavo_add_order_documentsOperationCompleted Is Nothing) Then
            Me.fensavo_add_order_documentsOperationCompleted = AddressOf Me.Onfensavo_add_order_documentsOperationCompleted
        End If
        ' dsDocuments is serialized when the request is written, not at this line. Changing the
        ' DataSet from another thread before the send completes can therefore change what is sent.
        Me.InvokeAsync("fensavo_add_order_documents", New Object() {company_id, company_key, dsDocuments}, Me.fensavo_add_order_documentsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for adding order documents. It raises the matching Completed event only
    ''' when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_add_order_documentsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, a failed add goes unnoticed by the caller, because the error is
        ' reported only through the event arguments.
        If (Not (Me.fensavo_add_order_documentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments receive the raw Results array. The DataSet, if any, is at
            ' index 0 of that array.
            RaiseEvent fensavo_add_order_documentsCompleted(Me, New fensavo_add_order_documentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_max_last_update", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_max_last_update(ByVal company_id As String, ByVal company_key As String, ByVal max_last_update_days As Integer) As Integer
        ' The integer day count is boxed into the object array and written as an XML integer. For
        ' example, 30 is sent as an element whose text is 30. The operation returns an integer.
        Dim results() As Object = Me.Invoke("fensavo_set_max_last_update", New Object() {company_id, company_key, max_last_update_days})
        ' Converting an empty reply with CType gives 0 for Integer, so a missing value cannot be
        ' told apart from a real 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_set_max_last_update(ByVal company_id As String, ByVal company_key As String, ByVal max_last_update_days As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A value type in the argument array is boxed when the array is built. Changing the
        ' caller's variable afterwards does not change the value that is sent.
        Return Me.BeginInvoke("fensavo_set_max_last_update", New Object() {company_id, company_key, max_last_update_days}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_set_max_last_update(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Blocks until the reply arrives and rethrows any failure from the call, just like the
        ' other End methods.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion rule as the blocking form: Nothing in slot 0 becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_max_last_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal max_last_update_days As Integer)
        ' The three-argument overload relies on the four-argument one for all the work, and passes
        ' no user state.
        Me.fensavo_set_max_last_updateAsync(company_id, company_key, max_last_update_days, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_max_last_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal max_last_update_days As Integer, ByVal userState As Object)
        ' Each operation has its own cached delegate field. Sharing one field across operations
        ' would route completions to the wrong handler.
        If (Me.fensavo_set_max_last_updateOperationCompleted Is Nothing) Then
            Me.fensavo_set_max_last_updateOperationCompleted = AddressOf Me.Onfensavo_set_max_last_updateOperationCompleted
        End If
        ' The arguments are copied into a new array on every call. Concurrent async calls
        ' therefore do not share argument storage.
        Me.InvokeAsync("fensavo_set_max_last_update", New Object() {company_id, company_key, max_last_update_days}, Me.fensavo_set_max_last_updateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the completion of the day-count update into the typed Completed event.
    ''' </summary>
    Private Sub Onfensavo_set_max_last_updateOperationCompleted(ByVal arg As Object)
        ' Returns without raising anything when the event has no handlers.
        If (Not (Me.fensavo_set_max_last_updateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The integer result is still boxed inside Results at this point. The typed event
            ' arguments are what expose it to handlers.
            RaiseEvent fensavo_set_max_last_updateCompleted(Me, New fensavo_set_max_last_updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_import_dynamics_material_texts_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_import_dynamics_material_texts_ds(ByVal company_id As String, ByVal company_key As String, ByVal dsMaterial_texts As System.Data.DataSet) As Boolean
        ' Sends the material-texts DataSet and returns the service's Boolean answer. Any SOAP
        ' fault is thrown as an exception rather than returned as False.
        Dim results() As Object = Me.Invoke("fensavo_import_dynamics_material_texts_ds", New Object() {company_id, company_key, dsMaterial_texts})
        ' An empty reply converts to False, the same value as an explicit False from the service.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_import_dynamics_material_texts_ds(ByVal company_id As String, ByVal company_key As String, ByVal dsMaterial_texts As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The DataSet reference is stored in the array when Begin runs, but it is serialized later
        ' on the request path. Changes made in between can end up in the request.
        Return Me.BeginInvoke("fensavo_import_dynamics_material_texts_ds", New Object() {company_id, company_key, dsMaterial_texts}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_import_dynamics_material_texts_ds(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for and collects the reply started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Boolean is unboxed from slot 0. Nothing there yields False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_import_dynamics_material_texts_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsMaterial_texts As System.Data.DataSet)
        ' Passes no user state, which leaves CancelAsync with no specific call to target for
        ' requests started this way.
        Me.fensavo_import_dynamics_material_texts_dsAsync(company_id, company_key, dsMaterial_texts, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_import_dynamics_material_texts_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsMaterial_texts As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is created only if it does not exist yet, so the handler is bound once per
        ' proxy instance.
        If (Me.fensavo_import_dynamics_material_texts_dsOperationCompleted Is Nothing) Then
            Me.fensavo_import_dynamics_material_texts_dsOperationCompleted = AddressOf Me.Onfensavo_import_dynamics_material_texts_dsOperationCompleted
        End If
        ' Returns before the DataSet has been sent. Completion, failure or cancellation is
        ' reported only through the Completed event.
        Me.InvokeAsync("fensavo_import_dynamics_material_texts_ds", New Object() {company_id, company_key, dsMaterial_texts}, Me.fensavo_import_dynamics_material_texts_dsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the material-texts import. Its only job is to convert the base completion into
    ''' the typed event.
    ''' </summary>
    Private Sub Onfensavo_import_dynamics_material_texts_dsOperationCompleted(ByVal arg As Object)
        ' Building the event arguments is skipped when there are no subscribers.
        If (Not (Me.fensavo_import_dynamics_material_texts_dsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The error and cancellation state go into the event arguments, so handlers must check
            ' them before they use the result.
            RaiseEvent fensavo_import_dynamics_material_texts_dsCompleted(Me, New fensavo_import_dynamics_material_texts_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_prev_card_no_16_1_118", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_prev_card_no_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String) As String
        ' Sends four strings in the order company, key, card number, machine. A reordered array
        ' would swap the values sent under each element name. The operation returns a string.
        Dim results() As Object = Me.Invoke("fensavo_get_prev_card_no_16_1_118", New Object() {company_id, company_key, strCard_no, machine_id})
        ' The string cast passes Nothing through, so callers must allow for a null result as well
        ' as an empty one.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_prev_card_no_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the card-number lookup. Its fourth argument, machine_id, is placed after
        ' strCard_no, matching the blocking form.
        Return Me.BeginInvoke("fensavo_get_prev_card_no_16_1_118", New Object() {company_id, company_key, strCard_no, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_prev_card_no_16_1_118(ByVal asyncResult As System.IAsyncResult) As String
        ' Retrieves the completed reply for the lookup. It must be paired with the IAsyncResult
        ' from the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns Nothing when slot 0 is empty, with no conversion to an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_prev_card_no_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String)
        ' Shorthand overload that supplies no user state.
        Me.fensavo_get_prev_card_no_16_1_118Async(company_id, company_key, strCard_no, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_prev_card_no_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String, ByVal userState As Object)
        ' The cached delegate is shared by every pending lookup on this proxy instance.
        If (Me.fensavo_get_prev_card_no_16_1_118OperationCompleted Is Nothing) Then
            Me.fensavo_get_prev_card_no_16_1_118OperationCompleted = AddressOf Me.Onfensavo_get_prev_card_no_16_1_118OperationCompleted
        End If
        ' Each pending call is told apart only by userState, so callers that run several lookups
        ' at once need distinct userState values to match up the replies.
        Me.InvokeAsync("fensavo_get_prev_card_no_16_1_118", New Object() {company_id, company_key, strCard_no, machine_id}, Me.fensavo_get_prev_card_no_16_1_118OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event for the card-number lookup.
    ''' </summary>
    Private Sub Onfensavo_get_prev_card_no_16_1_118OperationCompleted(ByVal arg As Object)
        ' No subscribers means the returned string is discarded.
        If (Not (Me.fensavo_get_prev_card_no_16_1_118CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the reply so handlers can read the string along with the error, cancellation
            ' and state values.
            RaiseEvent fensavo_get_prev_card_no_16_1_118Completed(Me, New fensavo_get_prev_card_no_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_orders_for_saved_point", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_orders_for_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal test_order As Boolean) As System.Data.DataSet
        ' The test_order Boolean is written as true or false in the XML request, after tool_id.
        ' The operation returns a DataSet of orders.
        Dim results() As Object = Me.Invoke("fensavo_get_orders_for_saved_point", New Object() {company_id, company_key, tool_id, test_order})
        ' A reply without a DataSet gives Nothing, so callers must check for it before reading
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_orders_for_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal test_order As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the orders query. The order of the four arguments here must stay aligned with the
        ' blocking form.
        Return Me.BeginInvoke("fensavo_get_orders_for_saved_point", New Object() {company_id, company_key, tool_id, test_order}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_orders_for_saved_point(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if needed, then returns the reply array for the orders query. Failures are thrown
        ' here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts slot 0 to a DataSet, or returns Nothing if it is empty.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_orders_for_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal test_order As Boolean)
        ' Delegates to the five-argument overload with userState set to Nothing.
        Me.fensavo_get_orders_for_saved_pointAsync(company_id, company_key, tool_id, test_order, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_orders_for_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal test_order As Boolean, ByVal userState As Object)
        ' Lazy initialization keeps delegate creation off the common path after the first async
        ' call.
        If (Me.fensavo_get_orders_for_saved_pointOperationCompleted Is Nothing) Then
            Me.fensavo_get_orders_for_saved_pointOperationCompleted = AddressOf Me.Onfensavo_get_orders_for_saved_pointOperationCompleted
        End If
        ' The orders query runs in the background, and its outcome arrives only through the
        ' Completed event.
        Me.InvokeAsync("fensavo_get_orders_for_saved_point", New Object() {company_id, company_key, tool_id, test_order}, Me.fensavo_get_orders_for_saved_pointOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the orders query.
    ''' </summary>
    Private Sub Onfensavo_get_orders_for_saved_pointOperationCompleted(ByVal arg As Object)
        ' Leaves the result unused when nobody subscribes to the event.
        If (Not (Me.fensavo_get_orders_for_saved_pointCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was stopped through CancelAsync before the reply
            ' arrived.
            RaiseEvent fensavo_get_orders_for_saved_pointCompleted(Me, New fensavo_get_orders_for_saved_pointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_with_part_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_with_part_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String) As Boolean
        ' Sends machine_id before part_no and returns the service's Boolean answer. An exception
        ' means the call itself failed, while False is a value returned by the service.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_with_part_no", New Object() {company_id, company_key, machine_id, part_no})
        ' Nothing in slot 0 converts to False, which cannot be told apart from a refusal by the
        ' service.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_start_work_order_with_part_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking. The argument layout matches the blocking call.
        Return Me.BeginInvoke("fensavo_start_work_order_with_part_no", New Object() {company_id, company_key, machine_id, part_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_start_work_order_with_part_no(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Collects the reply. Any SOAP fault from the server is thrown from this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Boolean is unboxed from the first slot of the reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_with_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String)
        ' Overload without user state. It forwards all four arguments unchanged.
        Me.fensavo_start_work_order_with_part_noAsync(company_id, company_key, machine_id, part_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_with_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal userState As Object)
        ' Binds the completion handler once per proxy instance.
        If (Me.fensavo_start_work_order_with_part_noOperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_with_part_noOperationCompleted = AddressOf Me.Onfensavo_start_work_order_with_part_noOperationCompleted
        End If
        ' The machine and part number are sent in the background, and the answer comes back
        ' through the Completed event.
        Me.InvokeAsync("fensavo_start_work_order_with_part_no", New Object() {company_id, company_key, machine_id, part_no}, Me.fensavo_start_work_order_with_part_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event for starting a work order by part number.
    ''' </summary>
    Private Sub Onfensavo_start_work_order_with_part_noOperationCompleted(ByVal arg As Object)
        ' Handlers that are not attached miss both the result and any error.
        If (Not (Me.fensavo_start_work_order_with_part_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies all four completion values into the typed event arguments.
            RaiseEvent fensavo_start_work_order_with_part_noCompleted(Me, New fensavo_start_work_order_with_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_activity_open_on_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_is_activity_open_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String) As Boolean
        ' record_no is an Integer written as an XML integer. For example, record 42 is sent as 42,
        ' followed by machine_id. The operation returns a Boolean.
        Dim results() As Object = Me.Invoke("fensavo_is_activity_open_on_machine", New Object() {company_id, company_key, record_no, machine_id})
        ' An empty reply gives False, the same value as a real answer of False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_is_activity_open_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the check without blocking the caller.
        Return Me.BeginInvoke("fensavo_is_activity_open_on_machine", New Object() {company_id, company_key, record_no, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_is_activity_open_on_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the reply to the check and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unboxes the Boolean answer from slot 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_is_activity_open_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String)
        ' Supplies Nothing as user state.
        Me.fensavo_is_activity_open_on_machineAsync(company_id, company_key, record_no, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_is_activity_open_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_is_activity_open_on_machineOperationCompleted Is Nothing) Then
            Me.fensavo_is_activity_open_on_machineOperationCompleted = AddressOf Me.Onfensavo_is_activity_open_on_machineOperationCompleted
        End If
        ' The check runs in the background. Handlers receive the userState given here.
        Me.InvokeAsync("fensavo_is_activity_open_on_machine", New Object() {company_id, company_key, record_no, machine_id}, Me.fensavo_is_activity_open_on_machineOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the open-activity check.
    ''' </summary>
    Private Sub Onfensavo_is_activity_open_on_machineOperationCompleted(ByVal arg As Object)
        ' Does nothing unless the event has subscribers.
        If (Not (Me.fensavo_is_activity_open_on_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results and status on to the typed event arguments.
            RaiseEvent fensavo_is_activity_open_on_machineCompleted(Me, New fensavo_is_activity_open_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_by_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Looks up one activity by its integer record number and returns a DataSet. Only three
        ' arguments are sent, with no machine identifier.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_by_record_no", New Object() {company_id, company_key, record_no})
        ' Returns Nothing when the reply holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_internal_activity_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the lookup by record number.
        Return Me.BeginInvoke("fensavo_get_internal_activity_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_internal_activity_by_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the lookup and surfaces any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the returned value to a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with no user state.
        Me.fensavo_get_internal_activity_by_record_noAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Creates the completion delegate once per proxy instance.
        If (Me.fensavo_get_internal_activity_by_record_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_by_record_noOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_by_record_noOperationCompleted
        End If
        ' Sends the record number in the background.
        Me.InvokeAsync("fensavo_get_internal_activity_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_internal_activity_by_record_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event for the lookup by record number.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_by_record_noOperationCompleted(ByVal arg As Object)
        ' Skips building the event arguments when there are no handlers.
        If (Not (Me.fensavo_get_internal_activity_by_record_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the results, error, cancellation flag and user state to the typed event
            ' arguments.
            RaiseEvent fensavo_get_internal_activity_by_record_noCompleted(Me, New fensavo_get_internal_activity_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_open_internal_activity_with_process_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_open_internal_activity_with_process_value(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the company identifier and key, and returns a DataSet of activities.
        Dim results() As Object = Me.Invoke("fensavo_get_open_internal_activity_with_process_value", New Object() {company_id, company_key})
        ' An empty reply gives Nothing instead of an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_open_internal_activity_with_process_value(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the query that uses only the two company values.
        Return Me.BeginInvoke("fensavo_get_open_internal_activity_with_process_value", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_open_internal_activity_with_process_value(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Collects the reply and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts slot 0 to a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_open_internal_activity_with_process_valueAsync(ByVal company_id As String, ByVal company_key As String)
        ' Supplies no user state.
        Me.fensavo_get_open_internal_activity_with_process_valueAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_open_internal_activity_with_process_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the completion handler on first use.
        If (Me.fensavo_get_open_internal_activity_with_process_valueOperationCompleted Is Nothing) Then
            Me.fensavo_get_open_internal_activity_with_process_valueOperationCompleted = AddressOf Me.Onfensavo_get_open_internal_activity_with_process_valueOperationCompleted
        End If
        ' Runs the query in the background and reports through the Completed event.
        Me.InvokeAsync("fensavo_get_open_internal_activity_with_process_value", New Object() {company_id, company_key}, Me.fensavo_get_open_internal_activity_with_process_valueOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the completion into the typed event for the open-activity query.
    ''' </summary>
    Private Sub Onfensavo_get_open_internal_activity_with_process_valueOperationCompleted(ByVal arg As Object)
        ' Returns without action when the event has no handlers.
        If (Not (Me.fensavo_get_open_internal_activity_with_process_valueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values to the typed event arguments.
            RaiseEvent fensavo_get_open_internal_activity_with_process_valueCompleted(Me, New fensavo_get_open_internal_activity_with_process_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_apply_default_tool_settings_to_all_tools", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_apply_default_tool_settings_to_all_tools(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the company identifier and key. The reply is a DataSet, or Nothing if none
        ' comes back.
        Dim results() As Object = Me.Invoke("fensavo_apply_default_tool_settings_to_all_tools", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_apply_default_tool_settings_to_all_tools(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the request without waiting for the service.
        Return Me.BeginInvoke("fensavo_apply_default_tool_settings_to_all_tools", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_apply_default_tool_settings_to_all_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the reply and rethrows any fault from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the returned value to a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_apply_default_tool_settings_to_all_toolsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as user state.
        Me.fensavo_apply_default_tool_settings_to_all_toolsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_apply_default_tool_settings_to_all_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_apply_default_tool_settings_to_all_toolsOperationCompleted Is Nothing) Then
            ' The delegate stored here is reused by later async calls to this operation on the
            ' same proxy instance.
            Me.fensavo_apply_default_tool_settings_to_all_toolsOperationCompleted = AddressOf Me.Onfensavo_apply_default_tool_settings_to_all_toolsOperationCompleted
        End If
        ' Returns at once. The outcome is delivered only through the completion delegate stored
        ' above.
        Me.InvokeAsync("fensavo_apply_default_tool_settings_to_all_tools", New Object() {company_id, company_key}, Me.fensavo_apply_default_tool_settings_to_all_toolsOperationCompleted, userState)
    End Sub
    
End Class
