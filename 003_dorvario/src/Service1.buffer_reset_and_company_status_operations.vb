' Exposes a set of remote SOAP operations, each callable three ways: a blocking call, a Begin/End
' pair built on IAsyncResult, and an Async method that reports back through a Completed event.
' Every variant packs its arguments into an object array in signature order and hands it, with the
' operation name, to the Invoke, BeginInvoke or InvokeAsync inherited from SoapHttpClientProtocol.
' The first element of the returned array is the remote return value, cast here to DataSet or
' Boolean. Each operation's Async variant keeps one lazily created completion delegate, which
' turns the raw InvokeCompletedEventArgs into a typed event only when a handler is attached. The
' buffered reads pass a force_buffer_reset flag, and separate operations, taking only the company
' id and key, clear or reset buffers.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the running-orders-by-machine request without blocking and returns an
        ''' IAsyncResult at once. The callback fires when the response arrives, and the result has
        ''' to be collected by passing that IAsyncResult to the matching End method. The base class
        ''' uses the operation name string to find the SOAP metadata of the synchronous method with
        ''' that name, so the string must match that method name exactly.
        ''' </summary>
        Public Function Beginfensavo_get_running_orders_on_machine_buffered(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_orders_on_machine_buffered", New Object() {company_id, company_key, machine_id, force_buffer_reset}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_running_orders_on_machine_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks if the call is still running and rethrows any transport error or
            ' SOAP fault raised during it, so failures of a Begin call surface here, not in
            ' BeginInvoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the result array is the web method's return value. A null return passes
            ' through CType as Nothing, so callers should check the DataSet before reading its
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_running_orders_on_machine_bufferedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean)
            ' Passing Nothing as userState means the Completed handler sees Nothing in UserState,
            ' so several calls started through this overload cannot be told apart in the handler.
            Me.fensavo_get_running_orders_on_machine_bufferedAsync(company_id, company_key, machine_id, force_buffer_reset, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_running_orders_on_machine_bufferedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field, so later
            ' calls on this proxy reuse the same delegate instead of binding a new one each time.
            If (Me.fensavo_get_running_orders_on_machine_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_on_machine_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_on_machine_bufferedOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the response arrives, the base class calls the
            ' stored delegate with an InvokeCompletedEventArgs, posted through the synchronization
            ' context captured at this call, so a UI caller gets the event on its own thread.
            Me.InvokeAsync("fensavo_get_running_orders_on_machine_buffered", New Object() {company_id, company_key, machine_id, force_buffer_reset}, Me.fensavo_get_running_orders_on_machine_bufferedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_on_machine_bufferedOperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the hidden backing field VB generates for the event. When no
            ' handler is attached, no event args are built and the result, including any error, is
            ' silently dropped.
            If (Not (Me.fensavo_get_running_orders_on_machine_bufferedCompletedEvent) Is Nothing) Then
                ' The base class hands its completion delegates an InvokeCompletedEventArgs whose
                ' Results array is the same one a synchronous Invoke would have returned.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded instead of being thrown, so a handler must
                ' check them before trusting the result carried in Results.
                RaiseEvent fensavo_get_running_orders_on_machine_bufferedCompleted(Me, New fensavo_get_running_orders_on_machine_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the parameters become child elements of a single
        ''' wrapper element named after the method, in the namespace given here. The action string
        ''' is split across two literals only for line length, and the joined text must stay
        ''' identical to the service's SOAP action or the server will not route the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_on_card_no_bu"& _
            "ffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_on_card_no_buffered(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' The server binds the values by element name, and the elements are built from this
            ' method's parameters in signature order, so the array must list company_id,
            ' company_key, card_no and force_buffer_reset in that order. A server fault is thrown
            ' from Invoke as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_on_card_no_buffered", New Object() {company_id, company_key, card_no, force_buffer_reset})
            ' A null DataSet in the response comes back as Nothing, not as an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request as the synchronous card-number lookup, but on a background call.
        ''' Each BeginInvoke should be matched by one call to the End method, which is the only
        ''' place the DataSet and any failure become visible.
        ''' </summary>
        Public Function Beginfensavo_get_running_orders_on_card_no_buffered(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_orders_on_card_no_buffered", New Object() {company_id, company_key, card_no, force_buffer_reset}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_running_orders_on_card_no_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault of the background call before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_running_orders_on_card_no_bufferedAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal force_buffer_reset As Boolean)
            ' Forwards with Nothing as userState. Its handler cannot distinguish overlapping card
            ' lookups by state.
            Me.fensavo_get_running_orders_on_card_no_bufferedAsync(company_id, company_key, card_no, force_buffer_reset, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_running_orders_on_card_no_bufferedAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' Each operation has its own delegate field. This one is independent of the machine
            ' lookup's, so attaching or detaching handlers on one event never affects the other.
            If (Me.fensavo_get_running_orders_on_card_no_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_on_card_no_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_on_card_no_bufferedOperationCompleted
            End If
            ' A userState object that is still attached to an outstanding call is rejected by the
            ' base class, so callers running several lookups at once need a distinct state object
            ' per call.
            Me.InvokeAsync("fensavo_get_running_orders_on_card_no_buffered", New Object() {company_id, company_key, card_no, force_buffer_reset}, Me.fensavo_get_running_orders_on_card_no_bufferedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_on_card_no_bufferedOperationCompleted(ByVal arg As Object)
            ' With no subscriber the finished lookup is discarded, and so is any error it carried.
            If (Not (Me.fensavo_get_running_orders_on_card_no_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args receive the raw Results array. The DataSet is read from
                ' element 0 of that array.
                RaiseEvent fensavo_get_running_orders_on_card_no_bufferedCompleted(Me, New fensavo_get_running_orders_on_card_no_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the company id and key, so the request carries no machine or card identifier
        ''' for the server to narrow the clear to.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_clear_running_order_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_clear_running_order_buffer(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Only two values are sent. Their order must match the parameter order of this method.
            Dim results() As Object = Me.Invoke("fensavo_clear_running_order_buffer", New Object() {company_id, company_key})
            ' CType turns a Nothing element into False rather than throwing, so a missing result
            ' reads the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_clear_running_order_buffer(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same two-value array as the blocking call, started in the background. The
            ' Boolean is only available from the End method.
            Return Me.BeginInvoke("fensavo_clear_running_order_buffer", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_clear_running_order_buffer(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The Boolean outcome and any fault both come out of this call, and nowhere else for
            ' the Begin/End pair.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_clear_running_order_bufferAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_clear_running_order_bufferAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_clear_running_order_bufferAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every later clear
            ' request.
            If (Me.fensavo_clear_running_order_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_clear_running_order_bufferOperationCompleted = AddressOf Me.Onfensavo_clear_running_order_bufferOperationCompleted
            End If
            ' Completion arrives on the context captured here. The Boolean is inside the event
            ' args' Results.
            Me.InvokeAsync("fensavo_clear_running_order_buffer", New Object() {company_id, company_key}, Me.fensavo_clear_running_order_bufferOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_clear_running_order_bufferOperationCompleted(ByVal arg As Object)
            ' No handler means the Boolean answer is never seen by the caller.
            If (Not (Me.fensavo_clear_running_order_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_clear_running_order_bufferCompleted(Me, New fensavo_clear_running_order_bufferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The str prefix on these parameters is not just local naming. In wrapped literal style
        ''' the XML element names are taken from the parameter names, so renaming them would change
        ''' the request the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' The machine id goes third and the reset flag fourth, mirroring the parameter order
            ' of the Begin and Async variants below.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset})
            ' The machine status comes back as a DataSet, or as Nothing when the server returns
            ' null.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_status_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same payload as the blocking status call. The callback only signals completion, and
            ' the DataSet is collected by the End method.
            Return Me.BeginInvoke("fensavo_get_machine_status_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_status_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if needed and rethrows any fault from the background call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_status_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_machine_status_bufferedAsync(strCompany_id, strCompany_key, strMachine_id, force_buffer_reset, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_status_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' Lazily binds this operation's own completion delegate, separate from those of the
            ' order and buffer operations.
            If (Me.fensavo_get_machine_status_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_status_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_bufferedOperationCompleted
            End If
            ' Parameters go in the same positions as in the synchronous call, so the server sees
            ' an identical request whichever variant is used.
            Me.InvokeAsync("fensavo_get_machine_status_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset}, Me.fensavo_get_machine_status_bufferedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_status_bufferedOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the status result is dropped.
            If (Not (Me.fensavo_get_machine_status_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results, so the DataSet is read through them on the
                ' captured context.
                RaiseEvent fensavo_get_machine_status_bufferedCompleted(Me, New fensavo_get_machine_status_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action namespace matches the other operations. Only the action path differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_machine_status_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_machine_status_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' The operation returns nothing, so the result array from Invoke is ignored. The call
            ' still blocks until the server answers, and a fault is still thrown here.
            Me.Invoke("fensavo_reset_machine_status_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        Public Function Beginfensavo_reset_machine_status_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background form of the machine status buffer reset. Nothing is returned, but the End
            ' method must still be called.
            Return Me.BeginInvoke("fensavo_reset_machine_status_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        Public Sub Endfensavo_reset_machine_status_buffer(ByVal asyncResult As System.IAsyncResult)
            ' Even with no result, EndInvoke completes the call and rethrows any fault, so
            ' skipping it hides failures.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub fensavo_reset_machine_status_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_reset_machine_status_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_reset_machine_status_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' Creates this operation's completion delegate on first use only.
            If (Me.fensavo_reset_machine_status_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_machine_status_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_machine_status_bufferOperationCompleted
            End If
            ' Only the company id and key are sent. The reset is not tied to a particular machine
            ' id.
            Me.InvokeAsync("fensavo_reset_machine_status_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_machine_status_bufferOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_reset_machine_status_bufferOperationCompleted(ByVal arg As Object)
            ' An unobserved reset that fails raises nothing anywhere, because the error only
            ' travels in the event.
            If (Not (Me.fensavo_reset_machine_status_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no return value, so plain AsyncCompletedEventArgs is used and
                ' invokeArgs.Results is left unused. Handlers should still check Error.
                RaiseEvent fensavo_reset_machine_status_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is wrapped across two literals. The joined text is the service's
        ''' action for this reset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_internal_activity_selection_bu"& _
            "ffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_internal_activity_selection_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Blocking reset with only the company credentials. Completion without an exception is
            ' the only success signal, since nothing is returned.
            Me.Invoke("fensavo_reset_internal_activity_selection_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        Public Function Beginfensavo_reset_internal_activity_selection_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background form of the activity selection buffer reset, with the same two-value
            ' payload.
            Return Me.BeginInvoke("fensavo_reset_internal_activity_selection_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        Public Sub Endfensavo_reset_internal_activity_selection_buffer(ByVal asyncResult As System.IAsyncResult)
            ' Must be called to complete the reset call and to surface any fault.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub fensavo_reset_internal_activity_selection_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_reset_internal_activity_selection_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_reset_internal_activity_selection_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' Binds the completion delegate once and keeps it in its own field.
            If (Me.fensavo_reset_internal_activity_selection_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_internal_activity_selection_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_internal_activity_selection_bufferOperationCompleted
            End If
            ' Starts the reset in the background. The outcome arrives only through the Completed
            ' event.
            Me.InvokeAsync("fensavo_reset_internal_activity_selection_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_internal_activity_selection_bufferOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_reset_internal_activity_selection_bufferOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the outcome of the reset, including an error, is not
            ' reported anywhere.
            If (Not (Me.fensavo_reset_internal_activity_selection_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the machine status reset, this operation has no result, so only Error,
                ' Cancelled and UserState are forwarded.
                RaiseEvent fensavo_reset_internal_activity_selection_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals. The joined value must stay exactly as
        ''' the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_selection_buf"& _
            "fered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_selection_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strType As String, ByVal strOwner As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' Adds strType and strOwner to the credential pair. They are sent as given, and the
            ' reset flag is the fifth value in this array and in the Begin and Async arrays.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_selection_buffered", New Object() {strCompany_id, strCompany_key, strType, strOwner, force_buffer_reset})
            ' The selection comes back as a DataSet, or as Nothing on a null response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_selection_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strType As String, ByVal strOwner As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order as the blocking call, started in the background.
            Return Me.BeginInvoke("fensavo_get_internal_activity_selection_buffered", New Object() {strCompany_id, strCompany_key, strType, strOwner, force_buffer_reset}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_selection_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any fault before the DataSet is extracted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_selection_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strType As String, ByVal strOwner As String, ByVal force_buffer_reset As Boolean)
            ' Forwards all five values with Nothing as userState.
            Me.fensavo_get_internal_activity_selection_bufferedAsync(strCompany_id, strCompany_key, strType, strOwner, force_buffer_reset, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_internal_activity_selection_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strType As String, ByVal strOwner As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' The delegate for this operation is created only on the first Async call.
            If (Me.fensavo_get_internal_activity_selection_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_selection_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_selection_bufferedOperationCompleted
            End If
            ' The five-value array must stay in step with the synchronous signature, because the
            ' base class maps values to elements by position.
            Me.InvokeAsync("fensavo_get_internal_activity_selection_buffered", New Object() {strCompany_id, strCompany_key, strType, strOwner, force_buffer_reset}, Me.fensavo_get_internal_activity_selection_bufferedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_selection_bufferedOperationCompleted(ByVal arg As Object)
            ' Without a handler the DataSet is dropped.
            If (Not (Me.fensavo_get_internal_activity_selection_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed to the typed args, from which handlers read element 0.
                RaiseEvent fensavo_get_internal_activity_selection_bufferedCompleted(Me, New fensavo_get_internal_activity_selection_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The numeric suffix is part of the operation name. It has to stay identical in the SOAP
        ''' action, in every Invoke name string and in the Async method names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pallet_flag_erp_reportings_s"& _
            "tatus_16_1_102", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_pallet_flag_erp_reportings_status_16_1_102(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal erp_status As String, ByVal note As String) As Boolean
            ' record_no travels as an integer element, while erp_status and note are strings, so
            ' the array order must match the signature to keep each value's type in its slot.
            Dim results() As Object = Me.Invoke("fensavo_update_pallet_flag_erp_reportings_status_16_1_102", New Object() {company_id, company_key, record_no, erp_status, note})
            ' A Nothing result converts to False, the same as an explicit failure reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_pallet_flag_erp_reportings_status_16_1_102(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal erp_status As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background form of the pallet flag update. The Boolean outcome is only available
            ' from the End method.
            Return Me.BeginInvoke("fensavo_update_pallet_flag_erp_reportings_status_16_1_102", New Object() {company_id, company_key, record_no, erp_status, note}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_pallet_flag_erp_reportings_status_16_1_102(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any fault from the update is rethrown here, before the Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_pallet_flag_erp_reportings_status_16_1_102Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal erp_status As String, ByVal note As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_pallet_flag_erp_reportings_status_16_1_102Async(company_id, company_key, record_no, erp_status, note, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_pallet_flag_erp_reportings_status_16_1_102Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal erp_status As String, ByVal note As String, ByVal userState As Object)
            ' Binds this update's own completion delegate once per proxy.
            If (Me.fensavo_update_pallet_flag_erp_reportings_status_16_1_102OperationCompleted Is Nothing) Then
                Me.fensavo_update_pallet_flag_erp_reportings_status_16_1_102OperationCompleted = AddressOf Me.Onfensavo_update_pallet_flag_erp_reportings_status_16_1_102OperationCompleted
            End If
            ' Same five values as the blocking update. The outcome is delivered in the Completed
            ' event.
            Me.InvokeAsync("fensavo_update_pallet_flag_erp_reportings_status_16_1_102", New Object() {company_id, company_key, record_no, erp_status, note}, Me.fensavo_update_pallet_flag_erp_reportings_status_16_1_102OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_pallet_flag_erp_reportings_status_16_1_102OperationCompleted(ByVal arg As Object)
            ' An update whose Completed event has no subscriber gives no feedback, not even an
            ' error.
            If (Not (Me.fensavo_update_pallet_flag_erp_reportings_status_16_1_102CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results, whose first element is the Boolean
                ' outcome.
                RaiseEvent fensavo_update_pallet_flag_erp_reportings_status_16_1_102Completed(Me, New fensavo_update_pallet_flag_erp_reportings_status_16_1_102CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' delivery_date is a String, not a DateTime, so no date formatting or time-zone conversion
        ''' happens here, and the caller decides the text that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_detail_planning_16_1_103", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_detail_planning_16_1_103(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double, ByVal quantity_per_package As Double) As Boolean
            ' Fifteen values in signature order. op_no and planned_qty go as integers and the
            ' weight, cycle, setup and per-package values as doubles, so adding or moving a
            ' parameter means changing this array, the Begin array and the Async array together.
            Dim results() As Object = Me.Invoke("fensavo_create_detail_planning_16_1_103", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time, quantity_per_package})
            ' The Boolean from the response, with Nothing turned into False by CType.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_detail_planning_16_1_103(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double, ByVal quantity_per_package As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same fifteen values in the same order, started in the background.
            Return Me.BeginInvoke("fensavo_create_detail_planning_16_1_103", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time, quantity_per_package}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_detail_planning_16_1_103(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the background planning call and rethrows any fault before reading the
            ' Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_detail_planning_16_1_103Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double, ByVal quantity_per_package As Double)
            ' Forwards all fifteen values with Nothing as userState.
            Me.fensavo_create_detail_planning_16_1_103Async(company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time, quantity_per_package, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_detail_planning_16_1_103Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double, ByVal quantity_per_package As Double, ByVal userState As Object)
            ' Creates the completion delegate for this operation on first use.
            If (Me.fensavo_create_detail_planning_16_1_103OperationCompleted Is Nothing) Then
                Me.fensavo_create_detail_planning_16_1_103OperationCompleted = AddressOf Me.Onfensavo_create_detail_planning_16_1_103OperationCompleted
            End If
            ' The array here must match the synchronous one position for position. A swapped pair
            ' of doubles would still serialize, but under the wrong element names.
            Me.InvokeAsync("fensavo_create_detail_planning_16_1_103", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time, quantity_per_package}, Me.fensavo_create_detail_planning_16_1_103OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_detail_planning_16_1_103OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the planning result and any error are discarded.
            If (Not (Me.fensavo_create_detail_planning_16_1_103CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through, and its first element is the Boolean outcome.
                RaiseEvent fensavo_create_detail_planning_16_1_103Completed(Me, New fensavo_create_detail_planning_16_1_103CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A plain status query: it has no buffer flag, unlike the buffered reads above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_status(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company id and key are sent.
            Dim results() As Object = Me.Invoke("fensavo_get_company_status", New Object() {company_id, company_key})
            ' The company status comes back as a DataSet, or as Nothing when the response is null.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_status(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background form of the company status query. The DataSet is read through the End
            ' method.
            Return Me.BeginInvoke("fensavo_get_company_status", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the call if necessary and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_statusAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_company_statusAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Binds the completion delegate once and reuses it for later status requests.
            If (Me.fensavo_get_company_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_statusOperationCompleted = AddressOf Me.Onfensavo_get_company_statusOperationCompleted
            End If
            ' Returns at once. The status arrives later through the Completed event on the
            ' captured context.
            Me.InvokeAsync("fensavo_get_company_status", New Object() {company_id, company_key}, Me.fensavo_get_company_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_statusOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the status result is dropped.
            If (Not (Me.fensavo_get_company_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all forwarded, so handlers check
                ' Error before reading the DataSet from element 0.
                RaiseEvent fensavo_get_company_statusCompleted(Me, New fensavo_get_company_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
