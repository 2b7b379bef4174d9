' Client-side calls to remote SOAP operations that return order data as a DataSet. Most operations
' come in three shapes: a blocking call built on Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and event-based Async overloads built on InvokeAsync. Each shape passes the operation
' name and an Object array of the arguments, in parameter order, to the SoapHttpClientProtocol
' base class. The base class sends a wrapped document-literal request and hands back the response
' parts as an Object array whose first element is the DataSet. The Async overloads create a
' per-operation completion delegate on first use, and that delegate raises the matching Completed
' event only when someone is subscribed.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_ds_3_0"& _ 
            "_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_ds_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Invoke looks up a method of this class by the given name, reads its
            ' SoapDocumentMethodAttribute and parameter list, and pairs the array elements with
            ' those parameters by position. The string must therefore match the method name
            ' exactly, and the array must stay in the order company_id, company_key, machine_id.
            ' The call blocks the calling thread until the response arrives, and a SOAP fault from
            ' the service is thrown as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_ds_3_0_N", New Object() {company_id, company_key, machine_id})
            ' With the wrapped response style, the return value is the first element of the
            ' results array. CType throws InvalidCastException if that element is not a DataSet,
            ' and a Nothing element comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_machine_ds_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the request and returns at once. The IAsyncResult it returns
            ' carries asyncState and is passed to callback when the response arrives, so callback
            ' may run on a thread other than the caller's.
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_ds_3_0_N", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_machine_ds_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' asyncResult must come from Beginfensavo_get_running_orders_machine_ds_3_0_N on this
            ' same instance. EndInvoke blocks until the response arrives and rethrows any failure
            ' from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet sits in the first element, the same as in the blocking call, so both
            ' paths produce the same result for the same response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_ds_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' This overload starts the call with Nothing as userState. The Completed event then
            ' reports a Nothing UserState, and the caller cannot tell this call apart from other
            ' calls of the same operation by its state object.
            Me.fensavo_get_running_orders_machine_ds_3_0_NAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_ds_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is created only on the first Async call on this instance and
            ' then reused. Every later call of this operation reports through the same handler.
            If (Me.fensavo_get_running_orders_machine_ds_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_ds_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_ds_3_0_NOperationCompleted
            End If
            ' InvokeAsync records the caller's synchronization context, so the handler below runs
            ' on that context, for example a Windows Forms UI thread. Two outstanding calls that
            ' share the same non-Nothing userState make the base class throw, so each concurrent
            ' call needs its own state object. CancelAsync on the base class takes that same
            ' object.
            Me.InvokeAsync("fensavo_get_running_orders_machine_ds_3_0_N", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_ds_3_0_NOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that the base class builds when the InvokeAsync
        ''' call above finishes, whether it succeeds, fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_running_orders_machine_ds_3_0_NOperationCompleted(ByVal arg As Object)
            ' fensavo_get_running_orders_machine_ds_3_0_NCompletedEvent is the backing field that
            ' Visual Basic creates for the fensavo_get_running_orders_machine_ds_3_0_NCompleted
            ' event. It is Nothing while no handler is attached. In that case the outcome,
            ' including any error, is dropped without building event arguments.
            If (Not (Me.fensavo_get_running_orders_machine_ds_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A failed or
                ' cancelled call therefore still raises the event, with Error or Cancelled set,
                ' and the DataSet is carried in Results just as Invoke returns it.
                RaiseEvent fensavo_get_running_orders_machine_ds_3_0_NCompleted(Me, New fensavo_get_running_orders_machine_ds_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_ds(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This operation takes no machine_id, so the array has only two elements. Adding a
            ' parameter to the signature without adding it to this array at the same position
            ' would mismatch the request.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_ds", New Object() {company_id, company_key})
            ' The result comes from the first response element. The same cast rule applies as in
            ' the other blocking calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_ds(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Failures from this request are raised by Endfensavo_get_running_orders_ds, not here.
            Return Me.BeginInvoke("fensavo_get_running_orders_ds", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Only an IAsyncResult from Beginfensavo_get_running_orders_ds belongs here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType fails with InvalidCastException if the service answers with something that
            ' does not deserialize as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_dsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Starts the call with Nothing as userState, so the Completed event cannot identify
            ' this particular call.
            Me.fensavo_get_running_orders_dsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The handler is attached lazily, once per instance, the same as for the other
            ' operations.
            If (Me.fensavo_get_running_orders_dsOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_dsOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_dsOperationCompleted
            End If
            ' The array holds company_id and company_key in that order, matching the two-parameter
            ' signature of fensavo_get_running_orders_ds.
            Me.InvokeAsync("fensavo_get_running_orders_ds", New Object() {company_id, company_key}, Me.fensavo_get_running_orders_dsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_dsOperationCompleted(ByVal arg As Object)
            ' No subscriber to fensavo_get_running_orders_dsCompleted means the result and any
            ' error are silently discarded.
            If (Not (Me.fensavo_get_running_orders_dsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the raw Results array, and the DataSet is its first
                ' element.
                RaiseEvent fensavo_get_running_orders_dsCompleted(Me, New fensavo_get_running_orders_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_on_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same three-string request shape as fensavo_get_running_orders_machine_ds_3_0_N, but
            ' a different operation name. The operation name alone decides which service method
            ' answers.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_on_machine", New Object() {company_id, company_key, machine_id})
            ' The first response part is cast to DataSet. A Nothing part is returned as Nothing
            ' rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Errors appear only at Endfensavo_get_running_orders_on_machine.
            Return Me.BeginInvoke("fensavo_get_running_orders_on_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_on_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the request started by
            ' Beginfensavo_get_running_orders_on_machine and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is read the same way as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the userState overload with Nothing.
            Me.fensavo_get_running_orders_on_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates the completion delegate on the first Async call and keeps it for later
            ' calls.
            If (Me.fensavo_get_running_orders_on_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_on_machineOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_on_machineOperationCompleted
            End If
            ' Reusing a non-Nothing userState while an earlier call with that object is still
            ' running makes the base class throw.
            Me.InvokeAsync("fensavo_get_running_orders_on_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_on_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_on_machineOperationCompleted(ByVal arg As Object)
            ' The handler does nothing when fensavo_get_running_orders_on_machineCompleted has no
            ' subscribers.
            If (Not (Me.fensavo_get_running_orders_on_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so subscribers see failures here
                ' rather than as exceptions.
                RaiseEvent fensavo_get_running_orders_on_machineCompleted(Me, New fensavo_get_running_orders_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_specified_or"& _ 
            "der", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_specified_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The arguments are company_id, company_key and machine_id, in the order of this
            ' method's parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_specified_order", New Object() {company_id, company_key, machine_id})
            ' The first element of the wrapped response is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_machine_specified_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Failures surface at Endfensavo_get_running_orders_machine_specified_order.
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_specified_order", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_machine_specified_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the matching Begin call completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast to DataSet, with the same rule as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_specified_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Uses Nothing as userState.
            Me.fensavo_get_running_orders_machine_specified_orderAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_specified_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate field is created lazily, once per instance.
            If (Me.fensavo_get_running_orders_machine_specified_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_specified_orderOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_specified_orderOperationCompleted
            End If
            ' Completion is reported through the handler below, on the synchronization context
            ' captured here.
            Me.InvokeAsync("fensavo_get_running_orders_machine_specified_order", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_specified_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_specified_orderOperationCompleted(ByVal arg As Object)
            ' Skips event construction when
            ' fensavo_get_running_orders_machine_specified_orderCompleted has no handlers, and the
            ' outcome is lost.
            If (Not (Me.fensavo_get_running_orders_machine_specified_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array, the error, the cancelled flag and userState pass through
                ' unchanged.
                RaiseEvent fensavo_get_running_orders_machine_specified_orderCompleted(Me, New fensavo_get_running_orders_machine_specified_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_specified_or"& _ 
            "der_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_specified_order_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same parameters as fensavo_get_running_orders_machine_specified_order, but the
            ' operation name chooses a separate service method. Changing only this string would
            ' silently switch the operation called.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_specified_order_3_0_B", New Object() {company_id, company_key, machine_id})
            ' The first response part is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_machine_specified_order_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately. Any error surfaces only when
            ' Endfensavo_get_running_orders_machine_specified_order_3_0_B is called.
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_specified_order_3_0_B", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_machine_specified_order_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pair only with an IAsyncResult from
            ' Beginfensavo_get_running_orders_machine_specified_order_3_0_B.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet is read from the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_specified_order_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the userState overload with Nothing.
            Me.fensavo_get_running_orders_machine_specified_order_3_0_BAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_specified_order_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate for this operation.
            If (Me.fensavo_get_running_orders_machine_specified_order_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_specified_order_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_specified_order_3_0_BOperationCompleted
            End If
            ' Concurrent calls need distinct non-Nothing userState objects, or Nothing.
            Me.InvokeAsync("fensavo_get_running_orders_machine_specified_order_3_0_B", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_specified_order_3_0_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_specified_order_3_0_BOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field, which stays Nothing until a handler is added with
            ' AddHandler or Handles.
            If (Not (Me.fensavo_get_running_orders_machine_specified_order_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call still raises the event, with Error set.
                RaiseEvent fensavo_get_running_orders_machine_specified_order_3_0_BCompleted(Me, New fensavo_get_running_orders_machine_specified_order_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_specified_or"& _ 
            "der_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_specified_order_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Positional arguments must follow this method's parameter order, because the base
            ' class binds them by position, not by name.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_specified_order_3_0_C", New Object() {company_id, company_key, machine_id})
            ' Returns the first response element as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_machine_specified_order_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. The callback is handed the IAsyncResult when the response arrives.
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_specified_order_3_0_C", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_machine_specified_order_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and collects the request started by
            ' Beginfensavo_get_running_orders_machine_specified_order_3_0_C, rethrowing its
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the blocking path.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_specified_order_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Uses Nothing as userState.
            Me.fensavo_get_running_orders_machine_specified_order_3_0_CAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_specified_order_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is built on the first Async call and reused afterward.
            If (Me.fensavo_get_running_orders_machine_specified_order_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_specified_order_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_specified_order_3_0_COperationCompleted
            End If
            ' The handler runs on the captured synchronization context when the call ends.
            Me.InvokeAsync("fensavo_get_running_orders_machine_specified_order_3_0_C", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_specified_order_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_specified_order_3_0_COperationCompleted(ByVal arg As Object)
            ' Without subscribers to
            ' fensavo_get_running_orders_machine_specified_order_3_0_CCompleted, the result and
            ' error are dropped.
            If (Not (Me.fensavo_get_running_orders_machine_specified_order_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class's outcome fields unchanged.
                RaiseEvent fensavo_get_running_orders_machine_specified_order_3_0_CCompleted(Me, New fensavo_get_running_orders_machine_specified_order_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_card_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer) As System.Data.DataSet
            ' card_no is an Integer here and is boxed into the array, so it is sent as an XML
            ' integer. The _2_5 variant below takes card_no as a String, so the two cannot be
            ' swapped by changing only the operation name.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_card_no", New Object() {company_id, company_key, machine_id, card_no})
            ' The first response part is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_machine_card_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer card_no is sent in the fourth position, matching the synchronous
            ' signature.
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_card_no", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_machine_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the response arrives and rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer)
            ' Passes card_no through and sets userState to Nothing.
            Me.fensavo_get_running_orders_machine_card_noAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate.
            If (Me.fensavo_get_running_orders_machine_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_card_noOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_card_noOperationCompleted
            End If
            ' The four-element array keeps the order company_id, company_key, machine_id, card_no.
            Me.InvokeAsync("fensavo_get_running_orders_machine_card_no", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_running_orders_machine_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_card_noOperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome is discarded.
            If (Not (Me.fensavo_get_running_orders_machine_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the base class's results unchanged.
                RaiseEvent fensavo_get_running_orders_machine_card_noCompleted(Me, New fensavo_get_running_orders_machine_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_card_no_2_5"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_card_no_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Here card_no is a String, so it is sent as text exactly as given, without any
            ' numeric conversion on the client side.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_card_no_2_5", New Object() {company_id, company_key, machine_id, card_no})
            ' Returns the DataSet from the first response part.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_orders_machine_card_no_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The String card_no is sent in the fourth position.
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_card_no_2_5", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_orders_machine_card_no_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Use only with an IAsyncResult from
            ' Beginfensavo_get_running_orders_machine_card_no_2_5.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet comes from the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_card_no_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Uses Nothing as userState.
            Me.fensavo_get_running_orders_machine_card_no_2_5Async(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_orders_machine_card_no_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.fensavo_get_running_orders_machine_card_no_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_card_no_2_5OperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_card_no_2_5OperationCompleted
            End If
            ' Completion arrives through the handler on the captured synchronization context.
            Me.InvokeAsync("fensavo_get_running_orders_machine_card_no_2_5", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_running_orders_machine_card_no_2_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_card_no_2_5OperationCompleted(ByVal arg As Object)
            ' The outcome is dropped if fensavo_get_running_orders_machine_card_no_2_5Completed
            ' has no handlers.
            If (Not (Me.fensavo_get_running_orders_machine_card_no_2_5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation flag and userState are forwarded unchanged.
                RaiseEvent fensavo_get_running_orders_machine_card_no_2_5Completed(Me, New fensavo_get_running_orders_machine_card_no_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_finished_orders_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_finished_orders_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same three-string request shape as the running-orders machine calls, sent to a
            ' different operation name.
            Dim results() As Object = Me.Invoke("fensavo_get_finished_orders_machine", New Object() {company_id, company_key, machine_id})
            ' The first response part is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_finished_orders_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Errors surface only at Endfensavo_get_finished_orders_machine.
            Return Me.BeginInvoke("fensavo_get_finished_orders_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_finished_orders_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request started by Beginfensavo_get_finished_orders_machine.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the blocking path.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_finished_orders_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Uses Nothing as userState.
            Me.fensavo_get_finished_orders_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_finished_orders_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is built lazily on first use.
            If (Me.fensavo_get_finished_orders_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_finished_orders_machineOperationCompleted = AddressOf Me.Onfensavo_get_finished_orders_machineOperationCompleted
            End If
            ' Concurrent calls need distinct userState objects, or Nothing.
            Me.InvokeAsync("fensavo_get_finished_orders_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_finished_orders_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_finished_orders_machineOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_get_finished_orders_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures reach subscribers through Error rather than as a thrown exception.
                RaiseEvent fensavo_get_finished_orders_machineCompleted(Me, New fensavo_get_finished_orders_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_finished_orders_machine_2_6_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_finished_orders_machine_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer) As System.Data.DataSet
            ' choice is an Integer passed in the fourth position. The client does no range check,
            ' so any Integer value reaches the service as given.
            Dim results() As Object = Me.Invoke("fensavo_get_finished_orders_machine_2_6_A", New Object() {company_id, company_key, machine_id, choice})
            ' Returns the first response element as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_finished_orders_machine_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. Errors surface only when
            ' Endfensavo_get_finished_orders_machine_2_6_A is called.
            Return Me.BeginInvoke("fensavo_get_finished_orders_machine_2_6_A", New Object() {company_id, company_key, machine_id, choice}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_finished_orders_machine_2_6_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pair only with an IAsyncResult from Beginfensavo_get_finished_orders_machine_2_6_A.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_finished_orders_machine_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer)
            ' Forwards choice and sets userState to Nothing.
            Me.fensavo_get_finished_orders_machine_2_6_AAsync(company_id, company_key, machine_id, choice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_finished_orders_machine_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate.
            If (Me.fensavo_get_finished_orders_machine_2_6_AOperationCompleted Is Nothing) Then
                Me.fensavo_get_finished_orders_machine_2_6_AOperationCompleted = AddressOf Me.Onfensavo_get_finished_orders_machine_2_6_AOperationCompleted
            End If
            ' The four-element array keeps the order company_id, company_key, machine_id, choice.
            Me.InvokeAsync("fensavo_get_finished_orders_machine_2_6_A", New Object() {company_id, company_key, machine_id, choice}, Me.fensavo_get_finished_orders_machine_2_6_AOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_finished_orders_machine_2_6_AOperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome is not delivered.
            If (Not (Me.fensavo_get_finished_orders_machine_2_6_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the base class's results unchanged.
                RaiseEvent fensavo_get_finished_orders_machine_2_6_ACompleted(Me, New fensavo_get_finished_orders_machine_2_6_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_finished_orders_machine_3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_finished_orders_machine_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer) As System.Data.DataSet
            ' Same parameter list as fensavo_get_finished_orders_machine_2_6_A, but the operation
            ' name selects a separate service method.
            Dim results() As Object = Me.Invoke("fensavo_get_finished_orders_machine_3_0_A", New Object() {company_id, company_key, machine_id, choice})
            ' The first element of the wrapped response is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_finished_orders_machine_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the four arguments in declaration order and returns an
            ' IAsyncResult that carries asyncState. callback receives it when the response
            ' arrives.
            Return Me.BeginInvoke("fensavo_get_finished_orders_machine_3_0_A", New Object() {company_id, company_key, machine_id, choice}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
