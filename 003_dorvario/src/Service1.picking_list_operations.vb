' Exposes a set of remote SOAP operations as client methods on a partial proxy class, with one
' block of members per operation. Each block offers up to four ways to make the call: a blocking
' call through Invoke, a Begin/End pair around BeginInvoke and EndInvoke, and two Async overloads
' that start InvokeAsync and report back through a Completed event. Every route packs the
' arguments into an object array in declaration order and sends them under one operation name. The
' SoapDocumentMethod attribute on the method with that name fixes the SOAP action and the wrapped
' literal message shape. The reply comes back as an object array, and its first element is cast to
' DataSet or String.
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
    
    '''<remarks/>
    Public Function Beginfensavo_get_pickinglist_fensavo(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once without blocking, and the IAsyncResult it gives back must later be
        ' passed to Endfensavo_get_pickinglist_fensavo. The base class finds the message layout by
        ' looking up the operation name string among the proxy's attributed methods, so that
        ' string must match such a method exactly. callback may be Nothing, and asyncState comes
        ' back on IAsyncResult.AsyncState without being sent.
        Return Me.BeginInvoke("fensavo_get_pickinglist_fensavo", New Object() {company_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_pickinglist_fensavo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits here if the reply has not yet arrived. Any SOAP fault or transport error
        ' from the call is raised here rather than in the Begin method, so this is where the try
        ' block belongs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply array holds the return value first and then any out parameters. This operation
        ' has none, so the array holds only the DataSet. A Nothing element passes through CType as
        ' Nothing, so check the DataSet before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_pickinglist_fensavoAsync(ByVal company_id As String)
        ' The state is passed as Nothing, so the Completed event cannot tell this call apart from
        ' other pending calls of the same operation. Use the two-argument overload when more than
        ' one call may be in flight.
        Me.fensavo_get_pickinglist_fensavoAsync(company_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_pickinglist_fensavoAsync(ByVal company_id As String, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in a field for all later calls of
        ' this operation. The check and the assignment are not locked, so two threads racing here
        ' may each store a delegate, but both point to the same handler.
        If (Me.fensavo_get_pickinglist_fensavoOperationCompleted Is Nothing) Then
            Me.fensavo_get_pickinglist_fensavoOperationCompleted = AddressOf Me.Onfensavo_get_pickinglist_fensavoOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the stored delegate runs with an
        ' InvokeCompletedEventArgs, posted through the synchronization context captured at this
        ' call, so a call made on a UI thread reports back on that thread.
        Me.InvokeAsync("fensavo_get_pickinglist_fensavo", New Object() {company_id}, Me.fensavo_get_pickinglist_fensavoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_pickinglist_fensavoOperationCompleted(ByVal arg As Object)
        ' VB backs the Completed event with a hidden field named after the event plus Event.
        ' Testing that field first skips building event arguments when nobody has subscribed, and
        ' the reply is then dropped silently.
        If (Not (Me.fensavo_get_pickinglist_fensavoCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' any arg that arrives through the delegate set in the Async overload.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When Error is
            ' set or Cancelled is true, Results is not a usable reply, so subscribers should check
            ' those two before reading the result.
            RaiseEvent fensavo_get_pickinglist_fensavoCompleted(Me, New fensavo_get_pickinglist_fensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pickinglist_errors", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_pickinglist_errors(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks the calling thread for the whole round trip. company_id and company_key go as two
        ' strings in that order, and swapping them still compiles and sends. SOAP faults surface
        ' here as SoapException and transport failures as WebException.
        Dim results() As Object = Me.Invoke("fensavo_get_pickinglist_errors", New Object() {company_id, company_key})
        ' Index 0 is the return value. With no out parameters the array has exactly one element,
        ' for example {dataSet} after a successful call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_pickinglist_errors(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same two-element array as the blocking call. A change to parameter order in
        ' one route must be mirrored here and in the Async overload, or requests sent by different
        ' routes will disagree.
        Return Me.BeginInvoke("fensavo_get_pickinglist_errors", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_pickinglist_errors(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Calling this before the request finishes makes the current thread wait. Call it from the
        ' callback, or after IsCompleted is true, to avoid blocking.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_pickinglist_errorsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as the state, and the three-argument overload does the work.
        Me.fensavo_get_pickinglist_errorsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_pickinglist_errorsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' One delegate field serves every pending errors request, so per-call data has to travel
        ' in userState, not in the delegate.
        If (Me.fensavo_get_pickinglist_errorsOperationCompleted Is Nothing) Then
            Me.fensavo_get_pickinglist_errorsOperationCompleted = AddressOf Me.Onfensavo_get_pickinglist_errorsOperationCompleted
        End If
        ' The userState given here comes back unchanged as UserState in the event arguments, which
        ' lets a handler pair each reply with its request.
        Me.InvokeAsync("fensavo_get_pickinglist_errors", New Object() {company_id, company_key}, Me.fensavo_get_pickinglist_errorsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_pickinglist_errorsOperationCompleted(ByVal arg As Object)
        ' A handler attached after the reply has arrived does not see it, because the reply is not
        ' kept or replayed. Subscribe to fensavo_get_pickinglist_errorsCompleted before calling
        ' the Async overload.
        If (Not (Me.fensavo_get_pickinglist_errorsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_pickinglist_errorsCompleted(Me, New fensavo_get_pickinglist_errorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_art_id_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_art_id_Monitor(ByVal part_no As String) As String
        ' Sends one string and returns one string. part_no goes into the request element as given,
        ' with no trimming or checks on the client side.
        Dim results() As Object = Me.Invoke("fensavo_get_art_id_Monitor", New Object() {part_no})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_art_id_Monitor(ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' part_no is the only element sent. callback and asyncState stay on the client.
        Return Me.BeginInvoke("fensavo_get_art_id_Monitor", New Object() {part_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_art_id_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke re-raises any fault from the request here, so an exception may come from this
        ' line, not from the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_art_id_MonitorAsync(ByVal part_no As String)
        ' Same as calling the two-argument overload with Nothing as state.
        Me.fensavo_get_art_id_MonitorAsync(part_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_art_id_MonitorAsync(ByVal part_no As String, ByVal userState As Object)
        ' The first use of this operation's Async route wires the delegate, and later calls reuse
        ' it.
        If (Me.fensavo_get_art_id_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_art_id_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_art_id_MonitorOperationCompleted
        End If
        ' Only part_no goes on the wire, and userState is attached to the completion on the client
        ' side.
        Me.InvokeAsync("fensavo_get_art_id_Monitor", New Object() {part_no}, Me.fensavo_get_art_id_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_art_id_MonitorOperationCompleted(ByVal arg As Object)
        ' Runs on the context captured at the Async call, so handlers of
        ' fensavo_get_art_id_MonitorCompleted may touch objects owned by that thread.
        If (Not (Me.fensavo_get_art_id_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_art_id_MonitorCompleted(Me, New fensavo_get_art_id_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_art_desc_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_art_desc_Monitor(ByVal part_no As String) As String
        ' Same shape as fensavo_get_art_id_Monitor, one string in and one out, but it names a
        ' different operation. The string literal must match this method's own name for the
        ' attribute above to be found.
        Dim results() As Object = Me.Invoke("fensavo_get_art_desc_Monitor", New Object() {part_no})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_art_desc_Monitor(ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback, if given, runs on a pool thread, not on the caller's context, unlike the Async
        ' event route.
        Return Me.BeginInvoke("fensavo_get_art_desc_Monitor", New Object() {part_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_art_desc_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A reply with no value leaves Nothing in results(0), and CType passes it on unchanged, so
        ' an empty description and a missing one can differ.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_art_desc_MonitorAsync(ByVal part_no As String)
        Me.fensavo_get_art_desc_MonitorAsync(part_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_art_desc_MonitorAsync(ByVal part_no As String, ByVal userState As Object)
        If (Me.fensavo_get_art_desc_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_art_desc_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_art_desc_MonitorOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_art_desc_Monitor", New Object() {part_no}, Me.fensavo_get_art_desc_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_art_desc_MonitorOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_art_desc_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_art_desc_MonitorCompleted(Me, New fensavo_get_art_desc_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_prodgr_desc_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_prodgr_desc_Monitor(ByVal prodgr As String) As String
        ' prodgr is sent as the only wrapped element, named after the parameter. Renaming the
        ' parameter changes the element name the service receives.
        Dim results() As Object = Me.Invoke("fensavo_get_prodgr_desc_Monitor", New Object() {prodgr})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_prodgr_desc_Monitor(ByVal prodgr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The single prodgr argument fills a one-element array, which matches the blocking call.
        Return Me.BeginInvoke("fensavo_get_prodgr_desc_Monitor", New Object() {prodgr}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_prodgr_desc_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_prodgr_desc_MonitorAsync(ByVal prodgr As String)
        Me.fensavo_get_prodgr_desc_MonitorAsync(prodgr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_prodgr_desc_MonitorAsync(ByVal prodgr As String, ByVal userState As Object)
        ' The delegate field is specific to this operation, so it does not interfere with pending
        ' calls of the other operations in this class.
        If (Me.fensavo_get_prodgr_desc_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_prodgr_desc_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_prodgr_desc_MonitorOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_prodgr_desc_Monitor", New Object() {prodgr}, Me.fensavo_get_prodgr_desc_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_prodgr_desc_MonitorOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event arguments are built, and the result is discarded.
        If (Not (Me.fensavo_get_prodgr_desc_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_prodgr_desc_MonitorCompleted(Me, New fensavo_get_prodgr_desc_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_pickinglist_fensavo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_pickinglist_fensavo(ByVal company_id As String, ByVal record_no As Integer) As String
        ' record_no is boxed into the object array and serialized as an XML integer. Any Integer
        ' value, including zero and negatives, is sent with no range check here.
        Dim results() As Object = Me.Invoke("fensavo_delete_pickinglist_fensavo", New Object() {company_id, record_no})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_pickinglist_fensavo(ByVal company_id As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same company_id and record_no order as the blocking call, and the Integer is boxed the
        ' same way.
        Return Me.BeginInvoke("fensavo_delete_pickinglist_fensavo", New Object() {company_id, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_pickinglist_fensavo(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any outcome text from the delete comes back as this string, and the proxy does not
        ' interpret it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_pickinglist_fensavoAsync(ByVal company_id As String, ByVal record_no As Integer)
        ' Forwards with Nothing as state, so only one pending delete can be told apart in the
        ' event handler.
        Me.fensavo_delete_pickinglist_fensavoAsync(company_id, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_pickinglist_fensavoAsync(ByVal company_id As String, ByVal record_no As Integer, ByVal userState As Object)
        ' This check and assignment run on every Async call, but the delegate is created only
        ' once.
        If (Me.fensavo_delete_pickinglist_fensavoOperationCompleted Is Nothing) Then
            Me.fensavo_delete_pickinglist_fensavoOperationCompleted = AddressOf Me.Onfensavo_delete_pickinglist_fensavoOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_pickinglist_fensavo", New Object() {company_id, record_no}, Me.fensavo_delete_pickinglist_fensavoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_pickinglist_fensavoOperationCompleted(ByVal arg As Object)
        ' The event arguments receive the raw Results array. Reading it when Error is set gives no
        ' valid reply.
        If (Not (Me.fensavo_delete_pickinglist_fensavoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_pickinglist_fensavoCompleted(Me, New fensavo_delete_pickinglist_fensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pickinglist_status_fensavo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_pickinglist_status_fensavo(ByVal company_id As String, ByVal record_no As Integer, ByVal status As String) As String
        ' Three arguments go in fixed order: company_id, record_no, status. status is sent as free
        ' text, and the proxy does not limit it to any set of values.
        Dim results() As Object = Me.Invoke("fensavo_update_pickinglist_status_fensavo", New Object() {company_id, record_no, status})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_pickinglist_status_fensavo(ByVal company_id As String, ByVal record_no As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keep this array in step with the blocking call, because a reordered status and
        ' company_id are both strings and would still send.
        Return Me.BeginInvoke("fensavo_update_pickinglist_status_fensavo", New Object() {company_id, record_no, status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_pickinglist_status_fensavo(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pickinglist_status_fensavoAsync(ByVal company_id As String, ByVal record_no As Integer, ByVal status As String)
        ' Passes Nothing as state, and the four-argument overload does the work.
        Me.fensavo_update_pickinglist_status_fensavoAsync(company_id, record_no, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pickinglist_status_fensavoAsync(ByVal company_id As String, ByVal record_no As Integer, ByVal status As String, ByVal userState As Object)
        ' The delegate is wired on first use, the same as for the other operations.
        If (Me.fensavo_update_pickinglist_status_fensavoOperationCompleted Is Nothing) Then
            Me.fensavo_update_pickinglist_status_fensavoOperationCompleted = AddressOf Me.Onfensavo_update_pickinglist_status_fensavoOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_pickinglist_status_fensavo", New Object() {company_id, record_no, status}, Me.fensavo_update_pickinglist_status_fensavoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_pickinglist_status_fensavoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_pickinglist_status_fensavoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is forwarded unchanged, so a handler can match a status update to the
            ' record it targeted.
            RaiseEvent fensavo_update_pickinglist_status_fensavoCompleted(Me, New fensavo_update_pickinglist_status_fensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pickinglist_error_text_fensavo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_pickinglist_error_text_fensavo(ByVal company_id As String, ByVal record_no As Integer, ByVal error_text As String) As String
        ' error_text is sent as given. The XML serializer escapes characters that are special in
        ' XML, so raw text can be passed.
        Dim results() As Object = Me.Invoke("fensavo_update_pickinglist_error_text_fensavo", New Object() {company_id, record_no, error_text})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_pickinglist_error_text_fensavo(ByVal company_id As String, ByVal record_no As Integer, ByVal error_text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The error_text string is the third element, after the boxed record_no, which matches the
        ' blocking call.
        Return Me.BeginInvoke("fensavo_update_pickinglist_error_text_fensavo", New Object() {company_id, record_no, error_text}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_pickinglist_error_text_fensavo(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke must be given the IAsyncResult returned by the matching Begin call of this
        ' same operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pickinglist_error_text_fensavoAsync(ByVal company_id As String, ByVal record_no As Integer, ByVal error_text As String)
        Me.fensavo_update_pickinglist_error_text_fensavoAsync(company_id, record_no, error_text, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pickinglist_error_text_fensavoAsync(ByVal company_id As String, ByVal record_no As Integer, ByVal error_text As String, ByVal userState As Object)
        ' This operation has its own delegate field, separate from the status update above.
        If (Me.fensavo_update_pickinglist_error_text_fensavoOperationCompleted Is Nothing) Then
            Me.fensavo_update_pickinglist_error_text_fensavoOperationCompleted = AddressOf Me.Onfensavo_update_pickinglist_error_text_fensavoOperationCompleted
        End If
        ' The call returns before the service has stored anything, so the Completed event is the
        ' first point where the update is known to have finished or failed.
        Me.InvokeAsync("fensavo_update_pickinglist_error_text_fensavo", New Object() {company_id, record_no, error_text}, Me.fensavo_update_pickinglist_error_text_fensavoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_pickinglist_error_text_fensavoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_pickinglist_error_text_fensavoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers should check Error before reading the string result.
            RaiseEvent fensavo_update_pickinglist_error_text_fensavoCompleted(Me, New fensavo_update_pickinglist_error_text_fensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_pickinglist_entry_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_pickinglist_entry_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal strPart_no As String, ByVal strMonitor_jalvonor As String) As String
        ' Five strings go in parameter order. strPart_no and strMonitor_jalvonor keep their prefixed
        ' names because those names become the element names in the request. Swapping any two of
        ' the strings still compiles and sends a valid but different request.
        Dim results() As Object = Me.Invoke("fensavo_create_pickinglist_entry_Monitor", New Object() {company_id, company_key, erp_resource, strPart_no, strMonitor_jalvonor})
        ' The returned string is the whole reply, and the proxy does not interpret it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_pickinglist_entry_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal strPart_no As String, ByVal strMonitor_jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same five-element array as the blocking call, so keep the order of the strings
        ' identical.
        Return Me.BeginInvoke("fensavo_create_pickinglist_entry_Monitor", New Object() {company_id, company_key, erp_resource, strPart_no, strMonitor_jalvonor}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_pickinglist_entry_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' With five string inputs, any mix-up in the request still shows up only here as a reply
        ' from the service, not as a client error.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_pickinglist_entry_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal strPart_no As String, ByVal strMonitor_jalvonor As String)
        ' Passes Nothing as state, and the six-argument overload does the work.
        Me.fensavo_create_pickinglist_entry_MonitorAsync(company_id, company_key, erp_resource, strPart_no, strMonitor_jalvonor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_pickinglist_entry_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal strPart_no As String, ByVal strMonitor_jalvonor As String, ByVal userState As Object)
        ' The delegate is created once, on the first Async call of this operation.
        If (Me.fensavo_create_pickinglist_entry_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_create_pickinglist_entry_MonitorOperationCompleted = AddressOf Me.Onfensavo_create_pickinglist_entry_MonitorOperationCompleted
        End If
        ' All five strings plus userState go to InvokeAsync. Only the strings are sent, and
        ' userState comes back in the event.
        Me.InvokeAsync("fensavo_create_pickinglist_entry_Monitor", New Object() {company_id, company_key, erp_resource, strPart_no, strMonitor_jalvonor}, Me.fensavo_create_pickinglist_entry_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_pickinglist_entry_MonitorOperationCompleted(ByVal arg As Object)
        ' The event is raised only when someone has subscribed, so attach the handler before the
        ' reply can arrive.
        If (Not (Me.fensavo_create_pickinglist_entry_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_pickinglist_entry_MonitorCompleted(Me, New fensavo_create_pickinglist_entry_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_pickinglist_entry_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_pickinglist_entry_Monitor(ByVal company_id As String, ByVal art_id As Integer, ByVal ls_id As Integer, ByVal us_id As String, ByVal po_lop_nr As Integer, ByVal po_rad As Integer) As String
        ' Six arguments mix Integer and String, and us_id is the only string after company_id, in
        ' fourth place. The integers are boxed into the array, so a value passed to the wrong
        ' Integer slot still sends without any error.
        Dim results() As Object = Me.Invoke("fensavo_delete_pickinglist_entry_Monitor", New Object() {company_id, art_id, ls_id, us_id, po_lop_nr, po_rad})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_pickinglist_entry_Monitor(ByVal company_id As String, ByVal art_id As Integer, ByVal ls_id As Integer, ByVal us_id As String, ByVal po_lop_nr As Integer, ByVal po_rad As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array must list the six values in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_delete_pickinglist_entry_Monitor", New Object() {company_id, art_id, ls_id, us_id, po_lop_nr, po_rad}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_pickinglist_entry_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Faults from the delete surface here as exceptions, and the return value is the service's
        ' reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_pickinglist_entry_MonitorAsync(ByVal company_id As String, ByVal art_id As Integer, ByVal ls_id As Integer, ByVal us_id As String, ByVal po_lop_nr As Integer, ByVal po_rad As Integer)
        ' Forwards all six values unchanged, with Nothing as state.
        Me.fensavo_delete_pickinglist_entry_MonitorAsync(company_id, art_id, ls_id, us_id, po_lop_nr, po_rad, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_pickinglist_entry_MonitorAsync(ByVal company_id As String, ByVal art_id As Integer, ByVal ls_id As Integer, ByVal us_id As String, ByVal po_lop_nr As Integer, ByVal po_rad As Integer, ByVal userState As Object)
        ' The delegate is wired once for this operation and reused afterwards.
        If (Me.fensavo_delete_pickinglist_entry_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_delete_pickinglist_entry_MonitorOperationCompleted = AddressOf Me.Onfensavo_delete_pickinglist_entry_MonitorOperationCompleted
        End If
        ' The boxed integers and strings go in declaration order. userState is not part of the
        ' request.
        Me.InvokeAsync("fensavo_delete_pickinglist_entry_Monitor", New Object() {company_id, art_id, ls_id, us_id, po_lop_nr, po_rad}, Me.fensavo_delete_pickinglist_entry_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_pickinglist_entry_MonitorOperationCompleted(ByVal arg As Object)
        ' The event arguments carry the reply string together with the Error and Cancelled flags,
        ' and subscribers should read the flags first.
        If (Not (Me.fensavo_delete_pickinglist_entry_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_pickinglist_entry_MonitorCompleted(Me, New fensavo_delete_pickinglist_entry_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_part_by_stop_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_monitor_part_by_stop_code(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String) As String
        ' company_key is sent with company_id in this request too, and stop_code follows as the
        ' third element.
        Dim results() As Object = Me.Invoke("fensavo_get_monitor_part_by_stop_code", New Object() {company_id, company_key, stop_code})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_monitor_part_by_stop_code(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-element array as the blocking call, and callback runs when the reply arrives.
        Return Me.BeginInvoke("fensavo_get_monitor_part_by_stop_code", New Object() {company_id, company_key, stop_code}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_monitor_part_by_stop_code(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The part text is returned as is, and a reply with no value gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_monitor_part_by_stop_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String)
        ' Passes Nothing as state, so several pending lookups cannot be told apart in the event
        ' handler.
        Me.fensavo_get_monitor_part_by_stop_codeAsync(company_id, company_key, stop_code, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_monitor_part_by_stop_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String, ByVal userState As Object)
        ' The delegate is created on the first Async call of this operation and reused afterwards.
        If (Me.fensavo_get_monitor_part_by_stop_codeOperationCompleted Is Nothing) Then
            Me.fensavo_get_monitor_part_by_stop_codeOperationCompleted = AddressOf Me.Onfensavo_get_monitor_part_by_stop_codeOperationCompleted
        End If
        ' Returns at once. The delegate stored above receives the InvokeCompletedEventArgs on the
        ' captured context when the reply arrives.
        Me.InvokeAsync("fensavo_get_monitor_part_by_stop_code", New Object() {company_id, company_key, stop_code}, Me.fensavo_get_monitor_part_by_stop_codeOperationCompleted, userState)
    End Sub
    
End Class

End Namespace
