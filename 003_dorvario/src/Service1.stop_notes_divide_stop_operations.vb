' Client-side SOAP proxy members that send stop-reason, stop-note, machine-status and
' uncoded-stop-count updates to a remote web service and hand back its string reply. Each
' operation has up to three call styles that share one wire operation name: a blocking call
' through Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and Async overloads. The
' Async overloads go through InvokeAsync to a private completion handler, which raises a typed
' Completed event. The base class uses the operation name string and the order of the parameter
' array to find the method's SOAP metadata and to map values onto wire elements, so both must
' match the method's declared parameters. Per-operation delegate fields hold the completion
' callbacks; each is created on first use and reused afterwards.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System


Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the stop-splitting request without blocking and returns the IAsyncResult that must
    ''' later go to the matching End function to collect the reply. The callback, if given, runs
    ''' when the request finishes, and asyncState comes back unchanged as the result's AsyncState.
    ''' Only the eleven data arguments are sent; callback and asyncState stay on the client.
    ''' </summary>
    Public Function Beginfensavo_divide_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason1 As String, ByVal old_stop_reason1 As String, ByVal stop_reason2 As String, ByVal old_stop_reason2 As String, ByVal stop_date1 As Date, ByVal start_date2 As Date, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The eleven values are packed in declaration order, with stop_number at index 3 and the
        ' two dates at indexes 8 and 9. The base class maps them by position onto the parameters
        ' of the method with this name, so reordering the array would send values under the wrong
        ' element names.
        Return Me.BeginInvoke("fensavo_divide_stop_reason", New Object() {company_id, company_key, machine_id, stop_number, stop_reason1, old_stop_reason1, stop_reason2, old_stop_reason2, stop_date1, start_date2, who}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the request started by the Begin function completes, then returns its string
    ''' reply. It must receive the exact IAsyncResult that Begin returned. Errors from the call,
    ''' such as a SOAP fault or a transport failure, are thrown here rather than from Begin.
    ''' </summary>
    Public Function Endfensavo_divide_stop_reason(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke returns the response values in an array whose first slot holds the return
        ' value. This operation has no ByRef parameters, so that slot is the only one read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' If the reply element was missing or nil, results(0) is Nothing, and CType then yields
        ' Nothing rather than throwing, so callers must allow for a null reply.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the event-based call with no user state. The reply then reaches the caller only
    ''' through the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_divide_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason1 As String, ByVal old_stop_reason1 As String, ByVal stop_reason2 As String, ByVal old_stop_reason2 As String, ByVal stop_date1 As Date, ByVal start_date2 As Date, ByVal who As String)
        ' With Nothing as userState, CancelAsync cannot single this call out, and Completed
        ' handlers cannot tell it apart from other concurrent calls of the same operation.
        Me.fensavo_divide_stop_reasonAsync(company_id, company_key, machine_id, stop_number, stop_reason1, old_stop_reason1, stop_reason2, old_stop_reason2, stop_date1, start_date2, who, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the stop-splitting request on the event-based pattern and returns at once. The
    ''' userState object comes back in the Completed event's arguments and is the key CancelAsync
    ''' uses, so each concurrent call should get its own object.
    ''' </summary>
    Public Overloads Sub fensavo_divide_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason1 As String, ByVal old_stop_reason1 As String, ByVal stop_reason2 As String, ByVal old_stop_reason2 As String, ByVal stop_date1 As Date, ByVal start_date2 As Date, ByVal who As String, ByVal userState As Object)
        ' The completion delegate is built only on the first call and cached in a field, so later
        ' calls on this proxy instance reuse the same delegate instead of allocating a new one.
        If (Me.fensavo_divide_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_divide_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_divide_stop_reasonOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion delegate,
        ' and with it the Completed event, runs in that context, for example on a UI thread when
        ' one started the call.
        Me.InvokeAsync("fensavo_divide_stop_reason", New Object() {company_id, company_key, machine_id, stop_number, stop_reason1, old_stop_reason1, stop_reason2, old_stop_reason2, stop_date1, start_date2, who}, Me.fensavo_divide_stop_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs that InvokeAsync passes as a plain Object and turns it
    ''' into this operation's typed Completed event. It is reached only through the delegate cached
    ''' by the Async overload.
    ''' </summary>
    Private Sub Onfensavo_divide_stop_reasonOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is subscribed. Checking it
        ' first skips building the argument object when nobody is listening, and in that case the
        ' completion, including any error, is discarded.
        If (Not (Me.fensavo_divide_stop_reasonCompletedEvent) Is Nothing) Then
            ' For calls routed through InvokeAsync this cast always succeeds, because that is the
            ' argument type InvokeAsync hands to its callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on as received. A handler should
            ' check Error and Cancelled before using the reply, because Results holds no valid
            ' reply when either is set.
            RaiseEvent fensavo_divide_stop_reasonCompleted(Me, New fensavo_divide_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document-literal, wrapped binding: the request body is one element named after the
    ''' operation, and its children carry the parameter names. Renaming a parameter here changes the
    ''' XML that is sent. The first argument is the SOAPAction value the request is dispatched on.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_current_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_current_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' Sends the request and blocks the calling thread until the reply arrives or the request
        ' times out. A fault returned by the service surfaces as a SoapException thrown from this
        ' line.
        Dim results() As Object = Me.Invoke("fensavo_update_current_stop_reason", New Object() {company_id, company_key, machine_id})
        ' The single return slot holds the service's string reply, or Nothing if the reply element
        ' was absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of the current-stop-reason update, taking the same three identifying
    ''' arguments as the blocking call. Pair every call with the End function so that the result and
    ''' any error are observed.
    ''' </summary>
    Public Function Beginfensavo_update_current_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_current_stop_reason", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the request identified by asyncResult and returns its reply. Calling it before the
    ''' request completes blocks the caller until the service answers.
    ''' </summary>
    Public Function Endfensavo_update_current_stop_reason(ByVal asyncResult As System.IAsyncResult) As String
        ' If the request failed, EndInvoke throws the stored exception here, so error handling
        ' belongs around the End call rather than the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the update with no user state, so Completed handlers cannot tell concurrent calls of
    ''' this operation apart.
    ''' </summary>
    Public Overloads Sub fensavo_update_current_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_update_current_stop_reasonAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. The reply arrives through the Completed event raised by the handler below,
    ''' with userState passed back unchanged.
    ''' </summary>
    Public Overloads Sub fensavo_update_current_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Same lazy caching as the other operations: the delegate field is filled once per proxy
        ' instance.
        If (Me.fensavo_update_current_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_update_current_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_update_current_stop_reasonOperationCompleted
        End If
        ' Only the three identifying values are sent; the delegate and userState stay local to the
        ' client.
        Me.InvokeAsync("fensavo_update_current_stop_reason", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_current_stop_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion arguments into this operation's own Completed event, and
    ''' does so only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_current_stop_reasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_current_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_current_stop_reasonCompleted(Me, New fensavo_update_current_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a manually chosen machine status string. machine_status is passed through with no
    ''' client-side check, so any validation happens only at the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_manual_machine_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_manual_machine_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_status As String) As String
        ' Four values in parameter order, with machine_status at index 3, serialised under that
        ' element name.
        Dim results() As Object = Me.Invoke("fensavo_update_manual_machine_status", New Object() {company_id, company_key, machine_id, machine_status})
        ' The reply string is returned as received; this proxy does not interpret it.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the machine-status update. Pass the returned IAsyncResult to the End
    ''' function to get the reply or the error.
    ''' </summary>
    Public Function Beginfensavo_update_manual_machine_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_manual_machine_status", New Object() {company_id, company_key, machine_id, machine_status}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_manual_machine_status(ByVal asyncResult As System.IAsyncResult) As String
        ' A fault or transport error from the status update is thrown here, not at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the status update with no user state attached.
    ''' </summary>
    Public Overloads Sub fensavo_update_manual_machine_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_status As String)
        Me.fensavo_update_manual_machine_statusAsync(company_id, company_key, machine_id, machine_status, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the status update. A distinct userState object per concurrent call lets
    ''' CancelAsync and the Completed handler tell the calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_update_manual_machine_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_status As String, ByVal userState As Object)
        If (Me.fensavo_update_manual_machine_statusOperationCompleted Is Nothing) Then
            Me.fensavo_update_manual_machine_statusOperationCompleted = AddressOf Me.Onfensavo_update_manual_machine_statusOperationCompleted
        End If
        ' InvokeAsync returns immediately; the reply or error is delivered later to the cached
        ' delegate.
        Me.InvokeAsync("fensavo_update_manual_machine_status", New Object() {company_id, company_key, machine_id, machine_status}, Me.fensavo_update_manual_machine_statusOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_manual_machine_statusOperationCompleted(ByVal arg As Object)
        ' With no handler subscribed, the completion of the status update is dropped without any
        ' notice.
        If (Not (Me.fensavo_update_manual_machine_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the same Results, Error, Cancelled and UserState that
            ' InvokeAsync produced.
            RaiseEvent fensavo_update_manual_machine_statusCompleted(Me, New fensavo_update_manual_machine_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reports a count of uncoded stops as an Integer, written as decimal text in the stops
    ''' element, so a count of 7 is sent as 7. No range check is made here: zero or a negative count
    ''' is sent as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_uncoded_stops_24h", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_uncoded_stops_24h(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stops As Integer) As String
        ' stops is boxed into the Object array at index 3, and the serializer writes it according
        ' to the parameter's declared Integer type.
        Dim results() As Object = Me.Invoke("fensavo_update_uncoded_stops_24h", New Object() {company_id, company_key, machine_id, stops})
        ' The service's reply string, or Nothing when the reply element was empty.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the uncoded-stop update, with the count at the same position as in the
    ''' blocking call.
    ''' </summary>
    Public Function Beginfensavo_update_uncoded_stops_24h(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stops As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_uncoded_stops_24h", New Object() {company_id, company_key, machine_id, stops}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_uncoded_stops_24h(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the uncoded-stop request completes and rethrows any failure it recorded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the uncoded-stop update with no user state, so a Completed handler sees UserState as
    ''' Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_update_uncoded_stops_24hAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stops As Integer)
        Me.fensavo_update_uncoded_stops_24hAsync(company_id, company_key, machine_id, stops, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the uncoded-stop update; userState is returned in the Completed
    ''' arguments and identifies the call for CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_update_uncoded_stops_24hAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stops As Integer, ByVal userState As Object)
        ' The delegate is created once per proxy instance and shared by every later call of this
        ' operation.
        If (Me.fensavo_update_uncoded_stops_24hOperationCompleted Is Nothing) Then
            Me.fensavo_update_uncoded_stops_24hOperationCompleted = AddressOf Me.Onfensavo_update_uncoded_stops_24hOperationCompleted
        End If
        ' The same four values as the blocking call, in the same order, so the request body is
        ' identical whichever style is used.
        Me.InvokeAsync("fensavo_update_uncoded_stops_24h", New Object() {company_id, company_key, machine_id, stops}, Me.fensavo_update_uncoded_stops_24hOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_uncoded_stops_24hOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached to the uncoded-stop Completed event.
        If (Not (Me.fensavo_update_uncoded_stops_24hCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the proxy instance as sender together with the typed arguments.
            RaiseEvent fensavo_update_uncoded_stops_24hCompleted(Me, New fensavo_update_uncoded_stops_24hCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Updates a single stop's note and reason. insert_into is sent as an XML boolean, true or
    ''' false. Both the new and the previous stop reason are sent, so the caller must supply the old
    ''' value it read earlier; the client does not compare the two.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_note", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_stop_note(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Nine values in declaration order: identifiers at 0 to 2, stop_number at 3, stop_note at
        ' 4, insert_into at 5, the new and old reasons at 6 and 7, and who at 8.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_note", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who})
        ' The string reply of the stop-note update, or Nothing when it is absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the stop-note update. The nine data arguments match the blocking call exactly
    ''' and are followed by the client-only callback and state.
    ''' </summary>
    Public Function Beginfensavo_update_stop_note(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_note", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the stop-note reply for the given IAsyncResult, blocking until it is available.
    ''' </summary>
    Public Function Endfensavo_update_stop_note(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the stop-note update with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_noteAsync(company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the stop-note update. The reply comes through the Completed event, and
    ''' userState must be unique among concurrent calls if it is to be used with CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        ' The delegate field is filled once and reused by every later stop-note call on this
        ' instance.
        If (Me.fensavo_update_stop_noteOperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_noteOperationCompleted = AddressOf Me.Onfensavo_update_stop_noteOperationCompleted
        End If
        ' Same nine-element array and order as the blocking stop-note call.
        Me.InvokeAsync("fensavo_update_stop_note", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_noteOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_noteOperationCompleted(ByVal arg As Object)
        ' The typed event is raised only when a handler is subscribed.
        If (Not (Me.fensavo_update_stop_noteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the stop-note-specific argument object from the generic completion data.
            RaiseEvent fensavo_update_stop_noteCompleted(Me, New fensavo_update_stop_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string ends in _2_6, and that suffix alone separates this request from the plain
    ''' stop-note update on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_note_2_6", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_stop_note_2_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Same payload shape as fensavo_update_stop_note. Only the operation name differs, which
        ' routes the request to a separate service operation.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_note_2_6", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who})
        ' Returns the reply of the _2_6 operation, or Nothing if the reply element was absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the _2_6 operation. Its IAsyncResult must be ended with the _2_6 End function,
    ''' not the plain stop-note one.
    ''' </summary>
    Public Function Beginfensavo_update_stop_note_2_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_note_2_6", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_stop_note_2_6(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the _2_6 request finishes and throws any error it recorded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the _2_6 operation with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_note_2_6Async(company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the _2_6 operation, with userState handed back in the Completed
    ''' arguments.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance for the _2_6 operation.
        If (Me.fensavo_update_stop_note_2_6OperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_note_2_6OperationCompleted = AddressOf Me.Onfensavo_update_stop_note_2_6OperationCompleted
        End If
        ' The operation name here must stay _2_6 so that the request matches this method's SOAP
        ' metadata.
        Me.InvokeAsync("fensavo_update_stop_note_2_6", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_note_2_6OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_note_2_6OperationCompleted(ByVal arg As Object)
        ' No arguments are built when the _2_6 Completed event has no subscribers.
        If (Not (Me.fensavo_update_stop_note_2_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the _2_6 completion data to handlers as typed arguments.
            RaiseEvent fensavo_update_stop_note_2_6Completed(Me, New fensavo_update_stop_note_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Nine-parameter stop-note operation selected by the _3_0 action name. The _N, _R and _S
    ''' operations below use exactly the same parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_note_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_stop_note_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Same nine-value array as the other stop-note operations, sent under the _3_0 operation
        ' name.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_note_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who})
        ' The _3_0 reply string, or Nothing when it is missing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the _3_0 operation. End it with the _3_0 End function.
    ''' </summary>
    Public Function Beginfensavo_update_stop_note_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_note_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_stop_note_3_0(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the _3_0 request completes and rethrows any failure it recorded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the _3_0 operation with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_note_3_0Async(company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the _3_0 operation. The reply arrives through its own Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        ' The _3_0 delegate is cached on first use, like the others.
        If (Me.fensavo_update_stop_note_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_note_3_0OperationCompleted = AddressOf Me.Onfensavo_update_stop_note_3_0OperationCompleted
        End If
        ' Uses the same nine-value array, sent under the _3_0 operation name.
        Me.InvokeAsync("fensavo_update_stop_note_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_note_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_note_3_0OperationCompleted(ByVal arg As Object)
        ' The _3_0 Completed event is raised only when a handler is attached.
        If (Not (Me.fensavo_update_stop_note_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the _3_0 completion data on as typed arguments.
            RaiseEvent fensavo_update_stop_note_3_0Completed(Me, New fensavo_update_stop_note_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action string for the _N variant. Apart from the operation name, the request body has the
    ''' same nine elements as _3_0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_note_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_stop_note_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Identical signature to fensavo_update_stop_note_3_0. Only the operation name sent to the
        ' service differs.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_note_3_0_N", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who})
        ' Returns the _N reply as sent, or Nothing when the reply element was absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the _N variant. Its IAsyncResult must be ended with the _N End function.
    ''' </summary>
    Public Function Beginfensavo_update_stop_note_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match fensavo_update_stop_note_3_0_N exactly, or the metadata
        ' lookup fails.
        Return Me.BeginInvoke("fensavo_update_stop_note_3_0_N", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_stop_note_3_0_N(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the _N request completes; any fault is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the _N variant with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_note_3_0_NAsync(company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the _N variant, with userState handed back unchanged in the Completed
    ''' arguments.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        ' The _N delegate is created once per proxy instance.
        If (Me.fensavo_update_stop_note_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_note_3_0_NOperationCompleted = AddressOf Me.Onfensavo_update_stop_note_3_0_NOperationCompleted
        End If
        ' The name string here is _N as well, matching the blocking and Begin forms.
        Me.InvokeAsync("fensavo_update_stop_note_3_0_N", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_note_3_0_NOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_note_3_0_NOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the _N Completed event has no subscribers.
        If (Not (Me.fensavo_update_stop_note_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the _N-specific argument object from the generic completion data.
            RaiseEvent fensavo_update_stop_note_3_0_NCompleted(Me, New fensavo_update_stop_note_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action string for the _R variant, which has the same nine-parameter body as _3_0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_note_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_stop_note_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Identical signature to fensavo_update_stop_note_3_0. Only the operation name sent
        ' differs.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_note_3_0_R", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who})
        ' The _R reply string, or Nothing when it is missing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the _R variant. End it with the _R End function.
    ''' </summary>
    Public Function Beginfensavo_update_stop_note_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_note_3_0_R", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_stop_note_3_0_R(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the _R request completes and throws any error it recorded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the _R variant with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_note_3_0_RAsync(company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the _R variant; userState identifies the call for CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        ' The _R delegate is cached on first use.
        If (Me.fensavo_update_stop_note_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_note_3_0_ROperationCompleted = AddressOf Me.Onfensavo_update_stop_note_3_0_ROperationCompleted
        End If
        ' The same nine values, sent under the _R operation name.
        Me.InvokeAsync("fensavo_update_stop_note_3_0_R", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_note_3_0_ROperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_note_3_0_ROperationCompleted(ByVal arg As Object)
        ' The _R Completed event is raised only when a handler is attached.
        If (Not (Me.fensavo_update_stop_note_3_0_RCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the _R completion data on as typed arguments.
            RaiseEvent fensavo_update_stop_note_3_0_RCompleted(Me, New fensavo_update_stop_note_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action string for the _S variant, which has the same nine-parameter body as _3_0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_note_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_stop_note_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Blocking call for the _S variant. It returns only after the reply arrives or a fault is
        ' thrown.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_note_3_0_S", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who})
        ' The _S reply string, or Nothing when the reply element was absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the _S variant. Its IAsyncResult must be ended with the _S End function.
    ''' </summary>
    Public Function Beginfensavo_update_stop_note_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_note_3_0_S", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_stop_note_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the _S request completes and rethrows any failure it recorded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the _S variant with no user state by calling the overload that takes userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_note_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        ' Forwards all nine values unchanged and passes Nothing as the user state.
        Me.fensavo_update_stop_note_3_0_SAsync(company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who, Nothing)
    End Sub
    
End Class
