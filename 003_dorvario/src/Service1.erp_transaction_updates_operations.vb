' Client proxy members that call SOAP operations over HTTP: several operations that update stop,
' quantity and indirect-stop transactions and return a Boolean, and several machine-hour reports
' that return a DataSet. Most operations come in three calling styles built on the inherited
' SoapHttpClientProtocol transport: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async pair that sends completion through a private
' handler, which raises a per-operation Completed event. In each style the arguments travel as an
' object array whose order must match the method's own parameter list. The reply comes back as an
' object array whose first element is the operation's result. The Async style keeps one lazily
' created callback delegate per operation, and all later calls on the same instance reuse it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute gives the SOAPAction header value and makes request and response literal XML
    ''' wrapped in an element named after the operation in the stated namespace. Invoke finds this
    ''' method's metadata by the name string it is passed, so that string and the method name must
    ''' stay identical, or the call cannot be mapped to this method's serialization settings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_transactions_erp23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_stop_transactions_erp23(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Invoke blocks the calling thread until the HTTP response arrives. It writes company_id
        ' and then company_key as child elements of the wrapper, in array order. If the server
        ' answers with a SOAP fault, Invoke throws a SoapException and no value is returned.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_transactions_erp23", New Object() {company_id, company_key})
        ' The reply holds a single return value, at index 0. For example, a server reply of true
        ' arrives as {True} and this returns True. If that element is Nothing, CType converts it
        ' to False, the Boolean default, so an empty reply cannot be told apart from a false one.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns an IAsyncResult at once. The callback
    ''' runs when the response is in, and asyncState comes back through the IAsyncResult's
    ''' AsyncState for the caller's own use; it is not sent to the server.
    ''' </summary>
    Public Function Beginfensavo_update_stop_transactions_erp23(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the same values in the same order as the blocking method, because
        ' both map onto the one wrapped request of this operation.
        Return Me.BeginInvoke("fensavo_update_stop_transactions_erp23", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by the matching Begin call. It blocks if the request
    ''' is still running, and it rethrows any transport error or SOAP fault from that request.
    ''' </summary>
    Public Function Endfensavo_update_stop_transactions_erp23(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking call: the element at index 0 becomes the Boolean, and
        ' Nothing becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. The completed event then carries Nothing in UserState, so a
    ''' caller that starts several calls at once cannot tell their completions apart by state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_update_stop_transactions_erp23Async(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once and reports the outcome later by raising the Completed event, not through a
    ''' return value, so any error surfaces only in the event arguments.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created only on the first call and then reused. Every later call on this
        ' instance shares the same completion handler.
        If (Me.fensavo_update_stop_transactions_erp23OperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_transactions_erp23OperationCompleted = AddressOf Me.Onfensavo_update_stop_transactions_erp23OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion handler
        ' runs on that context; in a forms application, for example, that is the UI thread.
        ' userState is handed back unchanged in the completion arguments.
        Me.InvokeAsync("fensavo_update_stop_transactions_erp23", New Object() {company_id, company_key}, Me.fensavo_update_stop_transactions_erp23OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes the completion data as Object because the callback delegate passes a single Object
    ''' argument. It repackages that data into the operation-specific event argument type.
    ''' </summary>
    Private Sub Onfensavo_update_stop_transactions_erp23OperationCompleted(ByVal arg As Object)
        ' The test reads the event's hidden backing field, so the wrapper object is built only
        ' when at least one handler is attached. With no subscribers the result is dropped
        ' silently, including any error it carries.
        If (Not (Me.fensavo_update_stop_transactions_erp23CompletedEvent) Is Nothing) Then
            ' The cast expects the InvokeCompletedEventArgs that InvokeAsync supplies; any other
            ' argument type would throw InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they arrive. When Error is
            ' set or Cancelled is True, Results does not hold a usable return value, so handlers
            ' should check those two first.
            RaiseEvent fensavo_update_stop_transactions_erp23Completed(Me, New fensavo_update_stop_transactions_erp23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The stop-transaction update in its three-argument form: the same wrapper as the two-argument
    ''' erp23 operation plus a machine_id element. It has its own SOAPAction, so the server treats
    ''' it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_transactions_erp_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_stop_transactions_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Values are matched to element names by position: company_id at 0, company_key at 1,
        ' machine_id at 2. Swapping two of them sends each value under the other's element name
        ' without any error on this side.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_transactions_erp_3_0", New Object() {company_id, company_key, machine_id})
        ' A True reply returns True; a Nothing element converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' callback and asyncState follow the three request values but are not serialized. Only the
    ''' first three go into the array, in the blocking method's order.
    ''' </summary>
    Public Function Beginfensavo_update_stop_transactions_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_transactions_erp_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pair only with the IAsyncResult from Beginfensavo_update_stop_transactions_erp_3_0. Faults
    ''' from that request are rethrown here rather than at Begin time.
    ''' </summary>
    Public Function Endfensavo_update_stop_transactions_erp_3_0(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards to the four-argument overload with a Nothing userState, so completions from
    ''' concurrent calls share the same Nothing state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_transactions_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_update_stop_transactions_erp_3_0Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_stop_transactions_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The callback delegate is built once per instance on first use. Clearing the field would
        ' only cause it to be rebuilt on the next call.
        If (Me.fensavo_update_stop_transactions_erp_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_transactions_erp_3_0OperationCompleted = AddressOf Me.Onfensavo_update_stop_transactions_erp_3_0OperationCompleted
        End If
        ' The three values go in the same positions as in the blocking call. The shared delegate
        ' is passed so that completion comes back to the handler below.
        Me.InvokeAsync("fensavo_update_stop_transactions_erp_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_stop_transactions_erp_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_transactions_erp_3_0OperationCompleted(ByVal arg As Object)
        ' No subscribers means no event arguments are created and the outcome, success or fault,
        ' is discarded.
        If (Not (Me.fensavo_update_stop_transactions_erp_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation-specific argument type receives the raw Results array. Callers read
            ' the Boolean from it only after checking Error and Cancelled.
            RaiseEvent fensavo_update_stop_transactions_erp_3_0Completed(Me, New fensavo_update_stop_transactions_erp_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Quantity-transaction update in its two-argument form, with the same wrapped literal shape as
    ''' the two-argument stop update. Only the operation name and SOAPAction differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_quantity_transactions_erp24", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_quantity_transactions_erp24(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' company_id goes to index 0 and company_key to index 1. Invoke throws on a SOAP fault or
        ' a transport error, so a False return means the server itself answered false.
        Dim results() As Object = Me.Invoke("fensavo_update_quantity_transactions_erp24", New Object() {company_id, company_key})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start for the two-argument quantity update. The returned IAsyncResult must
    ''' later go to the matching End method to collect the result or the error.
    ''' </summary>
    Public Function Beginfensavo_update_quantity_transactions_erp24(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_quantity_transactions_erp24", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the request started by the matching Begin call finishes, then rethrows its
    ''' error or returns its result.
    ''' </summary>
    Public Function Endfensavo_update_quantity_transactions_erp24(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Boolean sits at index 0 of the reply array; Nothing there converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Shorthand overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_quantity_transactions_erp24Async(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_update_quantity_transactions_erp24Async(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_quantity_transactions_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy one-time creation of the shared callback delegate for this operation.
        If (Me.fensavo_update_quantity_transactions_erp24OperationCompleted Is Nothing) Then
            Me.fensavo_update_quantity_transactions_erp24OperationCompleted = AddressOf Me.Onfensavo_update_quantity_transactions_erp24OperationCompleted
        End If
        ' The arguments go in the same order as the blocking call, and userState comes back in the
        ' completion arguments unchanged.
        Me.InvokeAsync("fensavo_update_quantity_transactions_erp24", New Object() {company_id, company_key}, Me.fensavo_update_quantity_transactions_erp24OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_quantity_transactions_erp24OperationCompleted(ByVal arg As Object)
        ' Event arguments are built only when a handler is attached.
        If (Not (Me.fensavo_update_quantity_transactions_erp24CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass straight through, so a handler can match this
            ' completion to its request by UserState.
            RaiseEvent fensavo_update_quantity_transactions_erp24Completed(Me, New fensavo_update_quantity_transactions_erp24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Quantity update in its three-argument form, carrying machine_id as a third wrapped element.
    ''' It is a separate operation from both the two-argument and the erp25 quantity updates.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_quantity_transactions_erp_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_quantity_transactions_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Positions are company_id 0, company_key 1, machine_id 2, matching the parameter list
        ' above.
        Dim results() As Object = Me.Invoke("fensavo_update_quantity_transactions_erp_3_0", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Only the first three values are serialized; callback and asyncState stay on the client.
    ''' </summary>
    Public Function Beginfensavo_update_quantity_transactions_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_quantity_transactions_erp_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call of this same operation. Passing
    ''' one from another operation does not return this operation's result.
    ''' </summary>
    Public Function Endfensavo_update_quantity_transactions_erp_3_0(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_quantity_transactions_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_update_quantity_transactions_erp_3_0Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_quantity_transactions_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is created on the first event-based call and shared by all later ones on
        ' this instance.
        If (Me.fensavo_update_quantity_transactions_erp_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_quantity_transactions_erp_3_0OperationCompleted = AddressOf Me.Onfensavo_update_quantity_transactions_erp_3_0OperationCompleted
        End If
        ' Completion is routed through the captured synchronization context to the handler below.
        Me.InvokeAsync("fensavo_update_quantity_transactions_erp_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_quantity_transactions_erp_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_quantity_transactions_erp_3_0OperationCompleted(ByVal arg As Object)
        ' Skips building the arguments when nobody has subscribed, which also silently drops any
        ' error.
        If (Not (Me.fensavo_update_quantity_transactions_erp_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_quantity_transactions_erp_3_0Completed(Me, New fensavo_update_quantity_transactions_erp_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A third quantity-update operation with the same three parameters as the erp_3_0 form but a
    ''' distinct SOAPAction, so the two cannot be swapped by changing only the arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_quantity_transactions_erp25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_quantity_transactions_erp25(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Argument order is company_id, company_key, machine_id, as in the erp_3_0 quantity
        ' update.
        Dim results() As Object = Me.Invoke("fensavo_update_quantity_transactions_erp25", New Object() {company_id, company_key, machine_id})
        ' The element at index 0 converts to Boolean; Nothing converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Same three request values as the blocking call; callback and asyncState are client-side
    ''' only.
    ''' </summary>
    Public Function Beginfensavo_update_quantity_transactions_erp25(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_quantity_transactions_erp25", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the result of the matching Begin call, or rethrows its error.
    ''' </summary>
    Public Function Endfensavo_update_quantity_transactions_erp25(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_update_quantity_transactions_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_update_quantity_transactions_erp25Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the shared delegate on first use, then starts the call.
    ''' </summary>
    Public Overloads Sub fensavo_update_quantity_transactions_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_update_quantity_transactions_erp25OperationCompleted Is Nothing) Then
            Me.fensavo_update_quantity_transactions_erp25OperationCompleted = AddressOf Me.Onfensavo_update_quantity_transactions_erp25OperationCompleted
        End If
        ' Arguments and userState are passed exactly as the blocking method passes its arguments.
        Me.InvokeAsync("fensavo_update_quantity_transactions_erp25", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_quantity_transactions_erp25OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_quantity_transactions_erp25OperationCompleted(ByVal arg As Object)
        ' Event arguments are created only when at least one handler is attached.
        If (Not (Me.fensavo_update_quantity_transactions_erp25CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_quantity_transactions_erp25Completed(Me, New fensavo_update_quantity_transactions_erp25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Indirect-stop transaction update with the same two-argument shape as the erp23 stop update
    ''' but its own operation name and SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_indir_stop_transactions_erp23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_indir_stop_transactions_erp23(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' company_id at 0 and company_key at 1. Invoke throws on a fault, so the method returns
        ' only when the server actually replied.
        Dim results() As Object = Me.Invoke("fensavo_update_indir_stop_transactions_erp23", New Object() {company_id, company_key})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; finish it with the matching End method to get the Boolean result or the
    ''' error.
    ''' </summary>
    Public Function Beginfensavo_update_indir_stop_transactions_erp23(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_indir_stop_transactions_erp23", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until done and rethrows any failure from the request.
    ''' </summary>
    Public Function Endfensavo_update_indir_stop_transactions_erp23(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_update_indir_stop_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_update_indir_stop_transactions_erp23Async(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the indirect-stop update; its outcome arrives through the Completed
    ''' event.
    ''' </summary>
    Public Overloads Sub fensavo_update_indir_stop_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' One delegate per instance, created the first time this overload runs.
        If (Me.fensavo_update_indir_stop_transactions_erp23OperationCompleted Is Nothing) Then
            Me.fensavo_update_indir_stop_transactions_erp23OperationCompleted = AddressOf Me.Onfensavo_update_indir_stop_transactions_erp23OperationCompleted
        End If
        ' The same two values are sent in the same order as in the blocking call.
        Me.InvokeAsync("fensavo_update_indir_stop_transactions_erp23", New Object() {company_id, company_key}, Me.fensavo_update_indir_stop_transactions_erp23OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_indir_stop_transactions_erp23OperationCompleted(ByVal arg As Object)
        ' Without subscribers, the completion, including any error, is discarded.
        If (Not (Me.fensavo_update_indir_stop_transactions_erp23CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw reply array is forwarded; read the Boolean only when Error is Nothing and
            ' Cancelled is False.
            RaiseEvent fensavo_update_indir_stop_transactions_erp23Completed(Me, New fensavo_update_indir_stop_transactions_erp23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Report operation with fourteen inputs that returns a DataSet. Six pairs of from/to strings
    ''' and two Date values form the request. The Date parameters are written by the XML serializer
    ''' as dateTime text, so their Kind affects how the time zone is written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_hour_dep_2_6_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_hour_dep_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' The values occupy indices 0 to 13 in parameter order: company_id 0, company_key 1,
        ' department pair 2 and 3, category pair 4 and 5, zone pair 6 and 7, machine pair 8 and 9,
        ' shift pair 10 and 11, start_date 12, stop_date 13. Moving any value shifts it under
        ' another element's name.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_hour_dep_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' The DataSet is read from index 0. A Nothing element stays Nothing instead of raising an
        ' error, so callers must test for it before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sixteen parameters, of which only the first fourteen are sent; callback and asyncState stay
    ''' on the client.
    ''' </summary>
    Public Function Beginfensavo_report_machine_hour_dep_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_machine_hour_dep_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet from the matching Begin call, or rethrows its fault.
    ''' </summary>
    Public Function Endfensavo_report_machine_hour_dep_2_6_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes all fourteen report inputs on with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_hour_dep_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_machine_hour_dep_2_6_HAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_machine_hour_dep_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The shared delegate for this report is created once, on the first Async call.
        If (Me.fensavo_report_machine_hour_dep_2_6_HOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_hour_dep_2_6_HOperationCompleted = AddressOf Me.Onfensavo_report_machine_hour_dep_2_6_HOperationCompleted
        End If
        ' The array order matches the blocking call exactly: indices 0 to 13 as listed there.
        Me.InvokeAsync("fensavo_report_machine_hour_dep_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_hour_dep_2_6_HOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_machine_hour_dep_2_6_HOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the DataSet, or any error, is discarded here.
        If (Not (Me.fensavo_report_machine_hour_dep_2_6_HCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet stays inside the forwarded Results array, so a handler should check
            ' Error and Cancelled before reading it.
            RaiseEvent fensavo_report_machine_hour_dep_2_6_HCompleted(Me, New fensavo_report_machine_hour_dep_2_6_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A machine-hour report with the same fourteen parameters and Date types as the dep_2_6_H
    ''' report but a different operation name and SOAPAction. The server may therefore return a
    ''' differently shaped DataSet for the same inputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_hour", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_hour(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Same index layout as the other report: the from/to pairs at 2 through 11 and the two
        ' dates at 12 and 13.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_hour", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' Nothing at index 0 gives a Nothing DataSet; any other non-DataSet value throws
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Only the fourteen report inputs are serialized.
    ''' </summary>
    Public Function Beginfensavo_report_machine_hour(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_machine_hour", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the report from the matching Begin call.
    ''' </summary>
    Public Function Endfensavo_report_machine_hour(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_report_machine_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_machine_hourAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of this report; the DataSet arrives through the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The delegate is created lazily and reused.
        If (Me.fensavo_report_machine_hourOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_hourOperationCompleted = AddressOf Me.Onfensavo_report_machine_hourOperationCompleted
        End If
        ' Fourteen values in the same order as the blocking method.
        Me.InvokeAsync("fensavo_report_machine_hour", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_hourOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_machine_hourOperationCompleted(ByVal arg As Object)
        ' No subscribers means no argument object is built.
        If (Not (Me.fensavo_report_machine_hourCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_machine_hourCompleted(Me, New fensavo_report_machine_hourCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A report variant whose start_date and stop_date are String, not Date. The text is sent
    ''' exactly as given, with no formatting or checking here, so the caller must supply a form the
    ''' server accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_hour_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_hour_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' The dates go in as strings at indices 12 and 13. An empty string is sent as an empty
        ' element rather than being rejected on this side.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_hour_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' Nothing at index 0 yields a Nothing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same string-typed dates as the blocking call; callback and asyncState are not sent.
    ''' </summary>
    Public Function Beginfensavo_report_machine_hour_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_machine_hour_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet of the matching Begin call, or rethrows its error.
    ''' </summary>
    Public Function Endfensavo_report_machine_hour_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_hour_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_report_machine_hour_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_machine_hour_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' One shared delegate per instance for this report, built on first use.
        If (Me.fensavo_report_machine_hour_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_hour_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_machine_hour_15_2_15OperationCompleted
        End If
        ' String dates travel unchanged, as in the blocking call.
        Me.InvokeAsync("fensavo_report_machine_hour_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_hour_15_2_15OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_machine_hour_15_2_15OperationCompleted(ByVal arg As Object)
        ' The event arguments are created only for attached handlers.
        If (Not (Me.fensavo_report_machine_hour_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged.
            RaiseEvent fensavo_report_machine_hour_15_2_15Completed(Me, New fensavo_report_machine_hour_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another report with string-typed start_date and stop_date and the same fourteen-parameter
    ''' layout as the 15_2_15 report, under its own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_hour_20_0_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_hour_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Indices 0 to 13 follow the parameter list; the date strings at 12 and 13 are passed
        ' through without conversion.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_hour_20_0_23", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' The DataSet from index 0 is returned, or Nothing if the reply carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
