' Client-side proxy methods for a SOAP web service that return stop records lacking a stop reason,
' running orders, stop-code help text, stop order codes, and the results of SQL text sent to the
' server. Each remote operation is offered in three calling styles, all funnelled through the
' inherited SoapHttpClientProtocol plumbing. The first is a blocking call through Invoke. The
' second is a Begin/End pair, where End must receive the IAsyncResult its Begin returned. The
' third is an event-based Async overload whose private completion handler raises a typed Completed
' event. The styles share only the lazily cached completion delegates and the inherited settings
' such as Url, credentials and Timeout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion handler for the 3_0_S operation. The base class calls it through the delegate
    ''' handed to InvokeAsync once the request finishes, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_stop_without_stopreason_3_0_SOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps a hidden backing field for each event that stays Nothing while no
        ' handler is attached. Testing it first skips the cast and the allocation of event args
        ' when nobody listens, and the response is then discarded.
        If (Not (Me.fensavo_get_stop_without_stopreason_3_0_SCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs to this callback, so the cast
            ' from Object holds. Its Results array carries the deserialized response, with the
            ' return value at index 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged, so a handler has to look at
            ' Error before touching the result. UserState lets one handler tell apart overlapping
            ' calls that it started.
            RaiseEvent fensavo_get_stop_without_stopreason_3_0_SCompleted(Me, New fensavo_get_stop_without_stopreason_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Literal use with wrapped parameters puts a single element named after the operation into the
    ''' request namespace, with one child element per parameter named after that parameter. Renaming
    ''' a parameter here therefore changes the XML on the wire. The first argument is the SOAPAction
    ''' header value the server dispatches on.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_15_2_55", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_without_stopreason_15_2_55(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer) As System.Data.DataSet
        ' Invoke looks up this method's serialization metadata by the name string, so the string
        ' must equal the function name. The object array is matched to the parameters by position
        ' and must follow the signature order. The call blocks until the response arrives or the
        ' protocol Timeout expires, and SOAP faults or transport errors surface here as
        ' exceptions.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_15_2_55", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code})
        ' The wrapped response is unpacked into an object array whose first slot is the return
        ' value. CType narrows it to DataSet, and because Option Strict is Off the conversion is
        ' checked only at run time.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the IAsyncResult pattern. It sends the same request without blocking, runs
    ''' callback when the request ends, and exposes asyncState as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_stop_without_stopreason_15_2_55(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match the synchronous method in count and order, because both
        ' are serialized against the same method metadata.
        Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_15_2_55", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Takes the IAsyncResult returned by the matching Begin call. EndInvoke waits if the request
    ''' is still running, and any failure of the remote call is thrown here rather than in Begin.
    ''' </summary>
    Public Function Endfensavo_get_stop_without_stopreason_15_2_55(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the synchronous call: slot 0 of the results array is the returned
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state. It suits a single outstanding
    ''' call, since completions then carry no token to tell them apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_without_stopreason_15_2_55Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer)
        Me.fensavo_get_stop_without_stopreason_15_2_55Async(company_id, company_key, machine_id, start_date, stop_date, shift_code, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based pattern. It returns at once, and the result comes back through the Completed
    ''' event. The event is raised through the synchronization context that was current when this
    ''' method was called, so a Windows Forms caller receives it on its UI thread.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_without_stopreason_15_2_55Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in a field, so later calls
        ' reuse one instance instead of allocating a new one each time.
        If (Me.fensavo_get_stop_without_stopreason_15_2_55OperationCompleted Is Nothing) Then
            ' The cached delegate points at the private handler below, which converts the untyped
            ' callback argument into the typed event.
            Me.fensavo_get_stop_without_stopreason_15_2_55OperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_15_2_55OperationCompleted
        End If
        ' userState travels with the request and comes back unchanged in the event args. The
        ' cached delegate is what the base class calls when the request ends.
        Me.InvokeAsync("fensavo_get_stop_without_stopreason_15_2_55", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code}, Me.fensavo_get_stop_without_stopreason_15_2_55OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the 15_2_55 operation. It follows the same steps as the other
    ''' handlers, and its typed args give access to the returned DataSet.
    ''' </summary>
    Private Sub Onfensavo_get_stop_without_stopreason_15_2_55OperationCompleted(ByVal arg As Object)
        ' No handler attached means the finished result is dropped silently.
        If (Not (Me.fensavo_get_stop_without_stopreason_15_2_55CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed whole, so the typed args class reads the DataSet from
            ' its first slot.
            RaiseEvent fensavo_get_stop_without_stopreason_15_2_55Completed(Me, New fensavo_get_stop_without_stopreason_15_2_55CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 16_1_12 operation adds a seventh parameter, interval, which is serialized after
    ''' shift_code as its own element named interval.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_16_1_12", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_without_stopreason_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval) As System.Data.DataSet
        ' Seven arguments in signature order; interval must stay last so that it lines up with its
        ' parameter during serialization.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_16_1_12", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code, interval})
        ' Slot 0 again holds the DataSet returned for the requested machine, date range and shift.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous start of 16_1_12. callback and asyncState follow the seven service arguments
    ''' and are not sent to the server.
    ''' </summary>
    Public Function Beginfensavo_get_stop_without_stopreason_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the seven service arguments are serialized. callback and asyncState are handed to
        ' the base class separately.
        Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_16_1_12", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code, interval}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be paired with the IAsyncResult from Beginfensavo_get_stop_without_stopreason_16_1_12.
    ''' A result from another operation's Begin would be read against the wrong response layout.
    ''' </summary>
    Public Function Endfensavo_get_stop_without_stopreason_16_1_12(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the first response value to DataSet, the same as the synchronous form.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with a Nothing user state, keeping all seven service arguments
    ''' in order.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_without_stopreason_16_1_12Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval)
        Me.fensavo_get_stop_without_stopreason_16_1_12Async(company_id, company_key, machine_id, start_date, stop_date, shift_code, interval, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of 16_1_12, with the completion delegate cached on first use like the
    ''' other Async overloads.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_without_stopreason_16_1_12Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval, ByVal userState As Object)
        ' The field is per instance, so each proxy object builds this delegate at most once.
        If (Me.fensavo_get_stop_without_stopreason_16_1_12OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_without_stopreason_16_1_12OperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_16_1_12OperationCompleted
        End If
        ' Sends the same seven-element array as the synchronous call, together with the cached
        ' completion delegate.
        Me.InvokeAsync("fensavo_get_stop_without_stopreason_16_1_12", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code, interval}, Me.fensavo_get_stop_without_stopreason_16_1_12OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the base class callback for 16_1_12 into its typed Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_stop_without_stopreason_16_1_12OperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is attached.
        If (Not (Me.fensavo_get_stop_without_stopreason_16_1_12CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged for the handler to
            ' inspect.
            RaiseEvent fensavo_get_stop_without_stopreason_16_1_12Completed(Me, New fensavo_get_stop_without_stopreason_16_1_12CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 16_1_76 operation has the same parameters as 16_1_12 but a distinct SOAPAction and
    ''' method name. The server routes it to a separate operation even when the arguments are
    ''' identical.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_16_1_76", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_without_stopreason_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval) As System.Data.DataSet
        ' The name string must match this function, or Invoke fails to find serialization metadata
        ' for it.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_16_1_76", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code, interval})
        ' Returns the DataSet from slot 0 of the unpacked response.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking start of 16_1_76, using the same argument order as the synchronous call.
    ''' </summary>
    Public Function Beginfensavo_get_stop_without_stopreason_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback runs on completion, whether or not the call succeeded.
        Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_16_1_76", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code, interval}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Any exception from the 16_1_76 request is rethrown here when the call is ended.
    ''' </summary>
    Public Function Endfensavo_get_stop_without_stopreason_16_1_76(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast to DataSet is checked at run time under Option Strict Off.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Nothing as user state; fine for one outstanding 16_1_76 call per handler.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_without_stopreason_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval)
        Me.fensavo_get_stop_without_stopreason_16_1_76Async(company_id, company_key, machine_id, start_date, stop_date, shift_code, interval, Nothing)
    End Sub

    ''' <summary>
    ''' Starts 16_1_76 through the event-based pattern.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_without_stopreason_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_code As Integer, ByVal interval As stop_reason_history_alternative_interval, ByVal userState As Object)
        ' Lazily creates and caches the completion delegate for this operation only; each
        ' operation has its own field.
        If (Me.fensavo_get_stop_without_stopreason_16_1_76OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_without_stopreason_16_1_76OperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_16_1_76OperationCompleted
        End If
        ' The seven-argument array must mirror the synchronous overload exactly.
        Me.InvokeAsync("fensavo_get_stop_without_stopreason_16_1_76", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code, interval}, Me.fensavo_get_stop_without_stopreason_16_1_76OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the 16_1_76 Completed event from the base class callback.
    ''' </summary>
    Private Sub Onfensavo_get_stop_without_stopreason_16_1_76OperationCompleted(ByVal arg As Object)
        ' Without subscribers, the handler does nothing.
        If (Not (Me.fensavo_get_stop_without_stopreason_16_1_76CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the full result array and the error or cancellation state.
            RaiseEvent fensavo_get_stop_without_stopreason_16_1_76Completed(Me, New fensavo_get_stop_without_stopreason_16_1_76CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation sends only a company id, with no key, as an element named strcompany_id,
    ''' because the parameter name becomes the element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_running_orders_card_no(ByVal strcompany_id As String) As System.Data.DataSet
        ' A one-element array, since the operation takes a single argument.
        Dim results() As Object = Me.Invoke("fensavo_get_running_orders_card_no", New Object() {strcompany_id})
        ' Returns the running orders DataSet from slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the running orders call, with the single company id followed by callback and
    ''' state.
    ''' </summary>
    Public Function Beginfensavo_get_running_orders_card_no(ByVal strcompany_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_orders_card_no", New Object() {strcompany_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the running orders call and rethrows any failure from it.
    ''' </summary>
    Public Function Endfensavo_get_running_orders_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_orders_card_noAsync(ByVal strcompany_id As String)
        Me.fensavo_get_running_orders_card_noAsync(strcompany_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the running orders call.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_orders_card_noAsync(ByVal strcompany_id As String, ByVal userState As Object)
        ' Creates the completion delegate only once per proxy instance.
        If (Me.fensavo_get_running_orders_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_running_orders_card_noOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_card_noOperationCompleted
        End If
        ' Sends the single company id with the cached completion delegate and the caller's state.
        Me.InvokeAsync("fensavo_get_running_orders_card_no", New Object() {strcompany_id}, Me.fensavo_get_running_orders_card_noOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed running orders Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_running_orders_card_noOperationCompleted(ByVal arg As Object)
        ' Returns early when no handler is attached.
        If (Not (Me.fensavo_get_running_orders_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results, error, cancellation flag and state in the typed args.
            RaiseEvent fensavo_get_running_orders_card_noCompleted(Me, New fensavo_get_running_orders_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends company id, key and a stop code, and returns help text for that code as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_StopCode_HelpText", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_StopCode_HelpText(ByVal company_id As String, ByVal company_key As String, ByVal strStopCode As String) As System.Data.DataSet
        ' Three arguments in signature order: id, key, stop code.
        Dim results() As Object = Me.Invoke("fensavo_get_StopCode_HelpText", New Object() {company_id, company_key, strStopCode})
        ' Slot 0 is the help text DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the help text request.
    ''' </summary>
    Public Function Beginfensavo_get_StopCode_HelpText(ByVal company_id As String, ByVal company_key As String, ByVal strStopCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_StopCode_HelpText", New Object() {company_id, company_key, strStopCode}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the help text request; faults surface here.
    ''' </summary>
    Public Function Endfensavo_get_StopCode_HelpText(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_StopCode_HelpTextAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStopCode As String)
        Me.fensavo_get_StopCode_HelpTextAsync(company_id, company_key, strStopCode, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based help text request.
    ''' </summary>
    Public Overloads Sub fensavo_get_StopCode_HelpTextAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStopCode As String, ByVal userState As Object)
        ' Lazy creation of the cached delegate.
        If (Me.fensavo_get_StopCode_HelpTextOperationCompleted Is Nothing) Then
            Me.fensavo_get_StopCode_HelpTextOperationCompleted = AddressOf Me.Onfensavo_get_StopCode_HelpTextOperationCompleted
        End If
        ' Passes the three arguments along with the completion delegate and state.
        Me.InvokeAsync("fensavo_get_StopCode_HelpText", New Object() {company_id, company_key, strStopCode}, Me.fensavo_get_StopCode_HelpTextOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the help text completion into its typed event.
    ''' </summary>
    Private Sub Onfensavo_get_StopCode_HelpTextOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_StopCode_HelpTextCompletedEvent) Is Nothing) Then
            ' The base class supplies InvokeCompletedEventArgs, so the cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState.
            RaiseEvent fensavo_get_StopCode_HelpTextCompleted(Me, New fensavo_get_StopCode_HelpTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike most operations here, this one returns String(), read from a sequence of string
    ''' elements in the response rather than from a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_order_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_order_code(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String()
        ' Sends company id, key and machine id.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_order_code", New Object() {company_id, company_key, machine_id})
        ' Converts slot 0 to a string array. Under Option Strict Off a mismatched type fails only
        ' at run time.
        Return CType(results(0),String())
    End Function

    ''' <summary>
    ''' Begin form of the stop order code request.
    ''' </summary>
    Public Function Beginfensavo_get_stop_order_code(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_stop_order_code", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call and returns the same String() as the synchronous form.
    ''' </summary>
    Public Function Endfensavo_get_stop_order_code(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion of slot 0 to String().
        Return CType(results(0),String())
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_order_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_stop_order_codeAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based stop order code request.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_order_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Cached delegate, created on first use.
        If (Me.fensavo_get_stop_order_codeOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_order_codeOperationCompleted = AddressOf Me.Onfensavo_get_stop_order_codeOperationCompleted
        End If
        ' The three-element array follows the signature order.
        Me.InvokeAsync("fensavo_get_stop_order_code", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_order_codeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed stop order code Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_stop_order_codeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_stop_order_codeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args read the string array from the forwarded Results.
            RaiseEvent fensavo_get_stop_order_codeCompleted(Me, New fensavo_get_stop_order_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a block of SQL text with company id and key, and returns the server's reply as one
    ''' String rather than a DataSet. XmlSerializer escapes characters such as &lt; and &amp; in the
    ''' text for transport.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_Monitor_RunThisSQL", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_server_admin_Monitor_RunThisSQL(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String) As String
        ' Array order id, key, SQL must match the signature.
        Dim results() As Object = Me.Invoke("fensavo_server_admin_Monitor_RunThisSQL", New Object() {company_id, company_key, strSql})
        ' Slot 0 holds the string reply.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Begin form of the string-returning SQL call.
    ''' </summary>
    Public Function Beginfensavo_server_admin_Monitor_RunThisSQL(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_server_admin_Monitor_RunThisSQL", New Object() {company_id, company_key, strSql}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call and rethrows any fault from it.
    ''' </summary>
    Public Function Endfensavo_server_admin_Monitor_RunThisSQL(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts slot 0 to String.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_server_admin_Monitor_RunThisSQLAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
        Me.fensavo_server_admin_Monitor_RunThisSQLAsync(company_id, company_key, strSql, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the string-returning SQL call.
    ''' </summary>
    Public Overloads Sub fensavo_server_admin_Monitor_RunThisSQLAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal userState As Object)
        ' Cached completion delegate for this operation.
        If (Me.fensavo_server_admin_Monitor_RunThisSQLOperationCompleted Is Nothing) Then
            Me.fensavo_server_admin_Monitor_RunThisSQLOperationCompleted = AddressOf Me.Onfensavo_server_admin_Monitor_RunThisSQLOperationCompleted
        End If
        ' Sends id, key and SQL text along with the delegate and state.
        Me.InvokeAsync("fensavo_server_admin_Monitor_RunThisSQL", New Object() {company_id, company_key, strSql}, Me.fensavo_server_admin_Monitor_RunThisSQLOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed Completed event for the string-returning SQL call.
    ''' </summary>
    Private Sub Onfensavo_server_admin_Monitor_RunThisSQLOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_server_admin_Monitor_RunThisSQLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base class result data unchanged.
            RaiseEvent fensavo_server_admin_Monitor_RunThisSQLCompleted(Me, New fensavo_server_admin_Monitor_RunThisSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Adds a datasource argument between the key and the SQL text, with rows returned as a
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_datasource_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_execute_datasource_ds(ByVal company_id As String, ByVal company_key As String, ByVal datasource As String, ByVal strSql As String) As System.Data.DataSet
        ' The four arguments are id, key, datasource and SQL, in signature order.
        Dim results() As Object = Me.Invoke("fensavo_execute_datasource_ds", New Object() {company_id, company_key, datasource, strSql})
        ' Slot 0 holds the resulting DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the datasource query.
    ''' </summary>
    Public Function Beginfensavo_execute_datasource_ds(ByVal company_id As String, ByVal company_key As String, ByVal datasource As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_execute_datasource_ds", New Object() {company_id, company_key, datasource, strSql}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the datasource query; faults are thrown here.
    ''' </summary>
    Public Function Endfensavo_execute_datasource_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_execute_datasource_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal datasource As String, ByVal strSql As String)
        Me.fensavo_execute_datasource_dsAsync(company_id, company_key, datasource, strSql, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based datasource query.
    ''' </summary>
    Public Overloads Sub fensavo_execute_datasource_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal datasource As String, ByVal strSql As String, ByVal userState As Object)
        ' Delegate created once per instance.
        If (Me.fensavo_execute_datasource_dsOperationCompleted Is Nothing) Then
            Me.fensavo_execute_datasource_dsOperationCompleted = AddressOf Me.Onfensavo_execute_datasource_dsOperationCompleted
        End If
        ' Sends the four arguments with the cached delegate and state.
        Me.InvokeAsync("fensavo_execute_datasource_ds", New Object() {company_id, company_key, datasource, strSql}, Me.fensavo_execute_datasource_dsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed datasource Completed event.
    ''' </summary>
    Private Sub Onfensavo_execute_datasource_dsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_execute_datasource_dsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent fensavo_execute_datasource_dsCompleted(Me, New fensavo_execute_datasource_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends SQL text with company id and key under its own SOAPAction and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_odbc_RunThisSQL_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_odbc_RunThisSQL_ds(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String) As System.Data.DataSet
        ' Three arguments: id, key, SQL.
        Dim results() As Object = Me.Invoke("fensavo_odbc_RunThisSQL_ds", New Object() {company_id, company_key, strSql})
        ' Slot 0 is the returned DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of this SQL call.
    ''' </summary>
    Public Function Beginfensavo_odbc_RunThisSQL_ds(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_odbc_RunThisSQL_ds", New Object() {company_id, company_key, strSql}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends it and rethrows any fault.
    ''' </summary>
    Public Function Endfensavo_odbc_RunThisSQL_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_odbc_RunThisSQL_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
        Me.fensavo_odbc_RunThisSQL_dsAsync(company_id, company_key, strSql, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of this SQL call.
    ''' </summary>
    Public Overloads Sub fensavo_odbc_RunThisSQL_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal userState As Object)
        ' Lazy creation of the cached delegate.
        If (Me.fensavo_odbc_RunThisSQL_dsOperationCompleted Is Nothing) Then
            Me.fensavo_odbc_RunThisSQL_dsOperationCompleted = AddressOf Me.Onfensavo_odbc_RunThisSQL_dsOperationCompleted
        End If
        ' Sends the three arguments with the delegate and state.
        Me.InvokeAsync("fensavo_odbc_RunThisSQL_ds", New Object() {company_id, company_key, strSql}, Me.fensavo_odbc_RunThisSQL_dsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed Completed event for this SQL call.
    ''' </summary>
    Private Sub Onfensavo_odbc_RunThisSQL_dsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_odbc_RunThisSQL_dsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the result data unchanged.
            RaiseEvent fensavo_odbc_RunThisSQL_dsCompleted(Me, New fensavo_odbc_RunThisSQL_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' DataSet-returning counterpart of the string SQL call. It has the same three parameters but a
    ''' separate SOAPAction and response type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_Monitor_RunThisSQL_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_server_admin_Monitor_RunThisSQL_ds(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String) As System.Data.DataSet
        ' The name string selects this operation's metadata, which is distinct from the
        ' string-returning one.
        Dim results() As Object = Me.Invoke("fensavo_server_admin_Monitor_RunThisSQL_ds", New Object() {company_id, company_key, strSql})
        ' Slot 0 is read as a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the DataSet SQL call.
    ''' </summary>
    Public Function Beginfensavo_server_admin_Monitor_RunThisSQL_ds(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_server_admin_Monitor_RunThisSQL_ds", New Object() {company_id, company_key, strSql}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends it; a fault from the server is thrown here.
    ''' </summary>
    Public Function Endfensavo_server_admin_Monitor_RunThisSQL_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_server_admin_Monitor_RunThisSQL_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
        Me.fensavo_server_admin_Monitor_RunThisSQL_dsAsync(company_id, company_key, strSql, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form. Completion goes through the cached delegate bound to this operation's own
    ''' handler.
    ''' </summary>
    Public Overloads Sub fensavo_server_admin_Monitor_RunThisSQL_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal userState As Object)
        If (Me.fensavo_server_admin_Monitor_RunThisSQL_dsOperationCompleted Is Nothing) Then
            ' Binds the delegate on first use, as the other operations do.
            Me.fensavo_server_admin_Monitor_RunThisSQL_dsOperationCompleted = AddressOf Me.Onfensavo_server_admin_Monitor_RunThisSQL_dsOperationCompleted
        End If
        ' Sends id, key and SQL text with the cached delegate and the caller's state.
        Me.InvokeAsync("fensavo_server_admin_Monitor_RunThisSQL_ds", New Object() {company_id, company_key, strSql}, Me.fensavo_server_admin_Monitor_RunThisSQL_dsOperationCompleted, userState)
    End Sub

End Class
