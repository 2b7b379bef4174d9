' Client-side proxy methods that send SOAP requests to a remote XML web service and return the
' DataSet each operation replies with. Each operation is exposed in up to four shapes that all go
' through the base SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and a pair of event-based overloads through InvokeAsync.
' Where an event-based overload is used, a private handler turns the raw completion into a public
' Completed event. Every shape packs its arguments into an object array in declaration order, and
' the operation-name string given to the base class selects the proxy method whose SOAP attribute
' and parameter list shape the request. Completion delegates are stored in per-operation fields,
' created on the first asynchronous call and reused afterwards, and each Begin call needs its
' matching End call to obtain the result or the fault.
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
        ''' The attribute supplies the SOAPAction header and the request and response namespaces.
        ''' With Literal use and Wrapped style, the four arguments are written unencoded as child
        ''' elements of one wrapper element named after the operation, in the order declared on the
        ''' method below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_details_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_details_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal card_no As Integer) As System.Data.DataSet
            ' Invoke blocks until the response arrives. It finds this method by the name given and
            ' serializes the array by position against its parameters, so the array must list
            ' company_id, company_key, choice and card_no in exactly that order. A SOAP fault
            ' surfaces as a SoapException and an HTTP failure as a WebException, and neither is
            ' caught here.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_details_3_0_B", New Object() {company_id, company_key, choice, card_no})
            ' results(0) is the operation's return value, and later slots would hold out or ByRef
            ' parameters, of which this signature has none. If the deserialized value is Nothing,
            ' CType passes Nothing through to the caller instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult handle at once.
        ''' The callback, if supplied, runs when the response is in, and asyncState is handed back
        ''' through the handle unchanged for the caller's own bookkeeping.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_details_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_details_3_0_B", New Object() {company_id, company_key, choice, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the request is still running and rethrows any fault or transport
        ''' error from it, so failures appear here rather than in the Begin call. asyncResult must
        ''' be the handle returned by this operation's Begin method on the same proxy instance.
        ''' </summary>
        Public Function Endfensavo_get_work_order_details_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that forwards Nothing as userState, so a Completed handler cannot tell two
        ''' concurrent calls of this operation apart by their state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_details_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal card_no As Integer)
            Me.fensavo_get_work_order_details_3_0_BAsync(company_id, company_key, choice, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_work_order_details_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal card_no As Integer, ByVal userState As Object)
            ' The completion delegate is built only on the first event-based call and then kept in
            ' the field, so later calls reuse the same instance instead of allocating a new one
            ' each time.
            If (Me.fensavo_get_work_order_details_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_details_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_work_order_details_3_0_BOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the request ends, the base class posts the
            ' stored delegate through the synchronization context captured at this call, so in a
            ' UI application the handler below runs on the thread that started the call.
            Me.InvokeAsync("fensavo_get_work_order_details_3_0_B", New Object() {company_id, company_key, choice, card_no}, Me.fensavo_get_work_order_details_3_0_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_details_3_0_BOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps an event's handlers in a hidden field named after the event with
            ' an Event suffix. When no handler is attached, that field is Nothing and the
            ' completion is discarded here, including any error the call produced.
            If (Not (Me.fensavo_get_work_order_details_3_0_BCompletedEvent) Is Nothing) Then
                ' The argument is typed Object because SendOrPostCallback takes Object.
                ' InvokeAsync supplies an InvokeCompletedEventArgs, and this cast recovers it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' arguments. Results is still the raw object array from the call, with the DataSet
                ' at index 0 when Error is Nothing.
                RaiseEvent fensavo_get_work_order_details_3_0_BCompleted(Me, New fensavo_get_work_order_details_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split with &amp; only to fit the line. Both pieces are constants,
        ''' so the attribute receives the whole action name as one value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_work_order_details_work_or" & _ 
            "der_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_work_order_details_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As System.Data.DataSet
            ' Unlike the card-based lookups, this operation identifies the order by the String
            ' work_order_no. The three elements map positionally to company_id, company_key and
            ' work_order_no.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_work_order_details_work_order_no", New Object() {company_id, company_key, work_order_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the same three-argument request. The array here must match the one
        ''' in the blocking form, because both are serialized against the same method signature.
        ''' </summary>
        Public Function Beginfensavo_get_planned_work_order_details_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_work_order_details_work_order_no", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request started by the Begin method above and unwraps the first result
        ''' slot exactly as the blocking form does. Any fault raised during the call is thrown here.
        ''' </summary>
        Public Function Endfensavo_get_planned_work_order_details_work_order_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_work_order_details_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            Me.fensavo_get_planned_work_order_details_work_order_noAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_planned_work_order_details_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate for the work-order-number lookup. The field
            ' is checked before each call, so the AddressOf runs at most once per proxy unless the
            ' field is cleared elsewhere.
            If (Me.fensavo_get_planned_work_order_details_work_order_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_work_order_details_work_order_noOperationCompleted = AddressOf Me.Onfensavo_get_planned_work_order_details_work_order_noOperationCompleted
            End If
            ' The string names the operation, and the delegate field decides which private handler
            ' runs. Both must belong to the same operation, or results would be reported under
            ' another operation's event.
            Me.InvokeAsync("fensavo_get_planned_work_order_details_work_order_no", New Object() {company_id, company_key, work_order_no}, Me.fensavo_get_planned_work_order_details_work_order_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_work_order_details_work_order_noOperationCompleted(ByVal arg As Object)
            ' Without any subscribers the completion is dropped, so a caller relying on the event
            ' must attach its handler before starting the call.
            If (Not (Me.fensavo_get_planned_work_order_details_work_order_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_work_order_details_work_order_noCompleted(Me, New fensavo_get_planned_work_order_details_work_order_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_details_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_details_machine(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer) As System.Data.DataSet
            ' Sends only the company pair and card_no, with no choice selector, so the request has
            ' three elements and card_no goes out as an integer.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_details_machine", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_work_order_details_machine(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values as the blocking form, passed in the same order, with the callback
            ' and state handed to BeginInvoke.
            Return Me.BeginInvoke("fensavo_get_work_order_details_machine", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_work_order_details_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the deserialized response array, and index 0 holds the DataSet. A
            ' faulted request throws here instead of returning.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_work_order_details_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer)
            ' Starts the event-based machine lookup without user state.
            Me.fensavo_get_work_order_details_machineAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_work_order_details_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal userState As Object)
            ' Ensures the machine lookup's completion delegate exists before the request is
            ' queued, because InvokeAsync is handed the field's current value.
            If (Me.fensavo_get_work_order_details_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_details_machineOperationCompleted = AddressOf Me.Onfensavo_get_work_order_details_machineOperationCompleted
            End If
            ' Completion is reported only through fensavo_get_work_order_details_machineCompleted.
            ' Other Completed events of this class are not raised for this call.
            Me.InvokeAsync("fensavo_get_work_order_details_machine", New Object() {company_id, company_key, card_no}, Me.fensavo_get_work_order_details_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_details_machineOperationCompleted(ByVal arg As Object)
            ' Raises the machine lookup's event only when a handler is attached; otherwise the
            ' result and any error are discarded.
            If (Not (Me.fensavo_get_work_order_details_machineCompletedEvent) Is Nothing) Then
                ' The cast recovers the InvokeCompletedEventArgs that InvokeAsync passes to the
                ' delegate as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_order_details_machineCompleted(Me, New fensavo_get_work_order_details_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_traceability_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_traceability_work_order(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer) As System.Data.DataSet
            ' Five values in declared order. For example, choice 2, machine_id "M1" and card_no 7
            ' are written as the choice, machine_id and card_no elements in that sequence.
            ' Swapping machine_id and card_no in the array would put a String where the serializer
            ' expects the integer parameter.
            Dim results() As Object = Me.Invoke("fensavo_get_traceability_work_order", New Object() {company_id, company_key, choice, machine_id, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_traceability_work_order(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form carries the same five arguments. Callback and asyncState are extra
            ' parameters for BeginInvoke and are not sent to the service.
            Return Me.BeginInvoke("fensavo_get_traceability_work_order", New Object() {company_id, company_key, choice, machine_id, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_traceability_work_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the traceability DataSet or rethrows the error captured during the
            ' asynchronous request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_traceability_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer)
            ' Forwards the five request values with Nothing as user state.
            Me.fensavo_get_traceability_work_orderAsync(company_id, company_key, choice, machine_id, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_traceability_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer, ByVal userState As Object)
            ' The traceability call has its own delegate field, so its completions are never
            ' routed through another operation's handler.
            If (Me.fensavo_get_traceability_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_traceability_work_orderOperationCompleted = AddressOf Me.Onfensavo_get_traceability_work_orderOperationCompleted
            End If
            ' Queues the five-element request. The userState given here comes back unchanged in
            ' the completion arguments for matching replies to calls.
            Me.InvokeAsync("fensavo_get_traceability_work_order", New Object() {company_id, company_key, choice, machine_id, card_no}, Me.fensavo_get_traceability_work_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_traceability_work_orderOperationCompleted(ByVal arg As Object)
            ' No attached handler means the traceability result is dropped at this point.
            If (Not (Me.fensavo_get_traceability_work_orderCompletedEvent) Is Nothing) Then
                ' Unwraps the InvokeCompletedEventArgs that InvokeAsync supplies, so its four
                ' fields can be copied into the typed arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_traceability_work_orderCompleted(Me, New fensavo_get_traceability_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_traceability_work_order_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_traceability_work_order_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer, ByVal part_no As String, ByVal work_order_no As String) As System.Data.DataSet
            ' Seven values: the five of the shorter traceability operation followed by part_no and
            ' work_order_no. The array order must follow the declared parameter order, because the
            ' serializer maps elements by position.
            Dim results() As Object = Me.Invoke("fensavo_get_traceability_work_order_2_6_B", New Object() {company_id, company_key, choice, machine_id, card_no, part_no, work_order_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_traceability_work_order_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer, ByVal part_no As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the seven-argument request. Callback and asyncState stay local
            ' to the proxy and are not part of the message.
            Return Me.BeginInvoke("fensavo_get_traceability_work_order_2_6_B", New Object() {company_id, company_key, choice, machine_id, card_no, part_no, work_order_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_traceability_work_order_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the seven-argument request and returns its DataSet, throwing any fault that the
            ' service or the transport produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_traceability_work_order_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer, ByVal part_no As String, ByVal work_order_no As String)
            ' Forwards all seven request values with Nothing as user state.
            Me.fensavo_get_traceability_work_order_2_6_BAsync(company_id, company_key, choice, machine_id, card_no, part_no, work_order_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_traceability_work_order_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal card_no As Integer, ByVal part_no As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Creates the completion delegate for this longer traceability call only once, on
            ' first use.
            If (Me.fensavo_get_traceability_work_order_2_6_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_traceability_work_order_2_6_BOperationCompleted = AddressOf Me.Onfensavo_get_traceability_work_order_2_6_BOperationCompleted
            End If
            ' The asynchronous form uses its own completion delegate and event, separate from
            ' fensavo_get_traceability_work_order, so a handler attached to one does not see
            ' results of the other.
            Me.InvokeAsync("fensavo_get_traceability_work_order_2_6_B", New Object() {company_id, company_key, choice, machine_id, card_no, part_no, work_order_no}, Me.fensavo_get_traceability_work_order_2_6_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_traceability_work_order_2_6_BOperationCompleted(ByVal arg As Object)
            ' Completion for the seven-argument call is dropped when nobody has subscribed to its
            ' event.
            If (Not (Me.fensavo_get_traceability_work_order_2_6_BCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands the delegate an InvokeCompletedEventArgs boxed as Object, and
                ' this cast restores that type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the raw Results array, so a handler reads the DataSet
                ' from index 0 only after confirming Error is Nothing.
                RaiseEvent fensavo_get_traceability_work_order_2_6_BCompleted(Me, New fensavo_get_traceability_work_order_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_work_order_details", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_work_order_details(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer) As System.Data.DataSet
            ' Planned-order lookup by card number. card_no is an Integer here and is serialized as
            ' an integer element.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_work_order_details", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_planned_work_order_details(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the planned-order lookup, with the same three arguments as the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_get_planned_work_order_details", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_planned_work_order_details(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes the planned-order lookup. Calling this with a handle from a different proxy
            ' instance is not valid for EndInvoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_planned_work_order_detailsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer)
            ' Starts the event-based planned-order lookup without user state.
            Me.fensavo_get_planned_work_order_detailsAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_planned_work_order_detailsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal userState As Object)
            ' Delegate for the planned-order lookup, created on the first asynchronous call and
            ' reused.
            If (Me.fensavo_get_planned_work_order_detailsOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_work_order_detailsOperationCompleted = AddressOf Me.Onfensavo_get_planned_work_order_detailsOperationCompleted
            End If
            ' Queues the three-element planned-order request. Completion arrives through the
            ' handler stored in the field just checked.
            Me.InvokeAsync("fensavo_get_planned_work_order_details", New Object() {company_id, company_key, card_no}, Me.fensavo_get_planned_work_order_detailsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_work_order_detailsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event, and so loses the result, when no handler is attached.
            If (Not (Me.fensavo_get_planned_work_order_detailsCompletedEvent) Is Nothing) Then
                ' The cast restores the InvokeCompletedEventArgs that the base class passed in as
                ' Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_work_order_detailsCompleted(Me, New fensavo_get_planned_work_order_detailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_work_order_details_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_work_order_details_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' This variant declares card_no As String rather than Integer, so it is sent as a
            ' string element. Because Option Strict is Off, passing an Integer such as 42 compiles
            ' and is converted to "42" before the call.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_work_order_details_2_5", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_planned_work_order_details_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the String card_no, so the same implicit conversion applies to
            ' callers that pass a number.
            Return Me.BeginInvoke("fensavo_get_planned_work_order_details_2_5", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_planned_work_order_details_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the DataSet from the string-keyed planned-order request, or throws its
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_planned_work_order_details_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards the string card number with Nothing as user state.
            Me.fensavo_get_planned_work_order_details_2_5Async(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_planned_work_order_details_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Separate delegate field from the Integer-keyed planned lookup, so each variant
            ' reports through its own event.
            If (Me.fensavo_get_planned_work_order_details_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_work_order_details_2_5OperationCompleted = AddressOf Me.Onfensavo_get_planned_work_order_details_2_5OperationCompleted
            End If
            ' Queues the request with card_no as given. No trimming or validation happens before
            ' it is sent.
            Me.InvokeAsync("fensavo_get_planned_work_order_details_2_5", New Object() {company_id, company_key, card_no}, Me.fensavo_get_planned_work_order_details_2_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_work_order_details_2_5OperationCompleted(ByVal arg As Object)
            ' The event of the string-keyed variant is raised only when it has a subscriber.
            If (Not (Me.fensavo_get_planned_work_order_details_2_5CompletedEvent) Is Nothing) Then
                ' Restores the InvokeCompletedEventArgs type from the Object argument supplied by
                ' InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_work_order_details_2_5Completed(Me, New fensavo_get_planned_work_order_details_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_good", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_good(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer) As System.Data.DataSet
            ' Sends the company pair and an Integer card_no, three elements in declared order, and
            ' returns whatever DataSet the service builds.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_good", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scrap_good(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the same three-argument request.
            Return Me.BeginInvoke("fensavo_get_scrap_good", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scrap_good(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Unwraps slot 0 of the EndInvoke array into a DataSet, and a faulted call throws
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scrap_goodAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.fensavo_get_scrap_goodAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_scrap_goodAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal userState As Object)
            ' First use creates the delegate for this operation, and later calls find it already
            ' set.
            If (Me.fensavo_get_scrap_goodOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_goodOperationCompleted = AddressOf Me.Onfensavo_get_scrap_goodOperationCompleted
            End If
            ' Queues the request, and completion is posted back through the captured
            ' synchronization context to the handler below.
            Me.InvokeAsync("fensavo_get_scrap_good", New Object() {company_id, company_key, card_no}, Me.fensavo_get_scrap_goodOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_scrap_goodOperationCompleted(ByVal arg As Object)
            ' The result is discarded when no code has subscribed to this operation's Completed
            ' event.
            If (Not (Me.fensavo_get_scrap_goodCompletedEvent) Is Nothing) Then
                ' Recovers the InvokeCompletedEventArgs that InvokeAsync passes in as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_goodCompleted(Me, New fensavo_get_scrap_goodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_activities_data_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_activities_data_3_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal choice As Integer) As System.Data.DataSet
            ' Argument order here is department_id before choice, unlike the operations where
            ' choice directly follows company_key. The array mirrors that order, because the
            ' serializer pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_get_activities_data_3_0", New Object() {company_id, company_key, department_id, choice})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_activities_data_3_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps department_id ahead of choice in the array, matching the
            ' declared parameters.
            Return Me.BeginInvoke("fensavo_get_activities_data_3_0", New Object() {company_id, company_key, department_id, choice}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_activities_data_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the DataSet or rethrows the error of the four-argument request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_activities_data_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal choice As Integer)
            ' Forwards the four request values with Nothing as user state.
            Me.fensavo_get_activities_data_3_0Async(company_id, company_key, department_id, choice, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_activities_data_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal choice As Integer, ByVal userState As Object)
            ' Creates this operation's completion delegate on the first asynchronous call.
            If (Me.fensavo_get_activities_data_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_activities_data_3_0OperationCompleted = AddressOf Me.Onfensavo_get_activities_data_3_0OperationCompleted
            End If
            ' Queues the four-element request with the stored delegate and the caller's userState.
            Me.InvokeAsync("fensavo_get_activities_data_3_0", New Object() {company_id, company_key, department_id, choice}, Me.fensavo_get_activities_data_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_activities_data_3_0OperationCompleted(ByVal arg As Object)
            ' When nobody subscribes, the completion is dropped without raising anything.
            If (Not (Me.fensavo_get_activities_data_3_0CompletedEvent) Is Nothing) Then
                ' The cast turns the Object argument back into the InvokeCompletedEventArgs
                ' created by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_activities_data_3_0Completed(Me, New fensavo_get_activities_data_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' fensavo_get_machine_data and fensavo_get_machine_data_2_6_F take the same three
            ' arguments. Only the method name and SOAP action tell them apart, so the name chosen
            ' decides which service operation runs.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_data", New Object() {company_id, company_key, machine_id})
            ' A Nothing return from the service passes through the cast unchanged, so callers must
            ' check for Nothing before using the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the three-argument machine-data request, using the same operation name
            ' as the blocking call.
            Return Me.BeginInvoke("fensavo_get_machine_data", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any failure of the request, and otherwise slot 0 holds the
            ' DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards machine_id with Nothing as user state.
            Me.fensavo_get_machine_dataAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Delegate for the machine-data operation, set once and then reused for later calls.
            If (Me.fensavo_get_machine_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_dataOperationCompleted = AddressOf Me.Onfensavo_get_machine_dataOperationCompleted
            End If
            ' Queues the request, and completion goes to the handler below through the stored
            ' delegate.
            Me.InvokeAsync("fensavo_get_machine_data", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_dataOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion and any error are dropped.
            If (Not (Me.fensavo_get_machine_dataCompletedEvent) Is Nothing) Then
                ' Restores the InvokeCompletedEventArgs type from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed along, with the DataSet at index 0 when the call
                ' did not fail.
                RaiseEvent fensavo_get_machine_dataCompleted(Me, New fensavo_get_machine_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same namespaces and binding as the other operations. Only the action and operation name
        ''' differ from the plain machine-data operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_data_2_6_F", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_data_2_6_F(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The same rule applies here. The string passed to Invoke must be this method's own
            ' name and not that of fensavo_get_machine_data, or the request is sent under the
            ' other action.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_data_2_6_F", New Object() {company_id, company_key, machine_id})
            ' Same unwrapping of slot 0 as the other operations, and Nothing passes through the
            ' cast unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_data_2_6_F(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation-name string must match the blocking form's, or BeginInvoke serializes
            ' the request against a different method.
            Return Me.BeginInvoke("fensavo_get_machine_data_2_6_F", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_data_2_6_F(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the request and returns its DataSet, or throws the error captured during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_data_2_6_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the overload with a user state, passing Nothing.
            Me.fensavo_get_machine_data_2_6_FAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_data_2_6_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates this variant's completion delegate on first use, separate from the plain
            ' machine-data delegate.
            If (Me.fensavo_get_machine_data_2_6_FOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_data_2_6_FOperationCompleted = AddressOf Me.Onfensavo_get_machine_data_2_6_FOperationCompleted
            End If
            ' Queues the three-element request. The result is delivered through the delegate
            ' stored in this variant's own field.
            Me.InvokeAsync("fensavo_get_machine_data_2_6_F", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_data_2_6_FOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
