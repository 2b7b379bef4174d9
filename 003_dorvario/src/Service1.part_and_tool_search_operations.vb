' Calls eleven remote SOAP operations, each returning a DataSet, using a company id and key plus
' arguments specific to each operation, such as part or department ranges, dates, a machine id or
' a part number. Every operation can be called four ways: a blocking call, a Begin/End pair, and
' two Async overloads whose completion raises a Completed event. Each entry point packs its
' arguments into an object array in signature order and passes it, with the operation name, to the
' inherited SoapHttpClientProtocol methods. Those methods find the named method by reflection and
' build a document/literal wrapped request from its SoapDocumentMethod attribute. The response
' comes back as an object array whose first element is cast to DataSet. The only per-operation
' state here is a completion delegate, created on the first Async call and reused, plus any
' handlers that callers attach to the Completed events.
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
        ''' Invoke reads this attribute through reflection. The first argument becomes the
        ''' SOAPAction header, and the two namespaces qualify the request and response wrapper
        ''' elements. Literal with Wrapped places each parameter, as an element named after it,
        ''' inside one element named after the operation. Renaming a parameter therefore changes the
        ''' XML the server receives, even though callers compile unchanged. start_date and stop_date
        ''' are Date here, so the serializer, not the caller, produces their text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_consumption_tool_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_consumption_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Invoke finds this method from the string and matches the array to its parameters by
            ' position, so the six values must stay in signature order. A SOAP fault returned by
            ' the server is thrown here as a SoapException, and HTTP failures surface as
            ' exceptions from the request.
            Dim results() As Object = Me.Invoke("fensavo_report_consumption_tool_list", New Object() {company_id, company_key, part_from, part_to, start_date, stop_date})
            ' results(0) holds the operation's return value. If the response carries no DataSet,
            ' results(0) is Nothing, and CType returns Nothing instead of throwing, so callers
            ' should test for Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The IAsyncResult is the
        ''' only handle to the call and must later go to Endfensavo_report_consumption_tool_list to
        ''' obtain the DataSet or the error. callback, if given, runs when the response arrives on
        ''' whatever thread completes the request, not on the caller's synchronization context.
        ''' </summary>
        Public Function Beginfensavo_report_consumption_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_consumption_tool_list", New Object() {company_id, company_key, part_from, part_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_consumption_tool_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running, then returns the response array or
            ' rethrows the failure. Errors from a Begin call therefore appear here, not in the
            ' callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so the Completed handler receives Nothing as UserState
        ''' and cannot tell concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_consumption_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_consumption_tool_listAsync(company_id, company_key, part_from, part_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is not sent to the server. It comes back unchanged as UserState in the
        ''' Completed event and is the key CancelAsync uses to find this call. Concurrent calls that
        ''' must be told apart or cancelled each need their own object.
        ''' </summary>
        Public Overloads Sub fensavo_report_consumption_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and cached, so every
            ' later call reuses one instance instead of allocating a new one.
            If (Me.fensavo_report_consumption_tool_listOperationCompleted Is Nothing) Then
                Me.fensavo_report_consumption_tool_listOperationCompleted = AddressOf Me.Onfensavo_report_consumption_tool_listOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context when the call starts. The
            ' completion delegate, and so the Completed event, then runs on that context, such as
            ' a UI thread, or on a pool thread when none exists.
            Me.InvokeAsync("fensavo_report_consumption_tool_list", New Object() {company_id, company_key, part_from, part_to, start_date, stop_date}, Me.fensavo_report_consumption_tool_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback shared by both Async overloads of this operation. arg is the
        ''' InvokeCompletedEventArgs built by the base class; it is typed Object only because the
        ''' callback delegate takes Object.
        ''' </summary>
        Private Sub Onfensavo_report_consumption_tool_listOperationCompleted(ByVal arg As Object)
            ' VB gives Not lower precedence than Is, so this tests that a handler is attached.
            ' With no handler, the finished call is dropped, error included, and no event args are
            ' built.
            If (Not (Me.fensavo_report_consumption_tool_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received, so the event
                ' also fires for failed and cancelled calls. A handler must check Error and
                ' Cancelled before reading the result.
                RaiseEvent fensavo_report_consumption_tool_listCompleted(Me, New fensavo_report_consumption_tool_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same six values as fensavo_report_consumption_tool_list, but
        ''' the dates are String rather than Date. They are sent exactly as given, with no
        ''' formatting, checking or time-zone handling in this class. Their format is therefore
        ''' wholly the caller's contract with the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_consumption_tool_list_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_consumption_tool_list_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' The string must stay fensavo_report_consumption_tool_list_15_2_15. If it named the
            ' Date-based method instead, reflection would pick the wrong parameter types.
            Dim results() As Object = Me.Invoke("fensavo_report_consumption_tool_list_15_2_15", New Object() {company_id, company_key, part_from, part_to, start_date, stop_date})
            ' results(0) is the DataSet from the response, or Nothing when the response holds
            ' none; a missing result gives Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for the String-dated variant. Its IAsyncResult belongs to this
        ''' operation and must be finished with Endfensavo_report_consumption_tool_list_15_2_15.
        ''' </summary>
        Public Function Beginfensavo_report_consumption_tool_list_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_consumption_tool_list_15_2_15", New Object() {company_id, company_key, part_from, part_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_consumption_tool_list_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the response if needed and rethrows any fault the request ended with.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing; the six strings go out in the same order as in the
        ''' synchronous method.
        ''' </summary>
        Public Overloads Sub fensavo_report_consumption_tool_list_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_consumption_tool_list_15_2_15Async(company_id, company_key, part_from, part_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the request like the Date-based Async overload, but the cached delegate and the
        ''' raised event belong to this variant only. A handler on
        ''' fensavo_report_consumption_tool_listCompleted never sees these results.
        ''' </summary>
        Public Overloads Sub fensavo_report_consumption_tool_list_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The first call stores this variant's delegate, and every later call of this overload
            ' reuses it.
            If (Me.fensavo_report_consumption_tool_list_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_consumption_tool_list_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_consumption_tool_list_15_2_15OperationCompleted
            End If
            ' The operation-name string selects the method whose attribute and String-typed
            ' parameters build the request, so it must match this method and not the Date-based
            ' one.
            Me.InvokeAsync("fensavo_report_consumption_tool_list_15_2_15", New Object() {company_id, company_key, part_from, part_to, start_date, stop_date}, Me.fensavo_report_consumption_tool_list_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync and turns the generic completion args into
        ''' this variant's Completed event.
        ''' </summary>
        Private Sub Onfensavo_report_consumption_tool_list_15_2_15OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed call, including any error it carried, is
            ' discarded without notice.
            If (Not (Me.fensavo_report_consumption_tool_list_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the whole response array, with the DataSet at index 0, as in the
                ' synchronous call.
                RaiseEvent fensavo_report_consumption_tool_list_15_2_15Completed(Me, New fensavo_report_consumption_tool_list_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eight parameters, the third an Integer named choice; under literal wrapping each
        ''' becomes a child element named after it, in this order. The dates are Strings, so their
        ''' format is agreed with the server outside this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_setup_per_week", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_follow_up_setup_per_week(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal from_dep As String, ByVal to_dep As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' The array order must match the signature exactly: {company_id, company_key, choice,
            ' from_dep, to_dep, start_date, stop_date, username}. choice is boxed as Integer and
            ' written as an int element. Swapping from_dep with to_dep, or start_date with
            ' stop_date, would still compile and serialize because each pair shares a type, but
            ' the server would receive the range reversed.
            Dim results() As Object = Me.Invoke("fensavo_report_follow_up_setup_per_week", New Object() {company_id, company_key, choice, from_dep, to_dep, start_date, stop_date, username})
            ' Returns the report DataSet, or Nothing when the response has no result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the same eight values plus callback and asyncState. asyncState is never sent to
        ''' the server; it travels in the IAsyncResult so the callback can read it back through
        ''' AsyncState.
        ''' </summary>
        Public Function Beginfensavo_report_follow_up_setup_per_week(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal from_dep As String, ByVal to_dep As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_follow_up_setup_per_week", New Object() {company_id, company_key, choice, from_dep, to_dep, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_follow_up_setup_per_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes the pending call: it returns at once if the response is in, otherwise
            ' waits, and throws any exception the request ended with.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the nine-argument overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_setup_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal from_dep As String, ByVal to_dep As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            Me.fensavo_report_follow_up_setup_per_weekAsync(company_id, company_key, choice, from_dep, to_dep, start_date, stop_date, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request through the event-based pattern. The DataSet reaches the caller only
        ''' through fensavo_report_follow_up_setup_per_weekCompleted, so a handler must be attached
        ''' before the call completes.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_setup_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal from_dep As String, ByVal to_dep As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' The lazy assignment runs once per instance; the delegate then stays bound to this
            ' operation's completion method.
            If (Me.fensavo_report_follow_up_setup_per_weekOperationCompleted Is Nothing) Then
                Me.fensavo_report_follow_up_setup_per_weekOperationCompleted = AddressOf Me.Onfensavo_report_follow_up_setup_per_weekOperationCompleted
            End If
            ' Sends the same eight-element array as the synchronous call. This operation's own
            ' cached delegate routes completion to the handler below, not to another operation's
            ' handler.
            Me.InvokeAsync("fensavo_report_follow_up_setup_per_week", New Object() {company_id, company_key, choice, from_dep, to_dep, start_date, stop_date, username}, Me.fensavo_report_follow_up_setup_per_weekOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_follow_up_setup_per_weekOperationCompleted(ByVal arg As Object)
            ' When nobody listens, the completed call is ignored, error included; an Async failure
            ' of this operation surfaces nowhere else.
            If (Not (Me.fensavo_report_follow_up_setup_per_weekCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args wrap the raw completion data; UserState is the object the caller
                ' passed to the Async overload, or Nothing from the shorter one.
                RaiseEvent fensavo_report_follow_up_setup_per_weekCompleted(Me, New fensavo_report_follow_up_setup_per_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter operation: only company_id and company_key are sent, so the request
        ''' carries no filter argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_search_part_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_search_part_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Builds a two-element array. With Wrapped style, the request body is one operation
            ' element containing company_id and company_key children, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_search_part_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; its IAsyncResult must be paired with
        ''' Endfensavo_get_search_part_list.
        ''' </summary>
        Public Function Beginfensavo_get_search_part_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_search_part_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_search_part_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the list arrives and rethrows any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state, so completions of several concurrent part searches look
        ''' identical.
        ''' </summary>
        Public Overloads Sub fensavo_get_search_part_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_search_part_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back in the Completed event, so a caller that starts several searches at
        ''' once can match each DataSet to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_search_part_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The cached delegate is created on first use; later calls skip this assignment.
            If (Me.fensavo_get_search_part_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_search_part_listOperationCompleted = AddressOf Me.Onfensavo_get_search_part_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_search_part_list", New Object() {company_id, company_key}, Me.fensavo_get_search_part_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_search_part_listOperationCompleted(ByVal arg As Object)
            ' No handler attached means the result and any error are discarded.
            If (Not (Me.fensavo_get_search_part_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data through to fensavo_get_search_part_listCompleted
                ' without inspecting it.
                RaiseEvent fensavo_get_search_part_listCompleted(Me, New fensavo_get_search_part_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has the same shape as fensavo_get_search_part_list and differs only in
        ''' the action and the operation name. Swapping the two names in either the attribute or the
        ''' Invoke string would return tools where parts were expected, with no error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_search_tool_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_search_tool_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array matches the part-list call exactly, so this string alone decides which
            ' method's attribute, and therefore which server operation, the request uses.
            Dim results() As Object = Me.Invoke("fensavo_get_search_tool_list", New Object() {company_id, company_key})
            ' Returns the tool DataSet, or Nothing when the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the tool-list request without blocking. Only Endfensavo_get_search_tool_list
        ''' should complete the IAsyncResult it returns.
        ''' </summary>
        Public Function Beginfensavo_get_search_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_search_tool_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_search_tool_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the request, so Begin callers see errors only when they call
            ' this method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends a null userState through to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_search_tool_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_search_tool_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the tool-list request in the background. The response arrives through
        ''' fensavo_get_search_tool_listCompleted, which is separate from the part-list event.
        ''' </summary>
        Public Overloads Sub fensavo_get_search_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Each operation keeps its own cached delegate, so part and tool completions are never
            ' routed to each other's handlers.
            If (Me.fensavo_get_search_tool_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_search_tool_listOperationCompleted = AddressOf Me.Onfensavo_get_search_tool_listOperationCompleted
            End If
            ' The operation name here must match the synchronous method, for the same reason as in
            ' the Invoke call above.
            Me.InvokeAsync("fensavo_get_search_tool_list", New Object() {company_id, company_key}, Me.fensavo_get_search_tool_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_search_tool_listOperationCompleted(ByVal arg As Object)
            ' Skips building args when no handler listens; the finished call is then lost, along
            ' with any error.
            If (Not (Me.fensavo_get_search_tool_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state in the order the args
                ' constructor takes them.
                RaiseEvent fensavo_get_search_tool_listCompleted(Me, New fensavo_get_search_tool_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters: the company pair plus machine_id. machine_id is a String with no
        ''' checking or trimming here, so the server receives it as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_order_parts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_order_parts(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The array is {company_id, company_key, machine_id}; machine_id must stay third to
            ' match its position in the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_running_order_parts", New Object() {company_id, company_key, machine_id})
            ' Returns the running-order DataSet, or Nothing when the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same three values plus callback and asyncState; returns immediately with the handle for
        ''' Endfensavo_get_running_order_parts.
        ''' </summary>
        Public Function Beginfensavo_get_running_order_parts(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_order_parts", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_running_order_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any SOAP or transport error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing; use the next overload to track several machines' calls
        ''' at once.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_order_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_running_order_partsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a distinct userState, such as the machine_id, lets the handler tell which
        ''' machine a returned DataSet belongs to.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_order_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates this operation's completion delegate once and then reuses it.
            If (Me.fensavo_get_running_order_partsOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_order_partsOperationCompleted = AddressOf Me.Onfensavo_get_running_order_partsOperationCompleted
            End If
            ' Completion is routed through this operation's cached delegate to the handler below.
            Me.InvokeAsync("fensavo_get_running_order_parts", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_order_partsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_order_partsOperationCompleted(ByVal arg As Object)
            ' A completion with no attached handler is dropped silently.
            If (Not (Me.fensavo_get_running_order_partsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the raw completion data and must check Error and Cancelled first.
                RaiseEvent fensavo_get_running_order_partsCompleted(Me, New fensavo_get_running_order_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_part_info and its four variants share one signature and one return type.
        ''' They differ only in the action and operation name, so calling the wrong variant reaches
        ''' a different server operation with no compile-time or serialization error. Their DataSets
        ''' need not have the same tables or columns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_info(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' part_no is sent as a String exactly as given. Nothing here converts or trims it, so
            ' leading zeros and spaces are kept.
            Dim results() As Object = Me.Invoke("fensavo_get_part_info", New Object() {company_id, company_key, part_no})
            ' Returns the part DataSet, or Nothing when the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; complete it with Endfensavo_get_part_info, not with the end method
        ''' of one of the variants.
        ''' </summary>
        Public Function Beginfensavo_get_part_info(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_info", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_part_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the response is in and throws if the call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_part_infoAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request in the background; the result arrives through
        ''' fensavo_get_part_infoCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' The delegate is created on the first Async call of this variant and reused
            ' afterwards.
            If (Me.fensavo_get_part_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_infoOperationCompleted = AddressOf Me.Onfensavo_get_part_infoOperationCompleted
            End If
            ' Uses the same array as the synchronous call and this variant's own delegate, so
            ' completions never cross to another variant's event.
            Me.InvokeAsync("fensavo_get_part_info", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_infoOperationCompleted(ByVal arg As Object)
            ' With no handler, the completion, error included, is discarded.
            If (Not (Me.fensavo_get_part_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw completion data to this variant's event.
                RaiseEvent fensavo_get_part_infoCompleted(Me, New fensavo_get_part_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same three parameters as fensavo_get_part_info. The attribute
        ''' action, the Invoke string and the method name must all read fensavo_get_part_info_new
        ''' for the call to reach this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_new", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_info_new(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' The array is identical to fensavo_get_part_info's; only this string changes which
            ' method's attribute builds the request.
            Dim results() As Object = Me.Invoke("fensavo_get_part_info_new", New Object() {company_id, company_key, part_no})
            ' Returns the DataSet, or Nothing when the response lacks one.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Its IAsyncResult must be finished with Endfensavo_get_part_info_new.
        ''' </summary>
        Public Function Beginfensavo_get_part_info_new(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_info_new", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_part_info_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the call and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_part_info_newAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports completion only through fensavo_get_part_info_newCompleted, so a handler must be
        ''' attached first.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' The cached delegate for this variant is set once and then reused.
            If (Me.fensavo_get_part_info_newOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_info_newOperationCompleted = AddressOf Me.Onfensavo_get_part_info_newOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_part_info_new", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_info_newOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_info_newOperationCompleted(ByVal arg As Object)
            ' Drops the completion when no handler is attached.
            If (Not (Me.fensavo_get_part_info_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_info_newCompleted(Me, New fensavo_get_part_info_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same three parameters as fensavo_get_part_info. The attribute,
        ''' the Invoke strings and the method name must all carry the suffix _2_3 together, or the
        ''' request goes to another operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_2_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_info_2_3(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' Same three-element array as the other part-info calls; the string selects the _2_3
            ' operation.
            Dim results() As Object = Me.Invoke("fensavo_get_part_info_2_3", New Object() {company_id, company_key, part_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; pair it with Endfensavo_get_part_info_2_3.
        ''' </summary>
        Public Function Beginfensavo_get_part_info_2_3(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_info_2_3", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_part_info_2_3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error raised during the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_part_info_2_3Async(company_id, company_key, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is reported through fensavo_get_part_info_2_3Completed, with userState
        ''' returned unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' This variant's completion delegate is created on first use only.
            If (Me.fensavo_get_part_info_2_3OperationCompleted Is Nothing) Then
                Me.fensavo_get_part_info_2_3OperationCompleted = AddressOf Me.Onfensavo_get_part_info_2_3OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_part_info_2_3", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_info_2_3OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_info_2_3OperationCompleted(ByVal arg As Object)
            ' An unheard completion is dropped, error included.
            If (Not (Me.fensavo_get_part_info_2_3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_info_2_3Completed(Me, New fensavo_get_part_info_2_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same three parameters as fensavo_get_part_info. The suffix
        ''' _2_4_I must be kept exactly as written, including its case, in the attribute, the Invoke
        ''' strings and the method name, because both the SOAPAction and the element name compare it
        ''' exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_2_4_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_info_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' Same array shape as the other part-info calls; this string, matched to the method
            ' name, selects the _2_4_I operation.
            Dim results() As Object = Me.Invoke("fensavo_get_part_info_2_4_I", New Object() {company_id, company_key, part_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pair the returned handle with Endfensavo_get_part_info_2_4_I.
        ''' </summary>
        Public Function Beginfensavo_get_part_info_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_info_2_4_I", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_part_info_2_4_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and throws any failure from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_part_info_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_part_info_2_4_IAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is raised as fensavo_get_part_info_2_4_ICompleted on the context captured
        ''' when the call starts.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            If (Me.fensavo_get_part_info_2_4_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_info_2_4_IOperationCompleted = AddressOf Me.Onfensavo_get_part_info_2_4_IOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_part_info_2_4_I", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_info_2_4_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_info_2_4_IOperationCompleted(ByVal arg As Object)
            ' No handler means the result and any error are discarded.
            If (Not (Me.fensavo_get_part_info_2_4_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_info_2_4_ICompleted(Me, New fensavo_get_part_info_2_4_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same three parameters as fensavo_get_part_info. As with the
        ''' other variants, the suffix _2_6_B must match across the attribute, the Invoke strings
        ''' and the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_info_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' Same three-element array; this string selects the _2_6_B operation.
            Dim results() As Object = Me.Invoke("fensavo_get_part_info_2_6_B", New Object() {company_id, company_key, part_no})
            ' Returns the DataSet, or Nothing when the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; finish it with Endfensavo_get_part_info_2_6_B.
        ''' </summary>
        Public Function Beginfensavo_get_part_info_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_info_2_6_B", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_part_info_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the request once the call has finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_part_info_2_6_BAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result reaches callers only through fensavo_get_part_info_2_6_BCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            If (Me.fensavo_get_part_info_2_6_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_info_2_6_BOperationCompleted = AddressOf Me.Onfensavo_get_part_info_2_6_BOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_part_info_2_6_B", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_info_2_6_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_info_2_6_BOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is dropped.
            If (Not (Me.fensavo_get_part_info_2_6_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation flag and user state to this variant's event
                ' unchanged.
                RaiseEvent fensavo_get_part_info_2_6_BCompleted(Me, New fensavo_get_part_info_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
