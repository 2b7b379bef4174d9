' Exposes SOAP operations for tools, tool inserts, work-order tool inserts and object parts as
' methods of the Service1 client proxy, which derives from SoapHttpClientProtocol. Operations are
' offered in up to three calling styles, and all of them end in the base class: a blocking method
' built on Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and an event-based Async
' pair built on InvokeAsync. In every style, the operation name string and the order of the
' argument array must match the attributed synchronous method, because the base class serializes
' the array against that method's parameter list. The event-based path keeps one cached
' SendOrPostCallback field per operation, created on first use. Its handler wraps the base class's
' completion arguments in an operation-specific event-args object and raises the matching
' Completed event.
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
        ''' Completes a call that BeginInvoke started for fensavo_get_work_order_tool_inserts.
        ''' EndInvoke blocks until the response has arrived, rethrows any SOAP fault or transport
        ''' error, and returns the deserialized return values. The IAsyncResult must be the one
        ''' handed out for this operation, because EndInvoke uses it to find the pending request.
        ''' </summary>
        Public Function Endfensavo_get_work_order_tool_inserts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the operation's return value. The cast gives Nothing when the reply
            ' carried no DataSet, and throws InvalidCastException if it held any other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a Completed handler can't use UserState to tell several
        ''' outstanding calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_get_work_order_tool_insertsAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the event-based asynchronous form. Subscribe to
        ''' fensavo_get_work_order_tool_insertsCompleted before calling, or the result is discarded.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The completion delegate is built on the first call and kept in this field, so every
            ' later call reuses the same callback instance.
            If (Me.fensavo_get_work_order_tool_insertsOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_tool_insertsOperationCompleted = AddressOf Me.Onfensavo_get_work_order_tool_insertsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the base class
            ' calls the cached delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context that was current when this method ran.
            Me.InvokeAsync("fensavo_get_work_order_tool_inserts", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_work_order_tool_insertsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs as the InvokeAsync completion callback; arg is the InvokeCompletedEventArgs that
        ''' the base class passes, which is why the cast below is unchecked.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_tool_insertsOperationCompleted(ByVal arg As Object)
            ' fensavo_get_work_order_tool_insertsCompletedEvent is the hidden delegate field that
            ' VB creates for the event. Is binds tighter than Not, so this reads Not (field Is
            ' Nothing) and is true only while at least one handler is attached.
            If (Not (Me.fensavo_get_work_order_tool_insertsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call still arrives here, with Error or Cancelled set
                ' instead of a thrown exception, so handlers must check both before using the
                ' result.
                RaiseEvent fensavo_get_work_order_tool_insertsCompleted(Me, New fensavo_get_work_order_tool_insertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with Wrapped parameters: the four arguments become child elements named
        ''' after the parameters, inside a request element named after the operation in the request
        ''' namespace. The first attribute argument is sent as the SOAPAction header, which the
        ''' server dispatches on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_tool_inserts_16_1_76", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_tool_inserts_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Worked example: company_id "1", company_key "k", tool_id "T9" and strMachine_id "M2"
            ' give the array {"1", "k", "T9", "M2"}, serialized as elements in exactly that order.
            ' The name string must equal this method's name, because the base class looks up the
            ' serialization metadata by it.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_tool_inserts_16_1_76", New Object() {company_id, company_key, tool_id, strMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking the caller. callback can run on a background
        ''' thread rather than the caller's, and asyncState comes back as IAsyncResult.AsyncState
        ''' for use there.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_tool_inserts_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_tool_inserts_16_1_76", New Object() {company_id, company_key, tool_id, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Each Begin call needs one matching call here to collect the DataSet or the exception.
        ''' Calling it early simply waits for the reply.
        ''' </summary>
        Public Function Endfensavo_get_work_order_tool_inserts_16_1_76(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState; the result still arrives only through
        ''' fensavo_get_work_order_tool_inserts_16_1_76Completed.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_tool_inserts_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal strMachine_id As String)
            Me.fensavo_get_work_order_tool_inserts_16_1_76Async(company_id, company_key, tool_id, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_work_order_tool_inserts_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The delegate field is filled lazily the first time; later calls find it set and skip
            ' the assignment.
            If (Me.fensavo_get_work_order_tool_inserts_16_1_76OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_tool_inserts_16_1_76OperationCompleted = AddressOf Me.Onfensavo_get_work_order_tool_inserts_16_1_76OperationCompleted
            End If
            ' The array must keep the same order as the parameters of
            ' fensavo_get_work_order_tool_inserts_16_1_76.
            Me.InvokeAsync("fensavo_get_work_order_tool_inserts_16_1_76", New Object() {company_id, company_key, tool_id, strMachine_id}, Me.fensavo_get_work_order_tool_inserts_16_1_76OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion into the typed
        ''' fensavo_get_work_order_tool_inserts_16_1_76Completed event. Without a subscriber, the
        ''' reply is dropped silently.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_tool_inserts_16_1_76OperationCompleted(ByVal arg As Object)
            ' True only when the event's hidden delegate field holds at least one handler, so no
            ' event args object is built when nobody listens.
            If (Not (Me.fensavo_get_work_order_tool_inserts_16_1_76CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back unchanged, so a caller that started several requests
                ' can match each reply to the userState it passed in.
                RaiseEvent fensavo_get_work_order_tool_inserts_16_1_76Completed(Me, New fensavo_get_work_order_tool_inserts_16_1_76CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only company_id and company_key are sent, so the wrapped request holds two child
        ''' elements in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_type(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread for the full round trip. On a UI thread, the event-based
            ' or Begin/End forms avoid freezing the interface.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_type", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_tool_type.
        ''' </summary>
        Public Function Beginfensavo_get_tool_type(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult is the only handle Endfensavo_get_tool_type accepts for
            ' this request.
            Return Me.BeginInvoke("fensavo_get_tool_type", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows here any fault that the server returned for the request started by
        ''' Beginfensavo_get_tool_type.
        ''' </summary>
        Public Function Endfensavo_get_tool_type(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply without a DataSet element leaves results(0) as Nothing, and the cast then
            ' returns Nothing rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same request as the overload below, with no userState to identify it on completion.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_typeAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tool_typeAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Checking for Nothing first keeps a single delegate per client instance for this
            ' operation, however many calls are made.
            If (Me.fensavo_get_tool_typeOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_typeOperationCompleted = AddressOf Me.Onfensavo_get_tool_typeOperationCompleted
            End If
            ' The two-element array must line up with the parameters of fensavo_get_tool_type, or
            ' the values are sent under the wrong element names.
            Me.InvokeAsync("fensavo_get_tool_type", New Object() {company_id, company_key}, Me.fensavo_get_tool_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked through the synchronization context captured by InvokeAsync, so on a UI thread
        ''' the handler can touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_get_tool_typeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState from the base class are passed into
                ' fensavo_get_tool_typeCompletedEventArgs along with the raw Results array.
                RaiseEvent fensavo_get_tool_typeCompleted(Me, New fensavo_get_tool_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped document/literal call with two string parameters; the SOAPAction in the first
        ''' attribute argument has to match what the server expects for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tools_main", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tools_main(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Synchronous round trip; any SOAP fault surfaces here as an exception from Invoke,
            ' before results is assigned.
            Dim results() As Object = Me.Invoke("fensavo_get_tools_main", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_tools_main.
        ''' </summary>
        Public Function Beginfensavo_get_tools_main(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking counterpart of fensavo_get_tools_main; the argument array order must
            ' stay company_id then company_key.
            Return Me.BeginInvoke("fensavo_get_tools_main", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the request is still in flight and returns the same results array
        ''' that Invoke would have.
        ''' </summary>
        Public Function Endfensavo_get_tools_main(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply without a DataSet gives Nothing here, so callers should test for it before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the userState overload with Nothing, leaving UserState empty in the
        ''' completion event.
        ''' </summary>
        Public Overloads Sub fensavo_get_tools_mainAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tools_mainAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Attach a handler to fensavo_get_tools_mainCompleted first, or the result is discarded.
        ''' </summary>
        Public Overloads Sub fensavo_get_tools_mainAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate for this operation; the field stays
            ' set for the life of the instance.
            If (Me.fensavo_get_tools_mainOperationCompleted Is Nothing) Then
                Me.fensavo_get_tools_mainOperationCompleted = AddressOf Me.Onfensavo_get_tools_mainOperationCompleted
            End If
            ' Returns before the server replies. The handler below then raises
            ' fensavo_get_tools_mainCompleted with the outcome.
            Me.InvokeAsync("fensavo_get_tools_main", New Object() {company_id, company_key}, Me.fensavo_get_tools_mainOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class once the tools_main request completes, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_tools_mainOperationCompleted(ByVal arg As Object)
            ' Is binds tighter than Not, so the test is Not (fensavo_get_tools_mainCompletedEvent
            ' Is Nothing): true only when handlers are attached.
            If (Not (Me.fensavo_get_tools_mainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw Results array, so the DataSet is its first element,
                ' as in the synchronous method.
                RaiseEvent fensavo_get_tools_mainCompleted(Me, New fensavo_get_tools_mainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter wrapped call whose reply element is deserialized as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_parts_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_parts_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the parts list arrives. A timeout set on the inherited Timeout property
            ' ends the wait with an exception.
            Dim results() As Object = Me.Invoke("fensavo_get_object_parts_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_object_parts_list.
        ''' </summary>
        Public Function Beginfensavo_get_object_parts_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends company_id and company_key in that order and returns immediately with an
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_object_parts_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with Beginfensavo_get_object_parts_list. Passing an IAsyncResult from another
        ''' operation's Begin call doesn't yield this operation's result.
        ''' </summary>
        Public Function Endfensavo_get_object_parts_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast gives Nothing when results(0) is Nothing and throws InvalidCastException
            ' when it holds a non-DataSet value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' No userState, so a handler sees UserState as Nothing for calls started this way.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_parts_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_parts_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Attach a handler to fensavo_get_object_parts_listCompleted before calling, because the
        ''' completion handler raises the event only when a subscriber exists.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_parts_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_object_parts_listOperationCompleted Is Nothing) Then
                ' Assigned once; a second call finds the field set and reuses the same delegate.
                Me.fensavo_get_object_parts_listOperationCompleted = AddressOf Me.Onfensavo_get_object_parts_listOperationCompleted
            End If
            ' The array must match the parameters of fensavo_get_object_parts_list in count and
            ' order for the request to serialize correctly.
            Me.InvokeAsync("fensavo_get_object_parts_list", New Object() {company_id, company_key}, Me.fensavo_get_object_parts_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the parts-list request; it runs on the synchronization context
        ''' captured when InvokeAsync was called.
        ''' </summary>
        Private Sub Onfensavo_get_object_parts_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_parts_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error in the event args holds the fault of a failed call, so handlers should
                ' check it before touching the result.
                RaiseEvent fensavo_get_object_parts_listCompleted(Me, New fensavo_get_object_parts_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and operation name carry the suffix _2_6_C as they stand; the server
        ''' dispatches on this exact SOAPAction string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_parts_list_2_6_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_parts_list_2_6_C(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two arguments as fensavo_get_object_parts_list, sent to the _2_6_C operation
            ' and returning its DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_object_parts_list_2_6_C", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_object_parts_list_2_6_C.
        ''' </summary>
        Public Function Beginfensavo_get_object_parts_list_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the _2_6_C request without blocking; asyncState is returned through
            ' IAsyncResult.AsyncState for the callback to use.
            Return Me.BeginInvoke("fensavo_get_object_parts_list_2_6_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the _2_6_C reply if needed and rethrows any error the call produced.
        ''' </summary>
        Public Function Endfensavo_get_object_parts_list_2_6_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing is returned when the response holds no DataSet; other types throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the request with a Nothing userState; the result arrives only through
        ''' fensavo_get_object_parts_list_2_6_CCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_parts_list_2_6_CAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_parts_list_2_6_CAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_parts_list_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Caches the completion delegate on first use so each _2_6_C call reuses it.
            If (Me.fensavo_get_object_parts_list_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_get_object_parts_list_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_object_parts_list_2_6_COperationCompleted
            End If
            ' The operation name string must equal the synchronous method's name exactly, suffix
            ' included, or the base class finds no metadata for it.
            Me.InvokeAsync("fensavo_get_object_parts_list_2_6_C", New Object() {company_id, company_key}, Me.fensavo_get_object_parts_list_2_6_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_object_parts_list_2_6_CCompleted with the outcome, provided a handler
        ''' is attached.
        ''' </summary>
        Private Sub Onfensavo_get_object_parts_list_2_6_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_parts_list_2_6_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is set if the request was aborted, and then no usable result is in
                ' Results.
                RaiseEvent fensavo_get_object_parts_list_2_6_CCompleted(Me, New fensavo_get_object_parts_list_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the _2_6_C operation but a distinct operation name and SOAPAction, ending
        ''' in _2_6_C_2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_parts_list_2_6_C_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_parts_list_2_6_C_2(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Synchronous call; the returned DataSet is whatever the _2_6_C_2 operation sends back
            ' as its first result.
            Dim results() As Object = Me.Invoke("fensavo_get_object_parts_list_2_6_C_2", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_object_parts_list_2_6_C_2.
        ''' </summary>
        Public Function Beginfensavo_get_object_parts_list_2_6_C_2(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order company_id, company_key must match the synchronous method for
            ' serialization.
            Return Me.BeginInvoke("fensavo_get_object_parts_list_2_6_C_2", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use only with the IAsyncResult returned by Beginfensavo_get_object_parts_list_2_6_C_2.
        ''' </summary>
        Public Function Endfensavo_get_object_parts_list_2_6_C_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the DataSet, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState; calls started this way all report UserState as Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_parts_list_2_6_C_2Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_parts_list_2_6_C_2Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_parts_list_2_6_C_2Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Ensures a single completion delegate exists before the asynchronous call is queued.
            If (Me.fensavo_get_object_parts_list_2_6_C_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_object_parts_list_2_6_C_2OperationCompleted = AddressOf Me.Onfensavo_get_object_parts_list_2_6_C_2OperationCompleted
            End If
            ' Queues the _2_6_C_2 request; completion flows to the handler below.
            Me.InvokeAsync("fensavo_get_object_parts_list_2_6_C_2", New Object() {company_id, company_key}, Me.fensavo_get_object_parts_list_2_6_C_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for _2_6_C_2; with no subscriber it does nothing and the reply is
        ''' discarded.
        ''' </summary>
        Private Sub Onfensavo_get_object_parts_list_2_6_C_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_parts_list_2_6_C_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState from the base class are passed into the
                ' typed event args.
                RaiseEvent fensavo_get_object_parts_list_2_6_C_2Completed(Me, New fensavo_get_object_parts_list_2_6_C_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped document/literal call for the _3_0 operation, taking only the two company
        ''' arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_parts_list_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_parts_list_3_0(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the _3_0 reply arrives or an exception is thrown.
            Dim results() As Object = Me.Invoke("fensavo_get_object_parts_list_3_0", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_object_parts_list_3_0.
        ''' </summary>
        Public Function Beginfensavo_get_object_parts_list_3_0(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here is what Endfensavo_get_object_parts_list_3_0 needs to
            ' finish the call.
            Return Me.BeginInvoke("fensavo_get_object_parts_list_3_0", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows a fault from the _3_0 call here rather than in the Begin method.
        ''' </summary>
        Public Function Endfensavo_get_object_parts_list_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Gives Nothing when the response holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that does the work.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_parts_list_3_0Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_parts_list_3_0Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Subscribe to fensavo_get_object_parts_list_3_0Completed before calling.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_parts_list_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' First use creates the delegate; the field then holds it for every later _3_0 call.
            If (Me.fensavo_get_object_parts_list_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_object_parts_list_3_0OperationCompleted = AddressOf Me.Onfensavo_get_object_parts_list_3_0OperationCompleted
            End If
            ' Argument order must match fensavo_get_object_parts_list_3_0, with company_id first.
            Me.InvokeAsync("fensavo_get_object_parts_list_3_0", New Object() {company_id, company_key}, Me.fensavo_get_object_parts_list_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed _3_0 event from the base class's completion arguments.
        ''' </summary>
        Private Sub Onfensavo_get_object_parts_list_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_parts_list_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading the result from these
                ' event args.
                RaiseEvent fensavo_get_object_parts_list_3_0Completed(Me, New fensavo_get_object_parts_list_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes types: part_no is a string, op_number a Boolean and op_no a 32-bit Integer.
        ''' XmlSerializer writes them as text such as "true" or "false" and decimal digits.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_part", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_part(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Boolean, ByVal op_no As Integer) As System.Data.DataSet
            ' Worked example: part_no "P-100", op_number True and op_no 20 give {company_id,
            ' company_key, "P-100", True, 20}, serialized as part_no P-100, op_number true, op_no
            ' 20. op_no can't exceed 2147483647.
            Dim results() As Object = Me.Invoke("fensavo_get_object_part", New Object() {company_id, company_key, part_no, op_number, op_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_part(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Boolean, ByVal op_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five arguments in the same order as the synchronous method; the Boolean and Integer
            ' are boxed into the Object array.
            Return Me.BeginInvoke("fensavo_get_object_part", New Object() {company_id, company_key, part_no, op_number, op_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed and rethrows any failure from the object-part request.
        ''' </summary>
        Public Function Endfensavo_get_object_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing results when the server sends no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all five values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Boolean, ByVal op_no As Integer)
            Me.fensavo_get_object_partAsync(company_id, company_key, part_no, op_number, op_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Boolean, ByVal op_no As Integer, ByVal userState As Object)
            ' Shares one lazily created delegate across all fensavo_get_object_partAsync calls on
            ' this instance.
            If (Me.fensavo_get_object_partOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_partOperationCompleted = AddressOf Me.Onfensavo_get_object_partOperationCompleted
            End If
            ' The array order must match fensavo_get_object_part's parameters, or op_number and
            ' op_no would be sent under the wrong element names.
            Me.InvokeAsync("fensavo_get_object_part", New Object() {company_id, company_key, part_no, op_number, op_no}, Me.fensavo_get_object_partOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the object-part completion into fensavo_get_object_partCompleted when someone is
        ''' subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_object_partOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a caller match each reply to the part request that produced it
                ' when several are pending.
                RaiseEvent fensavo_get_object_partCompleted(Me, New fensavo_get_object_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations here, this one returns a Boolean rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_running_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_running_order(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_check_running_order", New Object() {company_id, company_key, tool_id})
            ' With Option Strict Off, CType turns a missing result (Nothing) into False, so an
            ' empty reply can't be told apart from a genuine False here.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_running_order(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the Boolean check without blocking, sending company_id, company_key and
            ' tool_id in that order.
            Return Me.BeginInvoke("fensavo_check_running_order", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from the matching Beginfensavo_check_running_order call and rethrows
        ''' any error from it.
        ''' </summary>
        Public Function Endfensavo_check_running_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous method, a Nothing result converts to False rather than
            ' throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_check_running_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_check_running_orderAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_running_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' Creates the completion delegate once; later calls reuse it.
            If (Me.fensavo_check_running_orderOperationCompleted Is Nothing) Then
                Me.fensavo_check_running_orderOperationCompleted = AddressOf Me.Onfensavo_check_running_orderOperationCompleted
            End If
            ' The three-element array must match fensavo_check_running_order's parameter order.
            Me.InvokeAsync("fensavo_check_running_order", New Object() {company_id, company_key, tool_id}, Me.fensavo_check_running_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_check_running_orderCompleted only if a handler is attached; otherwise the
        ''' Boolean reply is dropped.
        ''' </summary>
        Private Sub Onfensavo_check_running_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_running_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed into the typed args, so the Boolean is its first
                ' element.
                RaiseEvent fensavo_check_running_orderCompleted(Me, New fensavo_check_running_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-parameter wrapped call identified by tool_id, returning a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_insert", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_insert(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' Blocks for the round trip; the string must match this method's name for the base
            ' class to find its metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_insert", New Object() {company_id, company_key, tool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_tool_insert.
        ''' </summary>
        Public Function Beginfensavo_get_tool_insert(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start for the tool-insert request; the argument order must stay
            ' company_id, company_key, tool_id.
            Return Me.BeginInvoke("fensavo_get_tool_insert", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the request started by Beginfensavo_get_tool_insert, rethrowing any error it
        ''' produced.
        ''' </summary>
        Public Function Endfensavo_get_tool_insert(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing when the response holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState, so UserState is Nothing in the completion event.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_get_tool_insertAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' Lazily caches the delegate that the base class calls when the tool-insert request
            ' completes.
            If (Me.fensavo_get_tool_insertOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_insertOperationCompleted = AddressOf Me.Onfensavo_get_tool_insertOperationCompleted
            End If
            ' Returns at once; completion is reported through fensavo_get_tool_insertCompleted.
            Me.InvokeAsync("fensavo_get_tool_insert", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_tool_insertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that converts the base class's arguments into the typed tool-insert
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_get_tool_insertOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_insertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled, because failures arrive here rather
                ' than as exceptions.
                RaiseEvent fensavo_get_tool_insertCompleted(Me, New fensavo_get_tool_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same three parameters as fensavo_get_tool_insert under a different
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_free_taken_insert", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_free_taken_insert(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' Blocks until the reply arrives; the operation name string must equal the method's
            ' name exactly.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_free_taken_insert", New Object() {company_id, company_key, tool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_get_tool_free_taken_insert.
        ''' </summary>
        Public Function Beginfensavo_get_tool_free_taken_insert(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the request without blocking and returns the IAsyncResult that the End method
            ' needs.
            Return Me.BeginInvoke("fensavo_get_tool_free_taken_insert", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for completion and rethrows any failure from the request.
        ''' </summary>
        Public Function Endfensavo_get_tool_free_taken_insert(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing when no DataSet was returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_free_taken_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_get_tool_free_taken_insertAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_free_taken_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' Creates the completion delegate for this operation on first use and keeps it in the
            ' field.
            If (Me.fensavo_get_tool_free_taken_insertOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_free_taken_insertOperationCompleted = AddressOf Me.Onfensavo_get_tool_free_taken_insertOperationCompleted
            End If
            ' Queues the request; the delegate assigned above receives the completion with the
            ' base class's InvokeCompletedEventArgs.
            Me.InvokeAsync("fensavo_get_tool_free_taken_insert", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_tool_free_taken_insertOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
