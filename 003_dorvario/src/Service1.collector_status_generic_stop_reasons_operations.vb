' Wraps a set of remote SOAP operations as methods on a client proxy derived from
' SoapHttpClientProtocol, and offers each operation in three forms. The blocking form passes the
' operation name and an Object array of arguments to Invoke, then casts element 0 of the returned
' array to String or DataSet. The Begin/End pair hands the same array to BeginInvoke, and later
' recovers the result by giving EndInvoke the IAsyncResult that Begin returned. The Async
' overloads use the event-based pattern: a per-operation callback field is filled on first use,
' InvokeAsync routes completion to a private On...OperationCompleted handler, and that handler
' raises the matching Completed event only when a handler is attached.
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
    ''' Finishes a call begun with the matching Begin method and blocks if the reply has not arrived
    ''' yet. A SOAP fault or transport error from the call is thrown here by EndInvoke rather than
    ''' inside the AsyncCallback.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_16_1_95(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The response holds a single return value, so slot 0 is the whole answer. If that value
        ' is Nothing, CType passes it through and the caller receives Nothing rather than an empty
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState. Completed handlers therefore cannot use UserState to
    ''' tell apart overlapping calls made through this overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_status_16_1_95Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_16_1_95Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking. userState travels unchanged to the Completed event args,
    ''' so a caller can pair each reply with its request, and it is also the token the base class's
    ''' CancelAsync expects.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_status_16_1_95Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The callback delegate is built once per proxy instance and reused afterwards. That
        ' single delegate serves every outstanding call of this operation, and only userState
        ' separates the calls.
        If (Me.fensavo_get_machine_status_16_1_95OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_16_1_95OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_16_1_95OperationCompleted
        End If
        ' The operation name must equal the name of this class's attributed synchronous method,
        ' because the base class finds the SOAP metadata by that name. Array order must follow
        ' that method's parameter order.
        Me.InvokeAsync("fensavo_get_machine_status_16_1_95", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_16_1_95OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the InvokeAsync completion callback, on the synchronization context that was current
    ''' when the Async call started (on a UI thread, that is the UI thread). arg is the base class's
    ''' InvokeCompletedEventArgs, and the handler re-wraps it in this operation's own args type.
    ''' </summary>
    Private Sub Onfensavo_get_machine_status_16_1_95OperationCompleted(ByVal arg As Object)
        ' The event's implicit backing field is Nothing while no handler is attached. In that case
        ' no args object is built, and the result, including any error, is silently dropped.
        If (Not (Me.fensavo_get_machine_status_16_1_95CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the whole Results array on, not just element 0, together with the Error,
            ' Cancelled and UserState values exactly as the base class set them.
            RaiseEvent fensavo_get_machine_status_16_1_95Completed(Me, New fensavo_get_machine_status_16_1_95CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped binding: the request and the response are each one element named
    ''' after the operation in the given namespace, with one child element per parameter. The first
    ''' argument is the SOAPAction value the server dispatches on.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_16_1_97", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String) As System.Data.DataSet
        ' Holds the calling thread for the whole round trip. The six values fill slots 0 to 5 in
        ' parameter order, for example company_id in slot 0 and strCard_no in slot 5, and the base
        ' class uses those positions to name the request elements.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_16_1_97", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Returns at once. callback, when not Nothing, runs after the reply arrives, and asyncState
    ''' becomes AsyncState on the returned IAsyncResult so the callback can find its context.
    ''' </summary>
    Public Function Beginfensavo_get_machine_status_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_16_1_97", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this once for each Begin. When it is called from inside the Begin callback it does not
    ''' wait, because the reply has already been received by then.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_16_1_97(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the call was not started by Beginfensavo_get_machine_status_16_1_97 on this proxy,
        ' EndInvoke rejects the IAsyncResult.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Shorter overload that forwards all six strings with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_status_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String)
        Me.fensavo_get_machine_status_16_1_97Async(company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Async overloads return nothing themselves. The DataSet, a fault or a cancellation
    ''' reaches the caller only through the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_status_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal userState As Object)
        ' Filling the field lazily means an instance that only ever uses the blocking or Begin/End
        ' forms never creates this delegate.
        If (Me.fensavo_get_machine_status_16_1_97OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_16_1_97OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_16_1_97OperationCompleted
        End If
        ' Uses the same six-element array as the blocking form, so the server receives an
        ' identical request whichever form is used.
        Me.InvokeAsync("fensavo_get_machine_status_16_1_97", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no}, Me.fensavo_get_machine_status_16_1_97OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same re-wrapping as the other completion handlers. Only the args type differs, and it
    ''' decides how subscribers read the typed result.
    ''' </summary>
    Private Sub Onfensavo_get_machine_status_16_1_97OperationCompleted(ByVal arg As Object)
        ' Subscribing after the reply has already been dispatched has no effect, because the event
        ' is raised only once per call.
        If (Not (Me.fensavo_get_machine_status_16_1_97CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A call cancelled through CancelAsync arrives here with Cancelled set, if it is
            ' reported at all.
            RaiseEvent fensavo_get_machine_status_16_1_97Completed(Me, New fensavo_get_machine_status_16_1_97CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single open_key and returns plain text rather than a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_live_collectors", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_status_live_collectors(ByVal open_key As String) As String
        ' The reply arrives as one String, and any structure inside it is left for the caller to
        ' parse.
        Dim results() As Object = Me.Invoke("fensavo_get_status_live_collectors", New Object() {open_key})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Wraps the single argument in a one-element array, in the same shape the blocking form
    ''' builds.
    ''' </summary>
    Public Function Beginfensavo_get_status_live_collectors(ByVal open_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_status_live_collectors", New Object() {open_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns Nothing if the response carried no value, since CType to String leaves Nothing
    ''' unchanged.
    ''' </summary>
    Public Function Endfensavo_get_status_live_collectors(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_status_live_collectorsAsync(ByVal open_key As String)
        Me.fensavo_get_status_live_collectorsAsync(open_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Overlapping calls made with the same userState would be indistinguishable in the Completed
    ''' event, so a caller running several at once should pass a distinct object for each.
    ''' </summary>
    Public Overloads Sub fensavo_get_status_live_collectorsAsync(ByVal open_key As String, ByVal userState As Object)
        If (Me.fensavo_get_status_live_collectorsOperationCompleted Is Nothing) Then
            Me.fensavo_get_status_live_collectorsOperationCompleted = AddressOf Me.Onfensavo_get_status_live_collectorsOperationCompleted
        End If
        ' The completion callback passed here is the field assigned just above, so it is never
        ' Nothing at this point.
        Me.InvokeAsync("fensavo_get_status_live_collectors", New Object() {open_key}, Me.fensavo_get_status_live_collectorsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion to fensavo_get_status_live_collectorsCompleted. Without a subscriber, the
    ''' outcome is discarded.
    ''' </summary>
    Private Sub Onfensavo_get_status_live_collectorsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_status_live_collectorsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object is created once per completed call, just before the event is raised.
            RaiseEvent fensavo_get_status_live_collectorsCompleted(Me, New fensavo_get_status_live_collectorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The _2 variant takes the same open_key and also returns a String, but it is a separate
    ''' server operation with its own SOAPAction, so the two are not interchangeable on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_live_collectors_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_status_live_collectors_2(ByVal open_key As String) As String
        ' The operation name here must keep its _2 suffix. Dropping it would send the request to
        ' the unnumbered operation and its metadata.
        Dim results() As Object = Me.Invoke("fensavo_get_status_live_collectors_2", New Object() {open_key})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin half of the _2 pair. Pass its IAsyncResult only to
    ''' Endfensavo_get_status_live_collectors_2.
    ''' </summary>
    Public Function Beginfensavo_get_status_live_collectors_2(ByVal open_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_status_live_collectors_2", New Object() {open_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any fault from the _2 call surfaces as an exception here.
    ''' </summary>
    Public Function Endfensavo_get_status_live_collectors_2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_status_live_collectors_2Async(ByVal open_key As String)
        Me.fensavo_get_status_live_collectors_2Async(open_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy callback setup as the other operations, kept in a field of its own so completions
    ''' of different operations never cross.
    ''' </summary>
    Public Overloads Sub fensavo_get_status_live_collectors_2Async(ByVal open_key As String, ByVal userState As Object)
        If (Me.fensavo_get_status_live_collectors_2OperationCompleted Is Nothing) Then
            Me.fensavo_get_status_live_collectors_2OperationCompleted = AddressOf Me.Onfensavo_get_status_live_collectors_2OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_status_live_collectors_2", New Object() {open_key}, Me.fensavo_get_status_live_collectors_2OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_status_live_collectors_2OperationCompleted(ByVal arg As Object)
        ' A missing subscriber is checked for on every call, so handlers may be attached or
        ' removed between calls.
        If (Not (Me.fensavo_get_status_live_collectors_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_status_live_collectors_2Completed(Me, New fensavo_get_status_live_collectors_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another open_key-only operation that returns its answer as a single String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_dead_collectors", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_status_dead_collectors(ByVal open_key As String) As String
        ' Single argument, single String result from slot 0.
        Dim results() As Object = Me.Invoke("fensavo_get_status_dead_collectors", New Object() {open_key})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' asyncState is handed back unchanged on the IAsyncResult for the callback to use.
    ''' </summary>
    Public Function Beginfensavo_get_status_dead_collectors(ByVal open_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_status_dead_collectors", New Object() {open_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_status_dead_collectors(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_status_dead_collectorsAsync(ByVal open_key As String)
        Me.fensavo_get_status_dead_collectorsAsync(open_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' The first call on this instance assigns the callback, and later calls reuse it.
    ''' </summary>
    Public Overloads Sub fensavo_get_status_dead_collectorsAsync(ByVal open_key As String, ByVal userState As Object)
        If (Me.fensavo_get_status_dead_collectorsOperationCompleted Is Nothing) Then
            Me.fensavo_get_status_dead_collectorsOperationCompleted = AddressOf Me.Onfensavo_get_status_dead_collectorsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_status_dead_collectors", New Object() {open_key}, Me.fensavo_get_status_dead_collectorsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_status_dead_collectorsOperationCompleted(ByVal arg As Object)
        ' Skips building the args when no handler is attached.
        If (Not (Me.fensavo_get_status_dead_collectorsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_status_dead_collectorsCompleted(Me, New fensavo_get_status_dead_collectorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shares the request shape of the unnumbered dead-collector call, but the SOAPAction and
    ''' element names carry the _2 suffix.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_dead_collectors_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_status_dead_collectors_2(ByVal open_key As String) As String
        ' Blocking round trip with a one-element argument array.
        Dim results() As Object = Me.Invoke("fensavo_get_status_dead_collectors_2", New Object() {open_key})
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_get_status_dead_collectors_2(ByVal open_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_status_dead_collectors_2", New Object() {open_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_status_dead_collectors_2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_status_dead_collectors_2Async(ByVal open_key As String)
        Me.fensavo_get_status_dead_collectors_2Async(open_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the _2 call without blocking, and the reply is delivered through
    ''' fensavo_get_status_dead_collectors_2Completed.
    ''' </summary>
    Public Overloads Sub fensavo_get_status_dead_collectors_2Async(ByVal open_key As String, ByVal userState As Object)
        If (Me.fensavo_get_status_dead_collectors_2OperationCompleted Is Nothing) Then
            Me.fensavo_get_status_dead_collectors_2OperationCompleted = AddressOf Me.Onfensavo_get_status_dead_collectors_2OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_status_dead_collectors_2", New Object() {open_key}, Me.fensavo_get_status_dead_collectors_2OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_status_dead_collectors_2OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_status_dead_collectors_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_status_dead_collectors_2Completed(Me, New fensavo_get_status_dead_collectors_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The _3 variant differs from the earlier dead-collector calls in its return type: the
    ''' response element is read back as a DataSet instead of a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_dead_collectors_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_status_dead_collectors_3(ByVal open_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_status_dead_collectors_3", New Object() {open_key})
        ' The cast is to DataSet here, unlike the String casts of the _2 and unnumbered forms.
        ' Changing one signature without the other would make this cast fail at run time.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_status_dead_collectors_3(ByVal open_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_status_dead_collectors_3", New Object() {open_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_status_dead_collectors_3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke yields the same array layout as Invoke, so slot 0 is again the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_status_dead_collectors_3Async(ByVal open_key As String)
        Me.fensavo_get_status_dead_collectors_3Async(open_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_status_dead_collectors_3Async(ByVal open_key As String, ByVal userState As Object)
        ' Lazily points this operation's callback field at its own handler.
        If (Me.fensavo_get_status_dead_collectors_3OperationCompleted Is Nothing) Then
            Me.fensavo_get_status_dead_collectors_3OperationCompleted = AddressOf Me.Onfensavo_get_status_dead_collectors_3OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_status_dead_collectors_3", New Object() {open_key}, Me.fensavo_get_status_dead_collectors_3OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_status_dead_collectors_3OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_status_dead_collectors_3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_status_dead_collectors_3Completed(Me, New fensavo_get_status_dead_collectors_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' open_key-only operation that returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_transaction_queue", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_transaction_queue(ByVal open_key As String) As String
        ' With Option Strict Off the language would convert implicitly, but the explicit CType
        ' keeps the String conversion visible at the point of return.
        Dim results() As Object = Me.Invoke("fensavo_get_transaction_queue", New Object() {open_key})
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_get_transaction_queue(ByVal open_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_transaction_queue", New Object() {open_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_transaction_queue(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_transaction_queueAsync(ByVal open_key As String)
        Me.fensavo_get_transaction_queueAsync(open_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Routes completion to Onfensavo_get_transaction_queueOperationCompleted, which raises the
    ''' typed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_transaction_queueAsync(ByVal open_key As String, ByVal userState As Object)
        If (Me.fensavo_get_transaction_queueOperationCompleted Is Nothing) Then
            Me.fensavo_get_transaction_queueOperationCompleted = AddressOf Me.Onfensavo_get_transaction_queueOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_transaction_queue", New Object() {open_key}, Me.fensavo_get_transaction_queueOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_transaction_queueOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_transaction_queueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_transaction_queueCompleted(Me, New fensavo_get_transaction_queueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five string parameters: three that identify the caller and machine, plus stop_number and
    ''' stop_reason. Numeric-looking values still travel as strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_text", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_text(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As String, ByVal stop_reason As String) As String
        ' For example, arguments ("1", "k", "m", "7", "r") become the array {"1", "k", "m", "7",
        ' "r"}. Slot 3 is sent as stop_number and slot 4 as stop_reason, so swapping the two
        ' parameters silently changes the request.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_text", New Object() {company_id, company_key, machine_id, stop_number, stop_reason})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' callback and asyncState come after the five operation arguments and are not sent to the
    ''' server.
    ''' </summary>
    Public Function Beginfensavo_get_stop_reason_text(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_stop_reason_text", New Object() {company_id, company_key, machine_id, stop_number, stop_reason}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_text(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As String, ByVal stop_reason As String)
        Me.fensavo_get_stop_reason_textAsync(company_id, company_key, machine_id, stop_number, stop_reason, Nothing)
    End Sub
    
    ''' <summary>
    ''' The five values are passed in the same order as in the blocking form.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_reason_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As String, ByVal stop_reason As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_reason_textOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reason_textOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_textOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_stop_reason_text", New Object() {company_id, company_key, machine_id, stop_number, stop_reason}, Me.fensavo_get_stop_reason_textOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the context captured at call time, so a handler may touch UI state when the call
    ''' started on a UI thread.
    ''' </summary>
    Private Sub Onfensavo_get_stop_reason_textOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_stop_reason_textCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_stop_reason_textCompleted(Me, New fensavo_get_stop_reason_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here keyed by system_code alone. It returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_host_alive_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_host_alive_status(ByVal system_code As String) As String
        ' One-element argument array, with the String result taken from slot 0.
        Dim results() As Object = Me.Invoke("fensavo_get_host_alive_status", New Object() {system_code})
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_get_host_alive_status(ByVal system_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_host_alive_status", New Object() {system_code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_host_alive_status(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_host_alive_statusAsync(ByVal system_code As String)
        Me.fensavo_get_host_alive_statusAsync(system_code, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy callback pattern, applied to this operation's own field.
    ''' </summary>
    Public Overloads Sub fensavo_get_host_alive_statusAsync(ByVal system_code As String, ByVal userState As Object)
        If (Me.fensavo_get_host_alive_statusOperationCompleted Is Nothing) Then
            Me.fensavo_get_host_alive_statusOperationCompleted = AddressOf Me.Onfensavo_get_host_alive_statusOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_host_alive_status", New Object() {system_code}, Me.fensavo_get_host_alive_statusOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_host_alive_statusOperationCompleted(ByVal arg As Object)
        ' When the event has no handlers the completed result is dropped.
        If (Not (Me.fensavo_get_host_alive_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_host_alive_statusCompleted(Me, New fensavo_get_host_alive_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Needs only company_id and company_key, with no machine_id, and returns the reasons as one
    ''' String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_generic_stop_reasons", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_generic_stop_reasons(ByVal company_id As String, ByVal company_key As String) As String
        ' The two arguments go in parameter order: company_id in slot 0 and company_key in slot 1.
        Dim results() As Object = Me.Invoke("fensavo_get_generic_stop_reasons", New Object() {company_id, company_key})
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_get_generic_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_generic_stop_reasons", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_generic_stop_reasons(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_generic_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_generic_stop_reasonsAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_generic_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_generic_stop_reasonsOperationCompleted Is Nothing) Then
            Me.fensavo_get_generic_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_generic_stop_reasonsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_generic_stop_reasons", New Object() {company_id, company_key}, Me.fensavo_get_generic_stop_reasonsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_generic_stop_reasonsOperationCompleted(ByVal arg As Object)
        ' Relays the outcome only if fensavo_get_generic_stop_reasonsCompleted has a subscriber.
        If (Not (Me.fensavo_get_generic_stop_reasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_generic_stop_reasonsCompleted(Me, New fensavo_get_generic_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same two arguments as fensavo_get_generic_stop_reasons, but its own operation, and the
    ''' response is deserialized into a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_generic_stop_reasons_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_generic_stop_reasons_ds(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Casts slot 0 to DataSet. A reply without a value yields Nothing.
        Dim results() As Object = Me.Invoke("fensavo_get_generic_stop_reasons_ds", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the DataSet variant. Its IAsyncResult belongs only with
    ''' Endfensavo_get_generic_stop_reasons_ds.
    ''' </summary>
    Public Function Beginfensavo_get_generic_stop_reasons_ds(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_generic_stop_reasons_ds", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the DataSet reply is available, and throws any fault the call produced.
    ''' </summary>
    Public Function Endfensavo_get_generic_stop_reasons_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_generic_stop_reasons_dsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_generic_stop_reasons_dsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the DataSet variant without blocking, and carries userState through to the Completed
    ''' event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_generic_stop_reasons_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_generic_stop_reasons_dsOperationCompleted Is Nothing) Then
            Me.fensavo_get_generic_stop_reasons_dsOperationCompleted = AddressOf Me.Onfensavo_get_generic_stop_reasons_dsOperationCompleted
        End If
        ' The completion delegate is assigned just before this call, and the two-element array
        ' matches the blocking form's order.
        Me.InvokeAsync("fensavo_get_generic_stop_reasons_ds", New Object() {company_id, company_key}, Me.fensavo_get_generic_stop_reasons_dsOperationCompleted, userState)
    End Sub
    
End Class
