' Exposes remote SOAP operations as .NET methods, each sending an ordered argument array to the
' base SoapHttpClientProtocol and turning the reply back into an Integer, Boolean, String or
' DataSet. Operations appear in up to three calling styles over the same array: a blocking call
' through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and event-based Async overloads
' over InvokeAsync. The event-based path finishes in a private handler that raises the matching
' Completed event. The only per-operation state is a lazily created callback delegate field plus
' the event's hidden backing field, while endpoint and connection settings live on the shared base
' instance. A Begin call must be paired with an End call on the same IAsyncResult.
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
    ''' The handler runs through the SendOrPostCallback that InvokeAsync was given, on the
    ''' synchronization context captured when the call started, so UI handlers may touch controls
    ''' directly. The Nothing check on the event's hidden backing field skips building the event
    ''' args when no handler is attached, since RaiseEvent alone would do nothing in that case.
    ''' </summary>
    Private Sub Onfensavo_report_scrapOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_scrapCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' calls started that way. When the call faulted or failed in transport, Error is set
            ' and Results may be empty, so handlers should check Error and Cancelled before
            ' reading the result.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged, so a handler can match the
            ' event to the userState given when the call began.
            RaiseEvent fensavo_report_scrapCompleted(Me, New fensavo_report_scrapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This attribute fixes the SOAPAction and the namespace of the request and response wrapper
    ''' elements. In Wrapped style the body is one element named after the method, with one child
    ''' per parameter named after that parameter, so renaming company_id or company_key changes what
    ''' goes on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sf265_find_and_start_work_order_from_qps",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_sf265_find_and_start_work_order_from_qps(ByVal company_id As String, ByVal company_key As String) As Integer
        ' Invoke finds this method by the name string and serializes the array against its
        ' parameter list. The array order must therefore match the signature exactly, company_id
        ' first and company_key second. The call blocks until the reply arrives, and a SOAP fault
        ' surfaces here as a SoapException rather than as a return value.
        Dim results() As Object = Me.Invoke("fensavo_sf265_find_and_start_work_order_from_qps", New Object() {company_id, company_key})
        ' results(0) holds the return element, and later slots would hold ByRef values, of which
        ' this signature has none. With Option Strict Off, CType turns a Nothing in this slot into
        ' 0 rather than throwing.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Starts the same request and returns at once. The callback runs on a worker thread rather
    ''' than the caller's synchronization context, and asyncState comes back as the AsyncState of
    ''' the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_sf265_find_and_start_work_order_from_qps(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_sf265_find_and_start_work_order_from_qps", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult returned by the matching Begin method. EndInvoke waits if the call is
    ''' still running and rethrows any fault or transport error raised on the background thread.
    ''' </summary>
    Public Function Endfensavo_sf265_find_and_start_work_order_from_qps(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Completions from calls started this way all report a UserState
    ''' of Nothing, so several running at once cannot be told apart in the event.
    ''' </summary>
    Public Overloads Sub fensavo_sf265_find_and_start_work_order_from_qpsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_sf265_find_and_start_work_order_from_qpsAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_sf265_find_and_start_work_order_from_qpsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on the first Async call and reused afterwards, so every later
        ' call hands InvokeAsync the same callback instance instead of allocating a new one.
        If (Me.fensavo_sf265_find_and_start_work_order_from_qpsOperationCompleted Is Nothing) Then
            Me.fensavo_sf265_find_and_start_work_order_from_qpsOperationCompleted = AddressOf Me.Onfensavo_sf265_find_and_start_work_order_from_qpsOperationCompleted
        End If
        ' InvokeAsync returns immediately. The result or the exception arrives only through the
        ' Completed event raised by the handler wired above, and userState is what CancelAsync
        ' uses to pick out this call.
        Me.InvokeAsync("fensavo_sf265_find_and_start_work_order_from_qps", New Object() {company_id, company_key}, Me.fensavo_sf265_find_and_start_work_order_from_qpsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler packs the boxed Integer reply into the operation-specific args type, whose
    ''' constructor receives the whole Results array rather than only slot 0.
    ''' </summary>
    Private Sub Onfensavo_sf265_find_and_start_work_order_from_qpsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_sf265_find_and_start_work_order_from_qpsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_sf265_find_and_start_work_order_from_qpsCompleted(Me, New fensavo_sf265_find_and_start_work_order_from_qpsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request namespace and parameter list as the start operation. Only the SOAPAction and
    ''' wrapper element name tell the two apart on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sf265_stop_work_order_from_qps",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_sf265_stop_work_order_from_qps(ByVal company_id As String, ByVal company_key As String) As Integer
        ' The request carries only the two company values and no other identifying argument. Any
        ' choice of target for this operation is therefore made by the server from those values
        ' alone.
        Dim results() As Object = Me.Invoke("fensavo_sf265_stop_work_order_from_qps", New Object() {company_id, company_key})
        ' The Integer is passed back without any check here, so its meaning is entirely what the
        ' server puts in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin half of the stop operation. Until the matching End call, the IAsyncResult is the only
    ''' handle to the pending request.
    ''' </summary>
    Public Function Beginfensavo_sf265_stop_work_order_from_qps(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_sf265_stop_work_order_from_qps", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke deserializes according to the operation recorded in the IAsyncResult, not
    ''' according to this method. An IAsyncResult from a Begin call that returns a DataSet would
    ''' make this Integer cast throw InvalidCastException.
    ''' </summary>
    Public Function Endfensavo_sf265_stop_work_order_from_qps(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Delegates to the userState overload with Nothing, so the Completed event's UserState is
    ''' Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_sf265_stop_work_order_from_qpsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_sf265_stop_work_order_from_qpsAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_sf265_stop_work_order_from_qpsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Each operation keeps its own delegate field, so wiring this one never changes the
        ' callback used by any other operation.
        If (Me.fensavo_sf265_stop_work_order_from_qpsOperationCompleted Is Nothing) Then
            Me.fensavo_sf265_stop_work_order_from_qpsOperationCompleted = AddressOf Me.Onfensavo_sf265_stop_work_order_from_qpsOperationCompleted
        End If
        ' Same two-element array as the blocking call. Keeping the three call styles' arrays
        ' identical is what makes them interchangeable for this operation.
        Me.InvokeAsync("fensavo_sf265_stop_work_order_from_qps", New Object() {company_id, company_key}, Me.fensavo_sf265_stop_work_order_from_qpsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the stop operation's own Completed event. A handler attached to the start operation's
    ''' event does not see these completions.
    ''' </summary>
    Private Sub Onfensavo_sf265_stop_work_order_from_qpsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_sf265_stop_work_order_from_qpsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_sf265_stop_work_order_from_qpsCompleted(Me, New fensavo_sf265_stop_work_order_from_qpsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sf265_find_and_start_work_order_from_qps_old",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_sf265_find_and_start_work_order_from_qps_old(ByVal company_id As String, ByVal company_key As String) As Integer
        ' This operation has its own SOAPAction and element name, distinct from
        ' fensavo_sf265_find_and_start_work_order_from_qps. A server that lacks it answers with a
        ' fault, thrown from Invoke.
        Dim results() As Object = Me.Invoke("fensavo_sf265_find_and_start_work_order_from_qps_old", New Object() {company_id, company_key})
        ' A Nothing reply becomes 0 here, just as in the non-suffixed operation, so the two return
        ' types line up even though they are separate calls.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin/End for the suffixed operation. Mixing this Begin with the non-suffixed End still
    ''' completes, because EndInvoke reads the operation from the IAsyncResult, but the caller would
    ''' then be reading this operation's result under the other method's name.
    ''' </summary>
    Public Function Beginfensavo_sf265_find_and_start_work_order_from_qps_old(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_sf265_find_and_start_work_order_from_qps_old", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_sf265_find_and_start_work_order_from_qps_old(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Nothing as userState, as in the other convenience overloads.
    ''' </summary>
    Public Overloads Sub fensavo_sf265_find_and_start_work_order_from_qps_oldAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_sf265_find_and_start_work_order_from_qps_oldAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_sf265_find_and_start_work_order_from_qps_oldAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily assigned once per proxy instance and then reused for every later suffixed start
        ' call.
        If (Me.fensavo_sf265_find_and_start_work_order_from_qps_oldOperationCompleted Is Nothing) Then
            Me.fensavo_sf265_find_and_start_work_order_from_qps_oldOperationCompleted = AddressOf Me.Onfensavo_sf265_find_and_start_work_order_from_qps_oldOperationCompleted
        End If
        ' The name string here must carry the _old suffix too. Otherwise the event-based path
        ' would send the non-suffixed operation while still raising this operation's Completed
        ' event.
        Me.InvokeAsync("fensavo_sf265_find_and_start_work_order_from_qps_old", New Object() {company_id, company_key}, Me.fensavo_sf265_find_and_start_work_order_from_qps_oldOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the suffixed start operation. It raises only its own event, separate
    ''' from the non-suffixed start event.
    ''' </summary>
    Private Sub Onfensavo_sf265_find_and_start_work_order_from_qps_oldOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_sf265_find_and_start_work_order_from_qps_oldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_sf265_find_and_start_work_order_from_qps_oldCompleted(Me, New fensavo_sf265_find_and_start_work_order_from_qps_oldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sf265_stop_work_order_from_qps_old",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_sf265_stop_work_order_from_qps_old(ByVal company_id As String, ByVal company_key As String) As Integer
        ' Only the operation name string differs from fensavo_sf265_stop_work_order_from_qps, so a
        ' mistyped name silently calls the other operation.
        Dim results() As Object = Me.Invoke("fensavo_sf265_stop_work_order_from_qps_old", New Object() {company_id, company_key})
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_sf265_stop_work_order_from_qps_old(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin/End and the Async overloads all repeat the suffixed name string. All four
        ' occurrences must change together if the operation is renamed.
        Return Me.BeginInvoke("fensavo_sf265_stop_work_order_from_qps_old", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_sf265_stop_work_order_from_qps_old(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Integer conversion as the blocking suffixed stop call, with Nothing yielding 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_sf265_stop_work_order_from_qps_oldAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_sf265_stop_work_order_from_qps_oldAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_sf265_stop_work_order_from_qps_oldAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_sf265_stop_work_order_from_qps_oldOperationCompleted Is Nothing) Then
            ' Lazy one-time delegate assignment for the suffixed stop operation.
            Me.fensavo_sf265_stop_work_order_from_qps_oldOperationCompleted = AddressOf Me.Onfensavo_sf265_stop_work_order_from_qps_oldOperationCompleted
        End If
        Me.InvokeAsync("fensavo_sf265_stop_work_order_from_qps_old", New Object() {company_id, company_key}, Me.fensavo_sf265_stop_work_order_from_qps_oldOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_sf265_stop_work_order_from_qps_oldOperationCompleted(ByVal arg As Object)
        ' The Nothing check avoids building event args when no handler is subscribed to this
        ' operation's Completed event.
        If (Not (Me.fensavo_sf265_stop_work_order_from_qps_oldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_sf265_stop_work_order_from_qps_oldCompleted(Me, New fensavo_sf265_stop_work_order_from_qps_oldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds machine_id as a third wrapped child element after the two company values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_for_machine",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_list_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' All three arguments are strings, so swapping machine_id with company_key in the array
        ' would still serialize. The server would then receive each value under the wrong element
        ' name with no error raised here.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_for_machine", New Object() {company_id, company_key, machine_id})
        ' The DataSet is rebuilt from the schema and data in the reply. A Nothing in results(0)
        ' returns Nothing instead of throwing, so callers must check before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reason_list_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order matches the blocking call: company_id, company_key, machine_id.
        Return Me.BeginInvoke("fensavo_get_stop_reason_list_for_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_list_for_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet cast throws InvalidCastException if the IAsyncResult came from a Begin call
        ' of an operation with a different return type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_list_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Nothing as userState, so the Completed event cannot tell concurrent stop-reason lookups
        ' apart.
        Me.fensavo_get_stop_reason_list_for_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reason_list_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_reason_list_for_machineOperationCompleted Is Nothing) Then
            ' Delegate created on first use and then kept for the life of the proxy instance.
            Me.fensavo_get_stop_reason_list_for_machineOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_for_machineOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_stop_reason_list_for_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_reason_list_for_machineOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reason_list_for_machineOperationCompleted(ByVal arg As Object)
        ' The DataSet reaches handlers through the args object built from Results, not through a
        ' return value.
        If (Not (Me.fensavo_get_stop_reason_list_for_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_stop_reason_list_for_machineCompleted(Me, New fensavo_get_stop_reason_list_for_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six parameters become six child elements in this order: company_id, company_key, ds,
    ''' stop_reason, stop_text, machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_and_stop_note_on_machine",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_stop_and_stop_note_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal machine_id As String) As String
        ' The DataSet ds is serialized whole, with its schema and a diffgram of current and
        ' original row values. Row states such as added, modified or deleted therefore affect what
        ' the server receives.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_and_stop_note_on_machine", New Object() {company_id, company_key, ds, stop_reason, stop_text, machine_id})
        ' A Nothing in results(0) stays Nothing rather than becoming an empty string, so callers
        ' must handle both.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_update_stop_and_stop_note_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The DataSet is serialized when the request is written. Changing ds after Begin returns
        ' and before End may or may not reach the server.
        Return Me.BeginInvoke("fensavo_update_stop_and_stop_note_on_machine", New Object() {company_id, company_key, ds, stop_reason, stop_text, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_stop_and_stop_note_on_machine(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' String reply, with Nothing passed through unchanged.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_update_stop_and_stop_note_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal machine_id As String)
        ' Forwards all six values plus Nothing as userState.
        Me.fensavo_update_stop_and_stop_note_on_machineAsync(company_id, company_key, ds, stop_reason, stop_text, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_stop_and_stop_note_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_update_stop_and_stop_note_on_machineOperationCompleted Is Nothing) Then
            ' Lazy one-time delegate wiring for the stop-update operation.
            Me.fensavo_update_stop_and_stop_note_on_machineOperationCompleted = AddressOf Me.Onfensavo_update_stop_and_stop_note_on_machineOperationCompleted
        End If
        ' The same six-element array as the blocking call, so the serialized element order matches
        ' the signature.
        Me.InvokeAsync("fensavo_update_stop_and_stop_note_on_machine", New Object() {company_id, company_key, ds, stop_reason, stop_text, machine_id}, Me.fensavo_update_stop_and_stop_note_on_machineOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_and_stop_note_on_machineOperationCompleted(ByVal arg As Object)
        ' Skips building args when nothing listens on the update Completed event.
        If (Not (Me.fensavo_update_stop_and_stop_note_on_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_stop_and_stop_note_on_machineCompleted(Me, New fensavo_update_stop_and_stop_note_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped request with six children. The sixth, minutes_back, is the first non-string
    ''' parameter in this group.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_shift_overhand_report",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_shift_overhand_report(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer) As Integer
        ' minutes_back is boxed as an Integer and sent as its decimal text. There is no range
        ' check here, so zero or negative values reach the server as given; for example, 60 is
        ' sent as the text 60 inside the minutes_back element.
        Dim results() As Object = Me.Invoke("fensavo_create_shift_overhand_report", New Object() {company_id, company_key, department, zone, category, minutes_back})
        ' The Integer reply is returned unchanged, with a Nothing slot becoming 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_create_shift_overhand_report(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six-element array as the blocking call, so minutes_back stays in sixth place.
        Return Me.BeginInvoke("fensavo_create_shift_overhand_report", New Object() {company_id, company_key, department, zone, category, minutes_back}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_create_shift_overhand_report(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Cast to Integer, which fails with InvalidCastException for an IAsyncResult from an
        ' operation returning a DataSet.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_create_shift_overhand_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer)
        ' Nothing as userState for the report call.
        Me.fensavo_create_shift_overhand_reportAsync(company_id, company_key, department, zone, category, minutes_back, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_create_shift_overhand_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal userState As Object)
        If (Me.fensavo_create_shift_overhand_reportOperationCompleted Is Nothing) Then
            ' One delegate per proxy instance for this report operation, created on first use.
            Me.fensavo_create_shift_overhand_reportOperationCompleted = AddressOf Me.Onfensavo_create_shift_overhand_reportOperationCompleted
        End If
        Me.InvokeAsync("fensavo_create_shift_overhand_report", New Object() {company_id, company_key, department, zone, category, minutes_back}, Me.fensavo_create_shift_overhand_reportOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_shift_overhand_reportOperationCompleted(ByVal arg As Object)
        ' Raises the report Completed event with the Integer reply inside the forwarded Results.
        If (Not (Me.fensavo_create_shift_overhand_reportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_shift_overhand_reportCompleted(Me, New fensavo_create_shift_overhand_reportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has its own SOAPAction and element name, separate from
    ''' fensavo_create_shift_overhand_report. The two are not interchangeable, even though their
    ''' first six parameters match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_shift_overhand_report_20_0_21",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_shift_overhand_report_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer) As Integer
        ' report_setting is appended as the seventh array element after minutes_back, matching its
        ' place in the signature.
        Dim results() As Object = Me.Invoke("fensavo_create_shift_overhand_report_20_0_21", New Object() {company_id, company_key, department, zone, category, minutes_back, report_setting})
        ' The Integer reply becomes 0 if the slot is Nothing.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_create_shift_overhand_report_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven-element array matches the blocking call. Dropping report_setting would
        ' misalign the array against this method's signature.
        Return Me.BeginInvoke("fensavo_create_shift_overhand_report_20_0_21", New Object() {company_id, company_key, department, zone, category, minutes_back, report_setting}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_create_shift_overhand_report_20_0_21(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns results(0) as Integer, as in the six-parameter report operation.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_create_shift_overhand_report_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer)
        ' Forwards the seven values with Nothing as userState.
        Me.fensavo_create_shift_overhand_report_20_0_21Async(company_id, company_key, department, zone, category, minutes_back, report_setting, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_create_shift_overhand_report_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer, ByVal userState As Object)
        If (Me.fensavo_create_shift_overhand_report_20_0_21OperationCompleted Is Nothing) Then
            ' This delegate field is separate from the six-parameter report's field, so each has
            ' its own callback.
            Me.fensavo_create_shift_overhand_report_20_0_21OperationCompleted = AddressOf Me.Onfensavo_create_shift_overhand_report_20_0_21OperationCompleted
        End If
        ' The name string selects the seven-parameter operation, and that operation's signature
        ' drives serialization of the array.
        Me.InvokeAsync("fensavo_create_shift_overhand_report_20_0_21", New Object() {company_id, company_key, department, zone, category, minutes_back, report_setting}, Me.fensavo_create_shift_overhand_report_20_0_21OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_shift_overhand_report_20_0_21OperationCompleted(ByVal arg As Object)
        ' Only subscribers to this operation's Completed event are notified, not those of the
        ' six-parameter report.
        If (Not (Me.fensavo_create_shift_overhand_report_20_0_21CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_shift_overhand_report_20_0_21Completed(Me, New fensavo_create_shift_overhand_report_20_0_21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three wrapped children, the last being the measurements DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_ogp_measurements",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_ogp_measurements(ByVal company_id As String, ByVal company_key As String, ByVal measurements As System.Data.DataSet) As Boolean
        ' The measurements DataSet is sent in full, including its schema. The call blocks until
        ' the server answers, so a large set holds the caller for the whole upload.
        Dim results() As Object = Me.Invoke("fensavo_create_ogp_measurements", New Object() {company_id, company_key, measurements})
        ' A Nothing in results(0) converts to False, the same value an explicit False reply gives,
        ' so the two cannot be told apart here.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_create_ogp_measurements(ByVal company_id As String, ByVal company_key As String, ByVal measurements As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the upload without blocking. The DataSet is read when the request is written, not
        ' when Begin is called.
        Return Me.BeginInvoke("fensavo_create_ogp_measurements", New Object() {company_id, company_key, measurements}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_create_ogp_measurements(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Boolean cast of the reply, with Nothing yielding False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_create_ogp_measurementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal measurements As System.Data.DataSet)
        ' Nothing as userState for the upload.
        Me.fensavo_create_ogp_measurementsAsync(company_id, company_key, measurements, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_create_ogp_measurementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal measurements As System.Data.DataSet, ByVal userState As Object)
        If (Me.fensavo_create_ogp_measurementsOperationCompleted Is Nothing) Then
            ' Lazy delegate creation for the measurement upload.
            Me.fensavo_create_ogp_measurementsOperationCompleted = AddressOf Me.Onfensavo_create_ogp_measurementsOperationCompleted
        End If
        ' Same three-element array as the blocking call. measurements must stay in third place.
        Me.InvokeAsync("fensavo_create_ogp_measurements", New Object() {company_id, company_key, measurements}, Me.fensavo_create_ogp_measurementsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_ogp_measurementsOperationCompleted(ByVal arg As Object)
        ' Skips creating args when no handler listens on the upload Completed event.
        If (Not (Me.fensavo_create_ogp_measurementsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_ogp_measurementsCompleted(Me, New fensavo_create_ogp_measurementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes company_id and quick_code rather than the company_key the other operations send. The
    ''' request's second child element is therefore named quick_code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_dashboard_quick_login",RequestNamespace:="http://www.fensavo.se/ws/Service1",ResponseNamespace:="http://www.fensavo.se/ws/Service1",Use:=System.Web.Services.Description.SoapBindingUse.Literal,ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_verify_dashboard_quick_login(ByVal company_id As String, ByVal quick_code As String) As System.Data.DataSet
        ' quick_code travels as the second array element and so as the second wrapped child
        ' element.
        Dim results() As Object = Me.Invoke("fensavo_verify_dashboard_quick_login", New Object() {company_id, quick_code})
        ' Returns the rebuilt DataSet, or Nothing if results(0) is Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_verify_dashboard_quick_login(ByVal company_id As String, ByVal quick_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element array as the blocking quick-login call.
        Return Me.BeginInvoke("fensavo_verify_dashboard_quick_login", New Object() {company_id, quick_code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_verify_dashboard_quick_login(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts results(0) to DataSet. An IAsyncResult from an Integer-returning Begin call would
        ' throw InvalidCastException here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_verify_dashboard_quick_loginAsync(ByVal company_id As String, ByVal quick_code As String)
        ' Forwards company_id and quick_code with Nothing as userState.
        Me.fensavo_verify_dashboard_quick_loginAsync(company_id, quick_code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_verify_dashboard_quick_loginAsync(ByVal company_id As String, ByVal quick_code As String, ByVal userState As Object)
        If (Me.fensavo_verify_dashboard_quick_loginOperationCompleted Is Nothing) Then
            ' The delegate is created on the first quick-login Async call and kept for later ones.
            Me.fensavo_verify_dashboard_quick_loginOperationCompleted = AddressOf Me.Onfensavo_verify_dashboard_quick_loginOperationCompleted
        End If
        ' Returns immediately. The reply is delivered only through the delegate wired above,
        ' together with the supplied userState.
        Me.InvokeAsync("fensavo_verify_dashboard_quick_login", New Object() {company_id, quick_code}, Me.fensavo_verify_dashboard_quick_loginOperationCompleted, userState)
    End Sub
    
End Class
