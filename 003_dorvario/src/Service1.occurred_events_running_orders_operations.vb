' Client-side SOAP calls for a set of remote operations: recording and deleting events, clearing
' activity values, reading running orders, adjusting stop reasons, and fetching per-order counters
' and times. Each operation is offered in up to three calling styles, all built on
' SoapHttpClientProtocol. The synchronous method packs its arguments into an object array in
' declared order and hands it, with the operation name, to Invoke, then casts element 0 of the
' returned array to the result type. Begin/End pairs send the same array through BeginInvoke and
' EndInvoke. The Async overloads cache a completion delegate in a per-operation field, start
' InvokeAsync, and let a private On...Completed handler raise the typed Completed event.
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
    ''' Finishes a call started by BeginInvoke under the fensavo_update_occurred_event operation
    ''' name. EndInvoke blocks until the response arrives and rethrows any SOAP fault or transport
    ''' error from the call, so failures surface here rather than at the start of the call.
    ''' </summary>
    Public Function Endfensavo_update_occurred_event(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the results array holds the operation's return value. With Option Strict
        ' Off, CType converts it at run time, and a Nothing there becomes False under Visual Basic
        ' conversion rules, so a missing value reads the same as a false reply.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with a Nothing user state. The Completed event's UserState is
    ''' then Nothing, so overlapping calls made through this overload cannot be told apart by it.
    ''' </summary>
    Public Overloads Sub fensavo_update_occurred_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal trans_time As String, ByVal event_type As String, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String)
        Me.fensavo_update_occurred_eventAsync(company_id, company_key, record_no, trans_time, event_type, event_message, event_status, event_result_message, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the call without blocking and delivers the Boolean result by raising
    ''' fensavo_update_occurred_eventCompleted. userState is carried through untouched to the event
    ''' args, so a caller with several calls in flight can match each completion to its request.
    ''' </summary>
    Public Overloads Sub fensavo_update_occurred_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal trans_time As String, ByVal event_type As String, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, ByVal userState As Object)
        ' The delegate is created on first use and then kept in the field, so later calls reuse
        ' one instance instead of allocating a new delegate each time.
        If (Me.fensavo_update_occurred_eventOperationCompleted Is Nothing) Then
            Me.fensavo_update_occurred_eventOperationCompleted = AddressOf Me.Onfensavo_update_occurred_eventOperationCompleted
        End If
        ' The eight values must stay in this order, because the base class maps array entries by
        ' position onto the parameters of the proxy method that carries the SOAP attribute for
        ' this operation name. InvokeAsync captures the caller's synchronization context, so the
        ' callback, and with it the Completed event, runs on that context, for example a UI
        ' thread.
        Me.InvokeAsync("fensavo_update_occurred_event", New Object() {company_id, company_key, record_no, trans_time, event_type, event_message, event_status, event_result_message}, Me.fensavo_update_occurred_eventOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the untyped SendOrPostCallback that InvokeAsync calls back into the
    ''' operation-specific event, copying results, error, cancellation flag and user state into the
    ''' typed args.
    ''' </summary>
    Private Sub Onfensavo_update_occurred_eventOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps an event's handler list in a hidden field named after the event with
        ' Event appended. When nobody has subscribed, that field is Nothing and the completion is
        ' dropped, including any error it carried.
        If (Not (Me.fensavo_update_occurred_eventCompletedEvent) Is Nothing) Then
            ' arg arrives typed as Object through the callback delegate. The cast relies on
            ' InvokeAsync being the only source of this callback, which the registration above
            ' ensures.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed along unchanged, so a handler must inspect them
            ' before relying on the result held in Results.
            RaiseEvent fensavo_update_occurred_eventCompleted(Me, New fensavo_update_occurred_eventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute gives the SOAPAction value and the request and response namespaces. Literal
    ''' use with the Wrapped style serializes the parameters as child elements of a wrapper element
    ''' named after the operation, and reads the return value from the matching response wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_event", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_event(ByVal company_id As String, ByVal company_key As String, ByVal event_type As String, ByVal event_message As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the response arrives or the client's Timeout
        ' elapses. It throws a SoapException when the service answers with a fault.
        Dim results() As Object = Me.Invoke("fensavo_create_event", New Object() {company_id, company_key, event_type, event_message})
        ' The whole DataSet is deserialized from the response, so its tables and columns are
        ' whatever the service sends. A Nothing in element 0 casts to Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the IAsyncResult pattern, sending the same four values in the same order as
    ''' the synchronous call. The optional callback runs when the call finishes without being
    ''' marshaled to the caller's context, unlike the Async overloads, and asyncState comes back as
    ''' the IAsyncResult's AsyncState.
    ''' </summary>
    Public Function Beginfensavo_create_event(ByVal company_id As String, ByVal company_key As String, ByVal event_type As String, ByVal event_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_event", New Object() {company_id, company_key, event_type, event_message}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult that Beginfensavo_create_event returned. Calling it before the
    ''' call completes blocks until it does, and any fault is rethrown here.
    ''' </summary>
    Public Function Endfensavo_create_event(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Shortcut overload: passes Nothing as user state to the full overload below.
    ''' </summary>
    Public Overloads Sub fensavo_create_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal event_type As String, ByVal event_message As String)
        Me.fensavo_create_eventAsync(company_id, company_key, event_type, event_message, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet result reaches callers only through fensavo_create_eventCompleted. The delegate
    ''' field is filled on first use and reused afterwards.
    ''' </summary>
    Public Overloads Sub fensavo_create_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal event_type As String, ByVal event_message As String, ByVal userState As Object)
        If (Me.fensavo_create_eventOperationCompleted Is Nothing) Then
            Me.fensavo_create_eventOperationCompleted = AddressOf Me.Onfensavo_create_eventOperationCompleted
        End If
        ' The argument order must match the synchronous fensavo_create_event signature, because
        ' the base class resolves the operation by this name and binds the array positionally.
        Me.InvokeAsync("fensavo_create_event", New Object() {company_id, company_key, event_type, event_message}, Me.fensavo_create_eventOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the context captured when the call began and converts the generic completion data
    ''' into fensavo_create_eventCompletedEventArgs.
    ''' </summary>
    Private Sub Onfensavo_create_eventOperationCompleted(ByVal arg As Object)
        ' Without subscribers the result and any error are discarded rather than surfaced.
        If (Not (Me.fensavo_create_eventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_eventCompleted(Me, New fensavo_create_eventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends the machine, part and activity identifiers together with the company pair. activity_id
    ''' is the only non-string input and is serialized as an integer element, and the DataSet reply
    ''' comes back unchanged from the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_clear_internal_activity_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_clear_internal_activity_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer) As System.Data.DataSet
        ' Array order is company_id, company_key, machine_id, part_no, activity_id, matching the
        ' signature. Swapping machine_id and part_no at a call site still compiles, since both are
        ' strings, but sends each value under the other's element name.
        Dim results() As Object = Me.Invoke("fensavo_clear_internal_activity_values", New Object() {company_id, company_key, machine_id, part_no, activity_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same five values as the synchronous call, followed by the standard callback and state
    ''' arguments of the IAsyncResult pattern.
    ''' </summary>
    Public Function Beginfensavo_clear_internal_activity_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_clear_internal_activity_values", New Object() {company_id, company_key, machine_id, part_no, activity_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs with the Begin call above. A fault raised during the call is rethrown from EndInvoke
    ''' before the cast runs.
    ''' </summary>
    Public Function Endfensavo_clear_internal_activity_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_clear_internal_activity_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer)
        Me.fensavo_clear_internal_activity_valuesAsync(company_id, company_key, machine_id, part_no, activity_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based variant: the result is delivered through
    ''' fensavo_clear_internal_activity_valuesCompleted on the context captured at call time.
    ''' </summary>
    Public Overloads Sub fensavo_clear_internal_activity_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal userState As Object)
        If (Me.fensavo_clear_internal_activity_valuesOperationCompleted Is Nothing) Then
            Me.fensavo_clear_internal_activity_valuesOperationCompleted = AddressOf Me.Onfensavo_clear_internal_activity_valuesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_clear_internal_activity_values", New Object() {company_id, company_key, machine_id, part_no, activity_id}, Me.fensavo_clear_internal_activity_valuesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the completion in this operation's own event-args type, so a handler subscribed to
    ''' another operation's event never sees it.
    ''' </summary>
    Private Sub Onfensavo_clear_internal_activity_valuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_clear_internal_activity_valuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_clear_internal_activity_valuesCompleted(Me, New fensavo_clear_internal_activity_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Asks for the running orders of one machine. Only machine_id narrows the request beyond the
    ''' company pair, and the reply is a DataSet whose layout the service decides.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_running_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machine_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Three values, in the order of the signature, are bound by position to the wrapped
        ' request elements.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_running_orders", New Object() {company_id, company_key, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking the caller. Pass the returned IAsyncResult to
    ''' Endfensavo_get_machine_running_orders to obtain the DataSet.
    ''' </summary>
    Public Function Beginfensavo_get_machine_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_running_orders", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_running_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_machine_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_running_ordersAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' The userState given here returns unchanged in the Completed event args, which is how
    ''' concurrent requests for different machines can be told apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_running_ordersOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_running_ordersOperationCompleted = AddressOf Me.Onfensavo_get_machine_running_ordersOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_running_orders", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_running_ordersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Called once per finished InvokeAsync call, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_machine_running_ordersOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_running_ordersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_running_ordersCompleted(Me, New fensavo_get_machine_running_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Only the company identifier and key are sent. No date range or count accompanies the
    ''' request, so which events count as old is decided entirely by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_old_events", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_delete_old_events(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-element array, in signature order. Invoke throws on a fault, so a returned DataSet
        ' means the service answered without a fault.
        Dim results() As Object = Me.Invoke("fensavo_delete_old_events", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The two company values are sent with the standard callback and state arguments. Nothing here
    ''' limits how many deletions are in flight at once.
    ''' </summary>
    Public Function Beginfensavo_delete_old_events(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_old_events", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_delete_old_events(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_delete_old_eventsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_delete_old_eventsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet reply arrives through fensavo_delete_old_eventsCompleted rather than as a return
    ''' value.
    ''' </summary>
    Public Overloads Sub fensavo_delete_old_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_delete_old_eventsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_old_eventsOperationCompleted = AddressOf Me.Onfensavo_delete_old_eventsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_old_events", New Object() {company_id, company_key}, Me.fensavo_delete_old_eventsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the completion only when fensavo_delete_old_eventsCompleted has at least one
    ''' handler.
    ''' </summary>
    Private Sub Onfensavo_delete_old_eventsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_old_eventsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_old_eventsCompleted(Me, New fensavo_delete_old_eventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a String instead of a DataSet. start_date and stop_date are declared as strings, so
    ''' their format is whatever the caller supplies; no parsing or checking happens on this side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_adjust_stop_reason_15_2_103", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_adjust_stop_reason_15_2_103(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String, ByVal change_runtime_to_stoptime As Boolean) As String
        ' Eight values in signature order: company pair, machine, stop reason, start date, stop
        ' date, who, then the Boolean flag, which is serialized as a boolean element.
        Dim results() As Object = Me.Invoke("fensavo_adjust_stop_reason_15_2_103", New Object() {company_id, company_key, machine_id, stop_reason, start_date, stop_date, who, change_runtime_to_stoptime})
        ' CType of a Nothing element yields Nothing for a String, so callers should expect a null
        ' reply as well as text.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Asynchronous start with the same eight values. The String result is read back through
    ''' Endfensavo_adjust_stop_reason_15_2_103.
    ''' </summary>
    Public Function Beginfensavo_adjust_stop_reason_15_2_103(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String, ByVal change_runtime_to_stoptime As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_adjust_stop_reason_15_2_103", New Object() {company_id, company_key, machine_id, stop_reason, start_date, stop_date, who, change_runtime_to_stoptime}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke rethrows a fault from the call. Otherwise element 0 is cast to String, yielding
    ''' Nothing if it is empty.
    ''' </summary>
    Public Function Endfensavo_adjust_stop_reason_15_2_103(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    Public Overloads Sub fensavo_adjust_stop_reason_15_2_103Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String, ByVal change_runtime_to_stoptime As Boolean)
        Me.fensavo_adjust_stop_reason_15_2_103Async(company_id, company_key, machine_id, stop_reason, start_date, stop_date, who, change_runtime_to_stoptime, Nothing)
    End Sub

    ''' <summary>
    ''' The String result reaches handlers of fensavo_adjust_stop_reason_15_2_103Completed, along
    ''' with the userState given here.
    ''' </summary>
    Public Overloads Sub fensavo_adjust_stop_reason_15_2_103Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String, ByVal change_runtime_to_stoptime As Boolean, ByVal userState As Object)
        If (Me.fensavo_adjust_stop_reason_15_2_103OperationCompleted Is Nothing) Then
            Me.fensavo_adjust_stop_reason_15_2_103OperationCompleted = AddressOf Me.Onfensavo_adjust_stop_reason_15_2_103OperationCompleted
        End If
        Me.InvokeAsync("fensavo_adjust_stop_reason_15_2_103", New Object() {company_id, company_key, machine_id, stop_reason, start_date, stop_date, who, change_runtime_to_stoptime}, Me.fensavo_adjust_stop_reason_15_2_103OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the synchronization context captured when the Async call began and raises the typed
    ''' event only when a handler is subscribed.
    ''' </summary>
    Private Sub Onfensavo_adjust_stop_reason_15_2_103OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_adjust_stop_reason_15_2_103CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_adjust_stop_reason_15_2_103Completed(Me, New fensavo_adjust_stop_reason_15_2_103CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a single Double. In this signature machine_id comes before part_no, whereas the
    ''' good-quantity and calendar-time operations further down take part_no first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_machine_cycles_15_2_105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_order_machine_cycles_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String) As Double
        ' op_number is placed in the array as an Integer and serialized as an integer element. The
        ' other five entries go as strings in signature order.
        Dim results() As Object = Me.Invoke("fensavo_get_order_machine_cycles_15_2_105", New Object() {company_id, company_key, machine_id, part_no, op_number, tool_id})
        ' A Nothing in element 0 converts to 0.0 under Visual Basic rules, so an absent value
        ' cannot be told apart from a real zero.
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Same six values as the synchronous call, in the same machine-then-part order.
    ''' </summary>
    Public Function Beginfensavo_get_order_machine_cycles_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_order_machine_cycles_15_2_105", New Object() {company_id, company_key, machine_id, part_no, op_number, tool_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks if the call is still running, rethrows any fault, and converts element 0 to Double.
    ''' </summary>
    Public Function Endfensavo_get_order_machine_cycles_15_2_105(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    Public Overloads Sub fensavo_get_order_machine_cycles_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String)
        Me.fensavo_get_order_machine_cycles_15_2_105Async(company_id, company_key, machine_id, part_no, op_number, tool_id, Nothing)
    End Sub

    ''' <summary>
    ''' Delivers the Double through fensavo_get_order_machine_cycles_15_2_105Completed. The delegate
    ''' field is created on first use.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_machine_cycles_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal userState As Object)
        If (Me.fensavo_get_order_machine_cycles_15_2_105OperationCompleted Is Nothing) Then
            Me.fensavo_get_order_machine_cycles_15_2_105OperationCompleted = AddressOf Me.Onfensavo_get_order_machine_cycles_15_2_105OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_order_machine_cycles_15_2_105", New Object() {company_id, company_key, machine_id, part_no, op_number, tool_id}, Me.fensavo_get_order_machine_cycles_15_2_105OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Skips raising the event when no handler is attached, so an unobserved failure is lost.
    ''' </summary>
    Private Sub Onfensavo_get_order_machine_cycles_15_2_105OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_machine_cycles_15_2_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_order_machine_cycles_15_2_105Completed(Me, New fensavo_get_order_machine_cycles_15_2_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' part_no precedes machine_id here. Calling this with the argument order used by the
    ''' machine-cycles call, for example ("M7", "P1") meant as machine M7 and part P1, sends
    ''' part_no=M7 and machine_id=P1, and nothing on this side flags the mix-up.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_good_qty_15_2_105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_order_good_qty_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String) As Double
        ' The array follows the signature exactly, part_no then machine_id, because the base class
        ' binds values to parameters by position.
        Dim results() As Object = Me.Invoke("fensavo_get_order_good_qty_15_2_105", New Object() {company_id, company_key, part_no, machine_id, op_number, tool_id})
        ' Converts element 0 to Double; an empty value becomes 0.0.
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Begin call with the part-then-machine order kept, matching the synchronous signature.
    ''' </summary>
    Public Function Beginfensavo_get_order_good_qty_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_order_good_qty_15_2_105", New Object() {company_id, company_key, part_no, machine_id, op_number, tool_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_order_good_qty_15_2_105(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    Public Overloads Sub fensavo_get_order_good_qty_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String)
        Me.fensavo_get_order_good_qty_15_2_105Async(company_id, company_key, part_no, machine_id, op_number, tool_id, Nothing)
    End Sub

    ''' <summary>
    ''' The Double result comes back through fensavo_get_order_good_qty_15_2_105Completed with the
    ''' supplied userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_good_qty_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal userState As Object)
        If (Me.fensavo_get_order_good_qty_15_2_105OperationCompleted Is Nothing) Then
            Me.fensavo_get_order_good_qty_15_2_105OperationCompleted = AddressOf Me.Onfensavo_get_order_good_qty_15_2_105OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_order_good_qty_15_2_105", New Object() {company_id, company_key, part_no, machine_id, op_number, tool_id}, Me.fensavo_get_order_good_qty_15_2_105OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Copies the generic completion data into this operation's event args before raising the
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_get_order_good_qty_15_2_105OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_good_qty_15_2_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_order_good_qty_15_2_105Completed(Me, New fensavo_get_order_good_qty_15_2_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Back to machine-then-part ordering, like the machine-cycles call. The Double returned is
    ''' whatever number the service computes for this machine, part, operation and tool.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_run_time_15_2_105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machine_run_time_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String) As Double
        ' Six values in signature order. A mismatch between this order and the signature would
        ' bind values to the wrong wrapped elements without any compile-time error.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_run_time_15_2_105", New Object() {company_id, company_key, machine_id, part_no, op_number, tool_id})
        Return CType(results(0), Double)
    End Function

    Public Function Beginfensavo_get_machine_run_time_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_run_time_15_2_105", New Object() {company_id, company_key, machine_id, part_no, op_number, tool_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be handed the IAsyncResult from Beginfensavo_get_machine_run_time_15_2_105. EndInvoke
    ''' rethrows a fault before the Double conversion.
    ''' </summary>
    Public Function Endfensavo_get_machine_run_time_15_2_105(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    Public Overloads Sub fensavo_get_machine_run_time_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String)
        Me.fensavo_get_machine_run_time_15_2_105Async(company_id, company_key, machine_id, part_no, op_number, tool_id, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the run-time request without blocking. The result arrives via
    ''' fensavo_get_machine_run_time_15_2_105Completed.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_run_time_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_run_time_15_2_105OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_run_time_15_2_105OperationCompleted = AddressOf Me.Onfensavo_get_machine_run_time_15_2_105OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_run_time_15_2_105", New Object() {company_id, company_key, machine_id, part_no, op_number, tool_id}, Me.fensavo_get_machine_run_time_15_2_105OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handler for the cached delegate, called once per finished run-time request.
    ''' </summary>
    Private Sub Onfensavo_get_machine_run_time_15_2_105OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_run_time_15_2_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_run_time_15_2_105Completed(Me, New fensavo_get_machine_run_time_15_2_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes part_no before machine_id, like the good-quantity call, and returns a Double.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_calendar_time_15_2_105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_order_calendar_time_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String) As Double
        ' The part-then-machine order must be kept here too, because binding is positional.
        Dim results() As Object = Me.Invoke("fensavo_get_order_calendar_time_15_2_105", New Object() {company_id, company_key, part_no, machine_id, op_number, tool_id})
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Asynchronous start with the same six values, in part-then-machine order.
    ''' </summary>
    Public Function Beginfensavo_get_order_calendar_time_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_order_calendar_time_15_2_105", New Object() {company_id, company_key, part_no, machine_id, op_number, tool_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke surfaces any fault. A Nothing result converts to 0.0.
    ''' </summary>
    Public Function Endfensavo_get_order_calendar_time_15_2_105(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    Public Overloads Sub fensavo_get_order_calendar_time_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String)
        Me.fensavo_get_order_calendar_time_15_2_105Async(company_id, company_key, part_no, machine_id, op_number, tool_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based variant. userState round-trips to the Completed event args unchanged.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_calendar_time_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal tool_id As String, ByVal userState As Object)
        If (Me.fensavo_get_order_calendar_time_15_2_105OperationCompleted Is Nothing) Then
            Me.fensavo_get_order_calendar_time_15_2_105OperationCompleted = AddressOf Me.Onfensavo_get_order_calendar_time_15_2_105OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_order_calendar_time_15_2_105", New Object() {company_id, company_key, part_no, machine_id, op_number, tool_id}, Me.fensavo_get_order_calendar_time_15_2_105OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_get_order_calendar_time_15_2_105Completed only when a handler exists.
    ''' </summary>
    Private Sub Onfensavo_get_order_calendar_time_15_2_105OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_calendar_time_15_2_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_order_calendar_time_15_2_105Completed(Me, New fensavo_get_order_calendar_time_15_2_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Searches for machines running a given part and operation, with department, zone, category
    ''' and tool_id as further inputs. How empty or Nothing filter values are treated is decided by
    ''' the service, since they are passed through as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_running_part_no_15_2_105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machines_running_part_no_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String) As System.Data.DataSet
        ' Eight values in signature order: company pair, part, operation number, department, zone,
        ' category, tool. The last four are all strings, so transposing them at a call site is not
        ' caught at compile time.
        Dim results() As Object = Me.Invoke("fensavo_get_machines_running_part_no_15_2_105", New Object() {company_id, company_key, part_no, op_number, department, zone, category, tool_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same eight values, followed by the standard callback and state. The DataSet is obtained by
    ''' passing the IAsyncResult to the End method.
    ''' </summary>
    Public Function Beginfensavo_get_machines_running_part_no_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machines_running_part_no_15_2_105", New Object() {company_id, company_key, part_no, op_number, department, zone, category, tool_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke rethrows any fault raised during the call. Otherwise element 0 is cast to DataSet,
    ''' and a missing value yields Nothing.
    ''' </summary>
    Public Function Endfensavo_get_machines_running_part_no_15_2_105(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class
