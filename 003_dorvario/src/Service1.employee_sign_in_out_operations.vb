' Client-side proxy calls for one SOAP web service, with remote operations for signing employees
' in and out at machines, listing who is signed in at a machine, reading and updating
' running-order quantities by card number, and reporting batch units. Each operation is exposed in
' up to three calling styles over one wire contract. The first is a blocking call through Invoke,
' the second a Begin/End pair over BeginInvoke and EndInvoke, and the third an event-based pair of
' Async overloads over InvokeAsync. In the event-based style, a delegate field per operation is
' created lazily and handed to InvokeAsync. A private handler later repackages the
' InvokeCompletedEventArgs into that operation's own Completed event. The string passed as the
' operation name must match a method of this class carrying a SoapDocumentMethodAttribute, and the
' argument array must follow that method's parameter order, because the base class serializes each
' slot into the parameter element at the same position.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Event-based entry point: the four strings travel as request parameter elements in exactly
    ''' this order, and userState is returned untouched in the Completed event so a caller can match
    ''' results to concurrent calls. The method returns at once, and the outcome is delivered only
    ''' through the Completed event, never as a return value or a thrown exception.
    ''' </summary>
    Public Overloads Sub fensavo_sign_in_employee_at_machine_16_1_57Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is built on first use and cached in the field, so every later call reuses
        ' the same SendOrPostCallback instead of creating a new one.
        If (Me.fensavo_sign_in_employee_at_machine_16_1_57OperationCompleted Is Nothing) Then
            Me.fensavo_sign_in_employee_at_machine_16_1_57OperationCompleted = AddressOf Me.Onfensavo_sign_in_employee_at_machine_16_1_57OperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context at this point, so a call
        ' started on a UI thread has its completion handler run back on that thread.
        Me.InvokeAsync("fensavo_sign_in_employee_at_machine_16_1_57", New Object() {company_id, company_key, employee_id, machine_id}, Me.fensavo_sign_in_employee_at_machine_16_1_57OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when InvokeAsync finishes; arg is the InvokeCompletedEventArgs the base class built for
    ''' this call, so the CType below relies on that pairing.
    ''' </summary>
    Private Sub Onfensavo_sign_in_employee_at_machine_16_1_57OperationCompleted(ByVal arg As Object)
        ' CompletedEvent is the hidden backing field Visual Basic generates for the Completed
        ' event; it is Nothing when no handler is attached, and then the result, including any
        ' error, is discarded without notice.
        If (Not (Me.fensavo_sign_in_employee_at_machine_16_1_57CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a failed call
            ' still raises the event, with Error set, instead of throwing on a background thread.
            RaiseEvent fensavo_sign_in_employee_at_machine_16_1_57Completed(Me, New fensavo_sign_in_employee_at_machine_16_1_57CompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The first attribute argument becomes the SOAPAction header the server dispatches on. Wrapped
    ''' literal style puts the parameters inside one element named after this method in the request
    ''' namespace, so renaming the method or any parameter changes the XML that is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sign_in_employee_at_machine_16_1_110", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_sign_in_employee_at_machine_16_1_110(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String) As String
        ' Invoke blocks the calling thread until the response arrives; a SOAP fault from the
        ' server surfaces here as a SoapException, and network failures surface as a WebException.
        Dim results() As Object = Me.Invoke("fensavo_sign_in_employee_at_machine_16_1_110", New Object() {company_id, company_key, employee_id, machine_id})
        ' Slot 0 holds the deserialized return element; if the server returns it as nil, the CType
        ' yields Nothing rather than an empty string.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin half of the IAsyncResult pattern: it returns immediately, and asyncState comes back
    ''' through IAsyncResult.AsyncState for the callback to use.
    ''' </summary>
    Public Function Beginfensavo_sign_in_employee_at_machine_16_1_110(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match the synchronous method's parameter order exactly, because
        ' both calls share the same SOAP attribute and element names.
        Return Me.BeginInvoke("fensavo_sign_in_employee_at_machine_16_1_110", New Object() {company_id, company_key, employee_id, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Expects the IAsyncResult returned by the matching Begin call; EndInvoke waits if the request
    ''' is still running and rethrows any fault or transport error at this point.
    ''' </summary>
    Public Function Endfensavo_sign_in_employee_at_machine_16_1_110(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot-0 extraction as the blocking call, so both styles return identical values for
        ' the same response.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so completions started this way
    ''' cannot be told apart by their state object.
    ''' </summary>
    Public Overloads Sub fensavo_sign_in_employee_at_machine_16_1_110Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String)
        Me.fensavo_sign_in_employee_at_machine_16_1_110Async(company_id, company_key, employee_id, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' CancelAsync on the base class matches outstanding calls by this userState object, so only
    ''' calls started with a non-Nothing state can be cancelled individually.
    ''' </summary>
    Public Overloads Sub fensavo_sign_in_employee_at_machine_16_1_110Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_sign_in_employee_at_machine_16_1_110OperationCompleted Is Nothing) Then
            ' Lazy creation means the private handler below is the only completion target this
            ' operation ever uses.
            Me.fensavo_sign_in_employee_at_machine_16_1_110OperationCompleted = AddressOf Me.Onfensavo_sign_in_employee_at_machine_16_1_110OperationCompleted
        End If
        ' The array built here mirrors the synchronous call's parameters one-for-one; a mismatch
        ' in count or order would send values under the wrong element names.
        Me.InvokeAsync("fensavo_sign_in_employee_at_machine_16_1_110", New Object() {company_id, company_key, employee_id, machine_id}, Me.fensavo_sign_in_employee_at_machine_16_1_110OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_sign_in_employee_at_machine_16_1_110OperationCompleted(ByVal arg As Object)
        ' Without a subscriber to the Completed event, this operation's returned string and any
        ' exception are thrown away.
        If (Not (Me.fensavo_sign_in_employee_at_machine_16_1_110CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the returned string through the custom event-args type, which receives
            ' the whole Results array and not just slot 0.
            RaiseEvent fensavo_sign_in_employee_at_machine_16_1_110Completed(Me, New fensavo_sign_in_employee_at_machine_16_1_110CompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same four-string request shape as the sign-in calls, but a different SOAPAction and
    ''' wrapper element, so the server treats it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sign_out_employee_at_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_sign_out_employee_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String) As String
        ' For example, company "C1", key "K1", employee "E7" and machine "M3" are sent as four
        ' child elements in that order inside the wrapper.
        Dim results() As Object = Me.Invoke("fensavo_sign_out_employee_at_machine", New Object() {company_id, company_key, employee_id, machine_id})
        ' Whatever text the server returns is handed back unchanged; this method does not inspect
        ' it.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Any exception from the request is held until the End call instead of being thrown from this
    ''' Begin call.
    ''' </summary>
    Public Function Beginfensavo_sign_out_employee_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_sign_out_employee_at_machine", New Object() {company_id, company_key, employee_id, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Calling End a second time for the same IAsyncResult is not supported by the base class, so
    ''' each Begin should be paired with exactly one End.
    ''' </summary>
    Public Function Endfensavo_sign_out_employee_at_machine(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Delegates to the five-argument overload so that both Async entry points share the same
    ''' cached completion delegate.
    ''' </summary>
    Public Overloads Sub fensavo_sign_out_employee_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String)
        Me.fensavo_sign_out_employee_at_machineAsync(company_id, company_key, employee_id, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_sign_out_employee_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal userState As Object)
        ' The check keeps one delegate instance for the lifetime of this proxy object, shared
        ' across all concurrent calls of this operation.
        If (Me.fensavo_sign_out_employee_at_machineOperationCompleted Is Nothing) Then
            Me.fensavo_sign_out_employee_at_machineOperationCompleted = AddressOf Me.Onfensavo_sign_out_employee_at_machineOperationCompleted
        End If
        ' The request goes out on a background operation tracked by the base class until the
        ' completion handler runs.
        Me.InvokeAsync("fensavo_sign_out_employee_at_machine", New Object() {company_id, company_key, employee_id, machine_id}, Me.fensavo_sign_out_employee_at_machineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_sign_out_employee_at_machineOperationCompleted(ByVal arg As Object)
        ' The event is raised on the context captured when the call started, so handlers that
        ' touch UI controls need no extra marshalling when the call began on the UI thread.
        If (Not (Me.fensavo_sign_out_employee_at_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was cancelled through CancelAsync with its
            ' userState.
            RaiseEvent fensavo_sign_out_employee_at_machineCompleted(Me, New fensavo_sign_out_employee_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Extends the sign-out request with a fifth parameter, strLogg_message, which is serialized as
    ''' its own element after machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sign_out_employee_at_machine_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_sign_out_employee_at_machine_3_0(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal strLogg_message As String) As String
        ' The fifth array slot carries strLogg_message; leaving it out of the array while keeping
        ' it in the signature would break the positional mapping to the method's parameters.
        Dim results() As Object = Me.Invoke("fensavo_sign_out_employee_at_machine_3_0", New Object() {company_id, company_key, employee_id, machine_id, strLogg_message})
        ' The return value is read exactly as in the four-parameter sign-out call.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The Begin signature puts callback and asyncState after all five request parameters, and only
    ''' the first five values go into the request array.
    ''' </summary>
    Public Function Beginfensavo_sign_out_employee_at_machine_3_0(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal strLogg_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_sign_out_employee_at_machine_3_0", New Object() {company_id, company_key, employee_id, machine_id, strLogg_message}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Same End pattern: waits if needed, rethrows errors, and returns the string in slot 0.
    ''' </summary>
    Public Function Endfensavo_sign_out_employee_at_machine_3_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Passing Nothing as userState still works, but such calls can only be told apart by the order
    ''' in which their Completed events fire.
    ''' </summary>
    Public Overloads Sub fensavo_sign_out_employee_at_machine_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal strLogg_message As String)
        Me.fensavo_sign_out_employee_at_machine_3_0Async(company_id, company_key, employee_id, machine_id, strLogg_message, Nothing)
    End Sub

    ''' <summary>
    ''' The log message travels in the same position in the array as in the synchronous call, just
    ''' before userState, which is never sent to the server.
    ''' </summary>
    Public Overloads Sub fensavo_sign_out_employee_at_machine_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal strLogg_message As String, ByVal userState As Object)
        If (Me.fensavo_sign_out_employee_at_machine_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_sign_out_employee_at_machine_3_0OperationCompleted = AddressOf Me.Onfensavo_sign_out_employee_at_machine_3_0OperationCompleted
        End If
        ' userState stays on the client; only the five values in the array are serialized into the
        ' request.
        Me.InvokeAsync("fensavo_sign_out_employee_at_machine_3_0", New Object() {company_id, company_key, employee_id, machine_id, strLogg_message}, Me.fensavo_sign_out_employee_at_machine_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_sign_out_employee_at_machine_3_0OperationCompleted(ByVal arg As Object)
        ' The check and the raise read the same backing field, and a handler attached after the
        ' call started still receives the result, because the check happens at completion time.
        If (Not (Me.fensavo_sign_out_employee_at_machine_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args type wraps the Results array, so the returned string is available to
            ' handlers only through that type.
            RaiseEvent fensavo_sign_out_employee_at_machine_3_0Completed(Me, New fensavo_sign_out_employee_at_machine_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Identifies the employee by employee_name instead of employee_id, so the request element is
    ''' named employee_name while every other element matches the id-based sign-out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sign_out_employee_at_machine_by_name", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_sign_out_employee_at_machine_by_name(ByVal company_id As String, ByVal company_key As String, ByVal employee_name As String, ByVal machine_id As String) As String
        ' The second slot is the name, not an id; because the element name is fixed by the
        ' parameter name, passing an id here would still be sent as employee_name.
        Dim results() As Object = Me.Invoke("fensavo_sign_out_employee_at_machine_by_name", New Object() {company_id, company_key, employee_name, machine_id})
        ' The response is read the same way as in the id-based variant, and this method does not
        ' check the text it returns.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The request array is built in the same order as the synchronous call, with the name in the
    ''' third slot.
    ''' </summary>
    Public Function Beginfensavo_sign_out_employee_at_machine_by_name(ByVal company_id As String, ByVal company_key As String, ByVal employee_name As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_sign_out_employee_at_machine_by_name", New Object() {company_id, company_key, employee_name, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the response string, or rethrows the fault or transport error raised during the
    ''' call.
    ''' </summary>
    Public Function Endfensavo_sign_out_employee_at_machine_by_name(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the userState overload with Nothing, so that overload is the only place the
    ''' request array for this operation is built in event-based style.
    ''' </summary>
    Public Overloads Sub fensavo_sign_out_employee_at_machine_by_nameAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_name As String, ByVal machine_id As String)
        Me.fensavo_sign_out_employee_at_machine_by_nameAsync(company_id, company_key, employee_name, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_sign_out_employee_at_machine_by_nameAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_name As String, ByVal machine_id As String, ByVal userState As Object)
        ' The cached delegate points at the handler below, which raises the by-name Completed
        ' event.
        If (Me.fensavo_sign_out_employee_at_machine_by_nameOperationCompleted Is Nothing) Then
            Me.fensavo_sign_out_employee_at_machine_by_nameOperationCompleted = AddressOf Me.Onfensavo_sign_out_employee_at_machine_by_nameOperationCompleted
        End If
        ' Element names come from the parameters of the synchronous method, so keep both
        ' signatures aligned if either changes.
        Me.InvokeAsync("fensavo_sign_out_employee_at_machine_by_name", New Object() {company_id, company_key, employee_name, machine_id}, Me.fensavo_sign_out_employee_at_machine_by_nameOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_sign_out_employee_at_machine_by_nameOperationCompleted(ByVal arg As Object)
        ' Only raised when a handler is attached; otherwise the completion is ignored.
        If (Not (Me.fensavo_sign_out_employee_at_machine_by_nameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome to subscribers along with the caller's userState.
            RaiseEvent fensavo_sign_out_employee_at_machine_by_nameCompleted(Me, New fensavo_sign_out_employee_at_machine_by_nameCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only company_id, company_key and machine_id, with no employee parameter, and returns a
    ''' DataSet instead of a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_signed_in_at_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_signed_in_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The three values map to three request elements; the response element carries the
        ' serialized DataSet, schema plus data, which the base class rebuilds.
        Dim results() As Object = Me.Invoke("fensavo_get_signed_in_at_machine", New Object() {company_id, company_key, machine_id})
        ' The result is a fresh DataSet on each call; its tables and columns depend entirely on
        ' the server's response, so callers should check Tables before indexing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin call for the DataSet query follows the same pattern as the string-returning
    ''' operations, with only three request values.
    ''' </summary>
    Public Function Beginfensavo_get_signed_in_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_signed_in_at_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' The cast matches the synchronous method, so both styles give the same DataSet shape for the
    ''' same response.
    ''' </summary>
    Public Overloads Function Endfensavo_get_signed_in_at_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Calls started this way report completion with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_signed_in_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_signed_in_at_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_signed_in_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Lazily binds the handler that turns the raw completion into the DataSet-specific
        ' Completed event.
        If (Me.fensavo_get_signed_in_at_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_signed_in_at_machineOperationCompleted = AddressOf Me.Onfensavo_get_signed_in_at_machineOperationCompleted
        End If
        ' Only the three request values are serialized; userState stays on the client.
        Me.InvokeAsync("fensavo_get_signed_in_at_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_signed_in_at_machineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_signed_in_at_machineOperationCompleted(ByVal arg As Object)
        ' No subscriber means the returned DataSet is never delivered to any caller code.
        If (Not (Me.fensavo_get_signed_in_at_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args type receives the raw Results array, from which it exposes the
            ' DataSet.
            RaiseEvent fensavo_get_signed_in_at_machineCompleted(Me, New fensavo_get_signed_in_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Keyed by card_no rather than machine or employee, and returns a DataSet describing running
    ''' orders for that card.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_Monitor_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_orders_Monitor_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' The array order is company_id, company_key, card_no, matching the parameter order that
        ' decides the element names.
        Dim results() As Object = Me.Invoke("fensavo_get_running_orders_Monitor_info", New Object() {company_id, company_key, card_no})
        ' Nothing comes back if the server returns a nil result element; otherwise the DataSet
        ' built from the response.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same three-value request as the synchronous call, run without blocking.
    ''' </summary>
    Public Function Beginfensavo_get_running_orders_Monitor_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_orders_Monitor_info", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any error from the call and returns the DataSet from slot 0.
    ''' </summary>
    Public Overloads Function Endfensavo_get_running_orders_Monitor_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState to the overload that owns the cached delegate.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_orders_Monitor_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_running_orders_Monitor_infoAsync(company_id, company_key, card_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_running_orders_Monitor_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' The delegate field is shared by both Async overloads of this operation.
        If (Me.fensavo_get_running_orders_Monitor_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_running_orders_Monitor_infoOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_Monitor_infoOperationCompleted
        End If
        ' The card_no value is sent as the third element, exactly as in the blocking call.
        Me.InvokeAsync("fensavo_get_running_orders_Monitor_info", New Object() {company_id, company_key, card_no}, Me.fensavo_get_running_orders_Monitor_infoOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_running_orders_Monitor_infoOperationCompleted(ByVal arg As Object)
        ' The check runs on the captured context when the response is handled.
        If (Not (Me.fensavo_get_running_orders_Monitor_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the DataSet result, any error and the cancellation flag
            ' together.
            RaiseEvent fensavo_get_running_orders_Monitor_infoCompleted(Me, New fensavo_get_running_orders_Monitor_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends three Double quantities between the credentials and card_no, and returns a DataSet
    ''' rather than a status string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_orders_with_Monitor_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_running_orders_with_Monitor_info(ByVal company_id As String, ByVal company_key As String, ByVal planned_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String) As System.Data.DataSet
        ' Values map by position: for planned 100, produced 95 and scrap 5, the array is
        ' {company_id, company_key, 100.0, 95.0, 5.0, card_no}; swapping produced and scrap in the
        ' array would send 5 as produced_op_qty. Doubles are written as xs:double text by the XML
        ' serializer.
        Dim results() As Object = Me.Invoke("fensavo_update_running_orders_with_Monitor_info", New Object() {company_id, company_key, planned_op_qty, produced_op_qty, scrap_op_qty, card_no})
        ' The DataSet returned here comes from this update call's response, so callers do not need
        ' a separate query call to read the result.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin call takes the same six request values in the same order, followed by callback and
    ''' asyncState.
    ''' </summary>
    Public Function Beginfensavo_update_running_orders_with_Monitor_info(ByVal company_id As String, ByVal company_key As String, ByVal planned_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keep the three quantity slots in the same order as in the synchronous call; all three
        ' are Double, so the compiler cannot catch a swap.
        Return Me.BeginInvoke("fensavo_update_running_orders_with_Monitor_info", New Object() {company_id, company_key, planned_op_qty, produced_op_qty, scrap_op_qty, card_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for completion if needed and returns the DataSet from slot 0, or rethrows the error.
    ''' </summary>
    Public Overloads Function Endfensavo_update_running_orders_with_Monitor_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState, so the quantities and card_no pass through unchanged.
    ''' </summary>
    Public Overloads Sub fensavo_update_running_orders_with_Monitor_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal planned_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String)
        Me.fensavo_update_running_orders_with_Monitor_infoAsync(company_id, company_key, planned_op_qty, produced_op_qty, scrap_op_qty, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' userState is appended after the six request values and is not sent to the server.
    ''' </summary>
    Public Overloads Sub fensavo_update_running_orders_with_Monitor_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal planned_op_qty As Double, ByVal produced_op_qty As Double, ByVal scrap_op_qty As Double, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_update_running_orders_with_Monitor_infoOperationCompleted Is Nothing) Then
            ' Lazily binds the handler for this update operation's Completed event.
            Me.fensavo_update_running_orders_with_Monitor_infoOperationCompleted = AddressOf Me.Onfensavo_update_running_orders_with_Monitor_infoOperationCompleted
        End If
        ' The array repeats the synchronous order exactly, which keeps the three Double elements
        ' under their correct names.
        Me.InvokeAsync("fensavo_update_running_orders_with_Monitor_info", New Object() {company_id, company_key, planned_op_qty, produced_op_qty, scrap_op_qty, card_no}, Me.fensavo_update_running_orders_with_Monitor_infoOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_update_running_orders_with_Monitor_infoOperationCompleted(ByVal arg As Object)
        ' A call whose result nobody listens for still reaches the server; only the reply is
        ' dropped.
        If (Not (Me.fensavo_update_running_orders_with_Monitor_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers learn whether the update succeeded only through the Error property of these
            ' event args.
            RaiseEvent fensavo_update_running_orders_with_Monitor_infoCompleted(Me, New fensavo_update_running_orders_with_Monitor_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Reports one batch unit with nine values: three credentials and ids, then
    ''' batch_create_employee, batch_no and batch_unit_id as strings, then three Double quantities.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_to_object_batch_units", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_to_object_batch_units(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double) As String
        ' All nine values are sent positionally; batch_original_scrap_qty and batch_real_scrap_qty
        ' are both Double and sit side by side, so swapping them in the array would go unnoticed
        ' by the compiler.
        Dim results() As Object = Me.Invoke("fensavo_report_to_object_batch_units", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty})
        ' The server's string reply is returned as is.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin takes the nine request values in the same order, followed by callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_report_to_object_batch_units(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array matches the synchronous method's parameter order, which decides the element
        ' names on the wire.
        Return Me.BeginInvoke("fensavo_report_to_object_batch_units", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the reply string for the matching Begin call, or rethrows its error.
    ''' </summary>
    Public Function Endfensavo_report_to_object_batch_units(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Convenience overload that forwards all nine values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_to_object_batch_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double)
        Me.fensavo_report_to_object_batch_unitsAsync(company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty, Nothing)
    End Sub

    ''' <summary>
    ''' The ten-parameter overload owns the delegate setup; only the first nine parameters become
    ''' request elements.
    ''' </summary>
    Public Overloads Sub fensavo_report_to_object_batch_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal userState As Object)
        If (Me.fensavo_report_to_object_batch_unitsOperationCompleted Is Nothing) Then
            ' Created once per proxy instance and reused for every later batch-unit report.
            Me.fensavo_report_to_object_batch_unitsOperationCompleted = AddressOf Me.Onfensavo_report_to_object_batch_unitsOperationCompleted
        End If
        ' The array repeats the nine values in synchronous order so both calling styles send
        ' identical requests.
        Me.InvokeAsync("fensavo_report_to_object_batch_units", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty}, Me.fensavo_report_to_object_batch_unitsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_to_object_batch_unitsOperationCompleted(ByVal arg As Object)
        ' Reports are still sent when nobody listens; only the completion notice is dropped.
        If (Not (Me.fensavo_report_to_object_batch_unitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply string, error, cancellation flag and userState reach handlers through the
            ' operation-specific event args.
            RaiseEvent fensavo_report_to_object_batch_unitsCompleted(Me, New fensavo_report_to_object_batch_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same parameters as fensavo_report_to_object_batch_units but a distinct SOAP action, so the
    ''' server handles it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_to_object_batch_units_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_to_object_batch_units_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double) As String
        ' The request array has the same nine slots, in the same order, as the plain batch-unit
        ' report; only the operation name differs, which selects this method's SOAPAction and
        ' wrapper element.
        Dim results() As Object = Me.Invoke("fensavo_report_to_object_batch_units_3_0_S", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty})
        ' The return value is read the same way as in the other batch-unit call.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Uses the same parameter order as the synchronous call, with callback and asyncState last.
    ''' </summary>
    Public Function Beginfensavo_report_to_object_batch_units_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the operation name distinguishes this request from the plain batch-unit Begin call.
        Return Me.BeginInvoke("fensavo_report_to_object_batch_units_3_0_S", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any error from the call, otherwise returns the reply string.
    ''' </summary>
    Public Function Endfensavo_report_to_object_batch_units_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_report_to_object_batch_units_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double)
        Me.fensavo_report_to_object_batch_units_3_0_SAsync(company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty, Nothing)
    End Sub

    ''' <summary>
    ''' userState is the tenth parameter and stays on the client; the first nine become request
    ''' elements.
    ''' </summary>
    Public Overloads Sub fensavo_report_to_object_batch_units_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_create_employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal batch_real_scrap_qty As Double, ByVal userState As Object)
        If (Me.fensavo_report_to_object_batch_units_3_0_SOperationCompleted Is Nothing) Then
            ' Binds this operation's own completion handler once, keeping its events separate from
            ' those of the plain batch-unit report.
            Me.fensavo_report_to_object_batch_units_3_0_SOperationCompleted = AddressOf Me.Onfensavo_report_to_object_batch_units_3_0_SOperationCompleted
        End If
        ' The completion for this call goes through the cached delegate assigned just above, on
        ' the context captured at this point.
        Me.InvokeAsync("fensavo_report_to_object_batch_units_3_0_S", New Object() {company_id, company_key, machine_id, batch_create_employee, batch_no, batch_unit_id, batch_current_qty, batch_original_scrap_qty, batch_real_scrap_qty}, Me.fensavo_report_to_object_batch_units_3_0_SOperationCompleted, userState)
    End Sub

End Class
