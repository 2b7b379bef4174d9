' Client-side SOAP proxy calls for a family of remote operations that each take the same eight
' string arguments and answer with a System.Data.DataSet. Each of the suffixes 3_0_B, 3_0_C,
' 3_0_D, 3_0_E, 3_0_N, 3_0_N_2, 3_0_O and 3_0_S has three ways to call it: a blocking call through
' Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and a pair of event-based Async
' overloads. The 2_3_G operation appears here only in its event-based form. In the event-based
' path, the Async overload calls InvokeAsync, which hands the result to a private
' On...OperationCompleted handler; that handler repackages the InvokeCompletedEventArgs into the
' operation's own Completed event. Each operation's callback field is created on first use and
' then shared by all later calls on the same proxy instance.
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
        Public Overloads Sub fensavo_get_planned_orders_machine_2_3_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Passing Nothing as userState means handlers see a null UserState, so callers of this
            ' overload cannot tell concurrent 2_3_G completions apart inside the Completed
            ' handler.
            Me.fensavo_get_planned_orders_machine_2_3_GAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_2_3_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance and then reused. Testing for
            ' Nothing first stops each later call from allocating a new delegate, and every 2_3_G
            ' completion on this instance goes through the same handler.
            If (Me.fensavo_get_planned_orders_machine_2_3_GOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_2_3_GOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_2_3_GOperationCompleted
            End If
            ' InvokeAsync finds the operation by this method-name string, so the string must match
            ' the proxy method that carries the SOAP attribute. The eight values are serialized by
            ' position: index 0 is company_id and index 7 is erp_connection, the same order as the
            ' signature. The call returns at once, and the handler runs later on the
            ' synchronization context captured here.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_2_3_G", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_2_3_GOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives, typed only as Object, the completion data that InvokeAsync produces, and turns
        ''' the protocol's generic completion into the typed 2_3_G Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_machine_2_3_GOperationCompleted(ByVal arg As Object)
            ' Reads the delegate behind the Completed event. When nobody has subscribed, the
            ' result, any error and the cancel flag are dropped without a cast or an allocation.
            If (Not (Me.fensavo_get_planned_orders_machine_2_3_GCompletedEvent) Is Nothing) Then
                ' The cast holds because this handler is reached through the callback wired up in
                ' the Async overload, and InvokeAsync invokes that callback with an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values and Error holds any SOAP fault or
                ' transport exception. Cancelled is set after CancelAsync, and UserState is the
                ' object given to the Async overload. Handlers should check Error and Cancelled
                ' before reading the result.
                RaiseEvent fensavo_get_planned_orders_machine_2_3_GCompleted(Me, New fensavo_get_planned_orders_machine_2_3_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Invoke blocks until the response arrives. It uses this method name to find the
            ' SoapDocumentMethodAttribute above, so renaming the method without changing the
            ' string breaks the call. With the Wrapped style, the eight values go as child
            ' elements of one request element in signature order. A SOAP fault surfaces here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_B", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' The wrapped response has a single return part, so results(0) is the DataSet. A null
            ' return yields Nothing, and any other type would throw InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same 3_0_B request as the blocking call without waiting. The callback
            ' runs when the response arrives, and asyncState rides along on the returned
            ' IAsyncResult. Faults are not raised here; they surface in the matching End call.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_B", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the call started by the matching Begin method to finish and
            ' rethrows any fault or transport error. It must get the IAsyncResult that this
            ' proxy's BeginInvoke returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the result the same way as the blocking form: element 0 of the result array
            ' is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Forwards with a Nothing userState, so 3_0_B completions started through this
            ' overload carry no state that tells them apart.
            Me.fensavo_get_planned_orders_machine_3_0_BAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' Lazy creation means the first Async call on this instance creates the delegate, and
            ' every later one reuses it.
            If (Me.fensavo_get_planned_orders_machine_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_BOperationCompleted
            End If
            ' Queues the 3_0_B request and returns immediately. The shared delegate later routes
            ' the completion to the private handler below.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_B", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_BOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to the 3_0_B Completed event.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_BCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data that the protocol passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender. For example, two calls started with
                ' userState values "a" and "b" each arrive with their own UserState, so a handler
                ' can match responses to requests.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_BCompleted(Me, New fensavo_get_planned_orders_machine_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Blocking 3_0_C call. The operation string must stay equal to this method's name
            ' because Invoke reads the attribute from it, and the array order must follow the
            ' parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_C", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Element 0 is the sole return value of the wrapped response, cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of 3_0_C. The caller must later pass the returned IAsyncResult to
            ' the matching End method to collect the DataSet or the error.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_C", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks if the call is still running. An exception thrown by the server call reaches
            ' the caller here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same return handling as the blocking 3_0_C call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Forwards to the userState overload with Nothing as the state.
            Me.fensavo_get_planned_orders_machine_3_0_CAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' One delegate per operation per instance: the 3_0_C callback field is filled once and
            ' kept for the proxy's lifetime.
            If (Me.fensavo_get_planned_orders_machine_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_COperationCompleted
            End If
            ' The request array and the operation name match the blocking 3_0_C call, so both
            ' forms send the same SOAP message. Only the way the answer is delivered differs.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_C", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_COperationCompleted(ByVal arg As Object)
            ' Tests whether any subscriber exists before doing work, so an unobserved 3_0_C
            ' completion costs nothing more.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_CCompletedEvent) Is Nothing) Then
                ' The argument comes from InvokeAsync as Object, and this cast restores its real
                ' type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four parts of the completion into the 3_0_C event args. On a fault,
                ' Error is set and the handler should not read the result.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_CCompleted(Me, New fensavo_get_planned_orders_machine_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Blocking 3_0_D call. The eight strings are sent in order from company_id to
            ' erp_connection. A failure on the server or the network is thrown to the caller.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_D", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Takes the single returned part and casts it to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins 3_0_D over BeginInvoke. The callback may run on a thread-pool thread, not the
            ' caller's thread, unlike the event-based form.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_D", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the 3_0_D call. Calling it before the operation has finished simply waits.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0 of the result array as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Convenience overload that sends no user state with the request.
            Me.fensavo_get_planned_orders_machine_3_0_DAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' Creates the shared 3_0_D completion delegate on first use so that later calls do not
            ' allocate one.
            If (Me.fensavo_get_planned_orders_machine_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_DOperationCompleted
            End If
            ' Starts 3_0_D in the event-based style. The userState passed here is the value
            ' handlers later find in UserState and the key CancelAsync can use to cancel this
            ' call.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_D", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_DOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_DOperationCompleted(ByVal arg As Object)
            ' Raises nothing when the 3_0_D Completed event has no handlers.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_DCompletedEvent) Is Nothing) Then
                ' Restores the InvokeCompletedEventArgs type from the Object the protocol
                ' delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the 3_0_D event args from Results, Error, Cancelled and UserState in that
                ' order and raises the event with this proxy as sender.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_DCompleted(Me, New fensavo_get_planned_orders_machine_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_E", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Synchronous 3_0_E request. The name string and the attribute on this method together
            ' select the SOAP action and namespaces used on the wire.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_E", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Casts the first and only response value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of 3_0_E with the same argument array as the blocking call.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_E", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes 3_0_E and rethrows any error captured while the call ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks element 0 of the result array as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Uses Nothing for userState, so this call cannot be picked out by its state
            ' afterwards.
            Me.fensavo_get_planned_orders_machine_3_0_EAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' The 3_0_E callback delegate is created only when it is still Nothing, then shared.
            If (Me.fensavo_get_planned_orders_machine_3_0_EOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_EOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_EOperationCompleted
            End If
            ' Sends the 3_0_E request without blocking. The completion comes back to the private
            ' handler through the shared delegate.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_E", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_EOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_EOperationCompleted(ByVal arg As Object)
            ' Guards the event raise so an unsubscribed proxy drops the completion.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_ECompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the completion data type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the 3_0_E event args and raises the event.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_ECompleted(Me, New fensavo_get_planned_orders_machine_3_0_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Blocking 3_0_N call. Changing the parameter order here without changing the array
            ' would send the values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_N", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Returns the single response part as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts 3_0_N without blocking. The callback and asyncState pass straight through to
            ' BeginInvoke.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_N", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the 3_0_N result and surfaces any exception from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same element-0 cast as the other 3_0_N forms.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_planned_orders_machine_3_0_NAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' The 3_0_N delegate is made once per instance and reused for every later request.
            If (Me.fensavo_get_planned_orders_machine_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_NOperationCompleted
            End If
            ' Event-based 3_0_N call. It returns at once, and the Completed event fires later on
            ' the captured context.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_N", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_NOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_NOperationCompleted(ByVal arg As Object)
            ' Does nothing further when the 3_0_N Completed event has no subscribers.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_NCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the 3_0_N Completed event with the result array, error, cancel flag and
                ' user state.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_NCompleted(Me, New fensavo_get_planned_orders_machine_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_N_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Blocking 3_0_N_2 call. The operation string carries the full suffix, N_2, and must
            ' equal this method's name exactly.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_N_2", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Casts the only returned part to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of 3_0_N_2. It must be paired with the End method below.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_N_2", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_N_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for 3_0_N_2 to finish and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0 as the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Supplies Nothing as userState to the full overload.
            Me.fensavo_get_planned_orders_machine_3_0_N_2Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' Fills the 3_0_N_2 callback field on first use only, so later calls share it.
            If (Me.fensavo_get_planned_orders_machine_3_0_N_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_N_2OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_N_2OperationCompleted
            End If
            ' Queues 3_0_N_2 with the same eight-value array that the blocking form sends.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_N_2", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_N_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_N_2OperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_N_2CompletedEvent) Is Nothing) Then
                ' Restores the completion type from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the 3_0_N_2 event. A cancelled call arrives with Cancelled set and no
                ' usable result.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_N_2Completed(Me, New fensavo_get_planned_orders_machine_3_0_N_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_O", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Blocking 3_0_O call, sent as a wrapped, literal document message whose single return
            ' part is read below.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_O", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Casts results(0) to DataSet. A null response gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins 3_0_O. The returned IAsyncResult is the handle the End method requires.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_O", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_O(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes 3_0_O and rethrows any SOAP fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Extracts the DataSet from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Forwards to the full overload with Nothing as the state.
            Me.fensavo_get_planned_orders_machine_3_0_OAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' Creates the 3_0_O delegate once per proxy instance.
            If (Me.fensavo_get_planned_orders_machine_3_0_OOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_OOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_OOperationCompleted
            End If
            ' Starts 3_0_O without blocking. The result later flows to the private handler below.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_O", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_OOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_OOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no one listens to the 3_0_O event.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_OCompletedEvent) Is Nothing) Then
                ' Casts the Object argument to its real completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the 3_0_O Completed event with the four completion values.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_OCompleted(Me, New fensavo_get_planned_orders_machine_3_0_OCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)  As System.Data.DataSet
            ' Blocking 3_0_S call, following the same pattern: the name string selects the
            ' attributed method, and the values are sent in signature order.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_3_0_S", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
            ' Casts the single returned part to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_machine_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts 3_0_S asynchronously and returns the handle that the End method needs.
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_3_0_S", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_machine_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes 3_0_S and rethrows any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0 of the result array as the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
            ' Forwards to the userState overload with Nothing.
            Me.fensavo_get_planned_orders_machine_3_0_SAsync(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_machine_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
            ' Creates the 3_0_S completion delegate on first use and keeps it for every later
            ' call.
            If (Me.fensavo_get_planned_orders_machine_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_3_0_SOperationCompleted
            End If
            ' Queues the 3_0_S request and returns immediately.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_3_0_S", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_machine_3_0_SOperationCompleted(ByVal arg As Object)
            ' Only raises the event if the 3_0_S Completed event has at least one handler.
            If (Not (Me.fensavo_get_planned_orders_machine_3_0_SCompletedEvent) Is Nothing) Then
                ' Turns the Object argument back into InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the 3_0_S Completed event with the result array, error, cancel flag and
                ' the caller's user state.
                RaiseEvent fensavo_get_planned_orders_machine_3_0_SCompleted(Me, New fensavo_get_planned_orders_machine_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
