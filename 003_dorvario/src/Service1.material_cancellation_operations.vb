' Client proxy members that call remote SOAP operations over HTTP by forwarding arguments to the
' base SoapHttpClientProtocol. The operations cover material cancellation, running-order lookup,
' tool service reset, tool list reports, a machine list and test calls. Operations come as a
' blocking Invoke call, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async
' overload over InvokeAsync, whose private completion handler raises a Completed event. Every
' shape of one operation passes the same operation name string and argument order, and the base
' class maps them onto the synchronous method of that name. The Async overloads reuse one lazily
' created callback delegate per operation.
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
        Public Function Beginfensavo_test_asynch_call(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asyncState given here comes back as IAsyncResult.AsyncState. The result or error
            ' is only available by passing the returned IAsyncResult to
            ' Endfensavo_test_asynch_call.
            Return Me.BeginInvoke("fensavo_test_asynch_call", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_test_asynch_call(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke finishes the call started by Beginfensavo_test_asynch_call. The operation
            ' returns nothing to read, but EndInvoke still rethrows any SOAP fault or transport
            ' error from the call, so leaving it out would hide failures.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_test_asynch_callAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState, so the Completed event reports UserState as
            ' Nothing and gives no way to tell overlapping calls apart.
            Me.fensavo_test_asynch_callAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_test_asynch_callAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in this field, so later
            ' calls on the same proxy instance hand InvokeAsync the same delegate instead of a new
            ' one.
            If (Me.fensavo_test_asynch_callOperationCompleted Is Nothing) Then
                ' Binds to the private handler below, which turns the base class's raw completion
                ' argument into the public Completed event.
                Me.fensavo_test_asynch_callOperationCompleted = AddressOf Me.Onfensavo_test_asynch_callOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the delegate runs through the
            ' synchronization context captured here, so in a UI application the Completed event
            ' fires on the UI thread. userState is passed through unchanged and returns as
            ' UserState.
            Me.InvokeAsync("fensavo_test_asynch_call", New Object() {company_id, company_key}, Me.fensavo_test_asynch_callOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives an InvokeCompletedEventArgs, typed as Object, from the base class once the call
        ''' has finished, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_test_asynch_callOperationCompleted(ByVal arg As Object)
            ' Reads the backing delegate of the Completed event. With no subscriber nothing is
            ' raised, and the outcome, including any error, is dropped without notice.
            If (Not (Me.fensavo_test_asynch_callCompletedEvent) Is Nothing) Then
                ' CType matches what InvokeAsync hands its callback. The value exposes Results,
                ' Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because the operation has no return
                ' value, so invokeArgs.Results is not passed on. Subscribers must check Error and
                ' Cancelled themselves to learn whether the call worked.
                RaiseEvent fensavo_test_asynch_callCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_test_delay", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_test_delay(ByVal intMs As Integer) As <System.Xml.Serialization.XmlElementAttribute("fensavo_test_delayResult")> Boolean
            ' Invoke blocks the calling thread until the response arrives, sending intMs as the
            ' single child of the wrapped request element. A SOAP fault from the server surfaces
            ' here as an exception, not as a False result.
            Dim results() As Object = Me.Invoke("fensavo_test_delay", New Object() {intMs})
            ' Index 0 of the result array holds the deserialized return value. Under Option Strict
            ' Off, CType converts the boxed value to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_test_delay(ByVal intMs As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same delay operation without blocking. The optional callback is not
            ' marshalled to the caller's synchronization context, and the Boolean is only
            ' available by passing the returned IAsyncResult to Endfensavo_test_delay.
            Return Me.BeginInvoke("fensavo_test_delay", New Object() {intMs}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_test_delay(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the call is still running, so calling it right after the Begin
            ' call behaves like the blocking version. Any error raised during the call is rethrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacked the same way as the synchronous call, with the return value at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_test_delayAsync(ByVal intMs As Integer)
            ' Convenience overload that supplies Nothing as userState. It is otherwise identical
            ' to the two-argument overload.
            Me.fensavo_test_delayAsync(intMs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_test_delayAsync(ByVal intMs As Integer, ByVal userState As Object)
            ' Checked on every call. Only the first Async call on this proxy instance stores the
            ' handler delegate.
            If (Me.fensavo_test_delayOperationCompleted Is Nothing) Then
                ' Points at Onfensavo_test_delayOperationCompleted, which wraps the raw result in
                ' typed event arguments.
                Me.fensavo_test_delayOperationCompleted = AddressOf Me.Onfensavo_test_delayOperationCompleted
            End If
            ' intMs is boxed into the argument array in the same position as in the blocking call.
            ' The result arrives later through fensavo_test_delayCompleted, not from this Sub.
            Me.InvokeAsync("fensavo_test_delay", New Object() {intMs}, Me.fensavo_test_delayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the event-based delay call, run through the synchronization
        ''' context captured by InvokeAsync.
        ''' </summary>
        Private Sub Onfensavo_test_delayOperationCompleted(ByVal arg As Object)
            ' With no subscriber, no event arguments are built and the returned Boolean is
            ' discarded.
            If (Not (Me.fensavo_test_delayCompletedEvent) Is Nothing) Then
                ' Same cast as the other handlers. InvokeAsync always calls back with
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array, whose index 0 holds the Boolean return, goes to the
                ' typed event arguments together with Error, Cancelled and UserState. Reading the
                ' outcome is then left to the subscriber.
                RaiseEvent fensavo_test_delayCompleted(Me, New fensavo_test_delayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_cancellation_Pyramid_by" & _ 
            "_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_material_cancellation_Pyramid_by_ds(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute("fensavo_create_material_cancellation_Pyramid_by_dsResult")> Boolean
            ' Blocks until the server answers. The five arguments become child elements of the
            ' wrapped request in exactly this order. The DataSet is written into the request body
            ' as XML, so its size drives the message size.
            Dim results() As Object = Me.Invoke("fensavo_create_material_cancellation_Pyramid_by_ds", New Object() {company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data})
            ' The Boolean is the server's own reply. Transport errors and SOAP faults arrive as
            ' exceptions instead, so a False result and a thrown exception are separate outcomes a
            ' caller must handle separately.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_material_cancellation_Pyramid_by_ds(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns an IAsyncResult at once. Nothing is known about success until that value is
            ' passed to Endfensavo_create_material_cancellation_Pyramid_by_ds.
            Return Me.BeginInvoke("fensavo_create_material_cancellation_Pyramid_by_ds", New Object() {company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_material_cancellation_Pyramid_by_ds(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the call if it has not finished, then rethrows any error raised while it
            ' ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 carries the Boolean reply, exactly as in the synchronous call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_material_cancellation_Pyramid_by_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet)
            ' Shortcut with no userState. The completion event then reports UserState as Nothing.
            Me.fensavo_create_material_cancellation_Pyramid_by_dsAsync(company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_material_cancellation_Pyramid_by_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet, ByVal userState As Object)
            ' The delegate field is filled once per proxy instance and reused for every later
            ' dataset cancellation call.
            If (Me.fensavo_create_material_cancellation_Pyramid_by_dsOperationCompleted Is Nothing) Then
                ' Binds to the handler that raises
                ' fensavo_create_material_cancellation_Pyramid_by_dsCompleted.
                Me.fensavo_create_material_cancellation_Pyramid_by_dsOperationCompleted = AddressOf Me.Onfensavo_create_material_cancellation_Pyramid_by_dsOperationCompleted
            End If
            ' The argument array matches the blocking call position for position. The outcome,
            ' including any error, is reported only through the Completed event.
            Me.InvokeAsync("fensavo_create_material_cancellation_Pyramid_by_ds", New Object() {company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data}, Me.fensavo_create_material_cancellation_Pyramid_by_dsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous dataset cancellation ends, whatever the outcome.
        ''' </summary>
        Private Sub Onfensavo_create_material_cancellation_Pyramid_by_dsOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is attached. The result is then lost.
            If (Not (Me.fensavo_create_material_cancellation_Pyramid_by_dsCompletedEvent) Is Nothing) Then
                ' Unpacks the base class's completion data for the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState on unchanged. The Boolean stays
                ' at index 0 of Results.
                RaiseEvent fensavo_create_material_cancellation_Pyramid_by_dsCompleted(Me, New fensavo_create_material_cancellation_Pyramid_by_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_cancellation_Pyramid_by" & _ 
            "_wo_and_op", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_material_cancellation_Pyramid_by_wo_and_op(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal strWork_order As String, ByVal op_number As Integer) As <System.Xml.Serialization.XmlElementAttribute("fensavo_create_material_cancellation_Pyramid_by_wo_and_opResult")> Boolean
            ' Six arguments in this order. op_number is boxed as an Integer, and its position must
            ' stay aligned with the method's parameter list, because the base class matches array
            ' elements to those parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_create_material_cancellation_Pyramid_by_wo_and_op", New Object() {company_id, company_key, strMachine_id, strErp_resource, strWork_order, op_number})
            ' Converts the first result element to the Boolean reply. Faults have already been
            ' thrown by Invoke before this line.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_material_cancellation_Pyramid_by_wo_and_op(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal strWork_order As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values as the blocking call, plus the callback and the state that returns
            ' as IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_create_material_cancellation_Pyramid_by_wo_and_op", New Object() {company_id, company_key, strMachine_id, strErp_resource, strWork_order, op_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_material_cancellation_Pyramid_by_wo_and_op(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the work-order cancellation call, blocking if it is still in progress and
            ' rethrowing errors from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean reply sits at index 0 of the returned array.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_material_cancellation_Pyramid_by_wo_and_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal strWork_order As String, ByVal op_number As Integer)
            ' Forwards to the seven-argument overload with Nothing as userState.
            Me.fensavo_create_material_cancellation_Pyramid_by_wo_and_opAsync(company_id, company_key, strMachine_id, strErp_resource, strWork_order, op_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_material_cancellation_Pyramid_by_wo_and_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal strWork_order As String, ByVal op_number As Integer, ByVal userState As Object)
            ' Lazy creation of the completion delegate, done once per proxy instance.
            If (Me.fensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted Is Nothing) Then
                ' Routes completion to
                ' Onfensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted.
                Me.fensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted = AddressOf Me.Onfensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted
            End If
            ' Non-blocking. strWork_order and op_number travel in the same slots as in the
            ' synchronous call, and userState comes back on the event.
            Me.InvokeAsync("fensavo_create_material_cancellation_Pyramid_by_wo_and_op", New Object() {company_id, company_key, strMachine_id, strErp_resource, strWork_order, op_number}, Me.fensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous work-order cancellation.
        ''' </summary>
        Private Sub Onfensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted(ByVal arg As Object)
            ' Does nothing when the Completed event has no subscriber.
            If (Not (Me.fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the base class's completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array and the status fields to the typed event arguments.
                ' The Boolean reply stays at index 0.
                RaiseEvent fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompleted(Me, New fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_cancellation_Monitor_by_" & _ 
            "ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_material_cancellation_Monitor_by_ds(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute("fensavo_create_material_cancellation_Monitor_by_dsResult")> Boolean
            ' Takes the same five parameters as the dataset cancellation above, including one
            ' named dsPyramid_data, but calls a different operation name. The two calls are
            ' therefore not interchangeable even with identical arguments.
            Dim results() As Object = Me.Invoke("fensavo_create_material_cancellation_Monitor_by_ds", New Object() {company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data})
            ' The first result element is the server's Boolean answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_material_cancellation_Monitor_by_ds(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking. Success or failure is only known from
            ' Endfensavo_create_material_cancellation_Monitor_by_ds.
            Return Me.BeginInvoke("fensavo_create_material_cancellation_Monitor_by_ds", New Object() {company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_material_cancellation_Monitor_by_ds(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the call has finished, then rethrows any error raised during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean unpacking as the synchronous call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_material_cancellation_Monitor_by_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet)
            ' Overload without user state. It supplies Nothing.
            Me.fensavo_create_material_cancellation_Monitor_by_dsAsync(company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_material_cancellation_Monitor_by_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strErp_resource As String, ByVal dsPyramid_data As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is shared by every Async call of this operation on the instance once it
            ' has been created.
            If (Me.fensavo_create_material_cancellation_Monitor_by_dsOperationCompleted Is Nothing) Then
                ' Binds completion to the handler that raises the Monitor dataset Completed event.
                Me.fensavo_create_material_cancellation_Monitor_by_dsOperationCompleted = AddressOf Me.Onfensavo_create_material_cancellation_Monitor_by_dsOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent. The result returns through
            ' fensavo_create_material_cancellation_Monitor_by_dsCompleted.
            Me.InvokeAsync("fensavo_create_material_cancellation_Monitor_by_ds", New Object() {company_id, company_key, strMachine_id, strErp_resource, dsPyramid_data}, Me.fensavo_create_material_cancellation_Monitor_by_dsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished asynchronous call from the base class.
        ''' </summary>
        Private Sub Onfensavo_create_material_cancellation_Monitor_by_dsOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no visible error.
            If (Not (Me.fensavo_create_material_cancellation_Monitor_by_dsCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState into the typed event arguments for
                ' subscribers.
                RaiseEvent fensavo_create_material_cancellation_Monitor_by_dsCompleted(Me, New fensavo_create_material_cancellation_Monitor_by_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_order_by_card_no_15_2_168", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_order_by_card_no_15_2_168(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_get_running_order_by_card_no_15_2_168Result")> System.Data.DataSet
            ' Sends four strings and blocks for the reply. The result element is deserialized into
            ' a new DataSet owned by the caller, so changing it does not affect the server.
            Dim results() As Object = Me.Invoke("fensavo_get_running_order_by_card_no_15_2_168", New Object() {company_id, company_key, machine_id, strCard_no})
            ' If the response carries no result element, index 0 can be Nothing and so can the
            ' returned DataSet. Callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_running_order_by_card_no_15_2_168(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the running-order lookup. Only the matching End call yields
            ' the DataSet.
            Return Me.BeginInvoke("fensavo_get_running_order_by_card_no_15_2_168", New Object() {company_id, company_key, machine_id, strCard_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_running_order_by_card_no_15_2_168(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the lookup to end and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet reply is at index 0 and can be Nothing, as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_order_by_card_no_15_2_168Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_running_order_by_card_no_15_2_168Async(company_id, company_key, machine_id, strCard_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_running_order_by_card_no_15_2_168Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String, ByVal userState As Object)
            ' Creates the lookup's completion delegate only on the first Async call.
            If (Me.fensavo_get_running_order_by_card_no_15_2_168OperationCompleted Is Nothing) Then
                ' Points at the handler that raises the running-order Completed event.
                Me.fensavo_get_running_order_by_card_no_15_2_168OperationCompleted = AddressOf Me.Onfensavo_get_running_order_by_card_no_15_2_168OperationCompleted
            End If
            ' Returns at once. The DataSet is delivered later inside the Results passed to the
            ' Completed event.
            Me.InvokeAsync("fensavo_get_running_order_by_card_no_15_2_168", New Object() {company_id, company_key, machine_id, strCard_no}, Me.fensavo_get_running_order_by_card_no_15_2_168OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous running-order lookup.
        ''' </summary>
        Private Sub Onfensavo_get_running_order_by_card_no_15_2_168OperationCompleted(ByVal arg As Object)
            ' Drops the result when nobody is subscribed.
            If (Not (Me.fensavo_get_running_order_by_card_no_15_2_168CompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the base class's completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, whose index 0 holds the DataSet, goes to the typed event arguments
                ' along with the error, cancel flag and user state.
                RaiseEvent fensavo_get_running_order_by_card_no_15_2_168Completed(Me, New fensavo_get_running_order_by_card_no_15_2_168CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_tool_service_reset_15_2_169", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_tool_service_reset_15_2_169(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selected As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_tool_service_reset_15_2_169Result")> Boolean
            ' record_no is boxed as an Integer and selected is sent as a string. The order must
            ' match the method's parameters, and the call blocks until the server replies.
            Dim results() As Object = Me.Invoke("fensavo_tool_service_reset_15_2_169", New Object() {company_id, company_key, record_no, selected})
            ' Index 0 holds the Boolean reply to the reset request.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_tool_service_reset_15_2_169(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selected As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the tool service reset without blocking. The outcome needs
            ' Endfensavo_tool_service_reset_15_2_169.
            Return Me.BeginInvoke("fensavo_tool_service_reset_15_2_169", New Object() {company_id, company_key, record_no, selected}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_tool_service_reset_15_2_169(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the reset call, blocking if needed and rethrowing errors raised during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Boolean reply at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_tool_service_reset_15_2_169Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selected As String)
            ' Supplies Nothing for userState.
            Me.fensavo_tool_service_reset_15_2_169Async(company_id, company_key, record_no, selected, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_tool_service_reset_15_2_169Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selected As String, ByVal userState As Object)
            ' One completion delegate per proxy instance, created on the first Async call.
            If (Me.fensavo_tool_service_reset_15_2_169OperationCompleted Is Nothing) Then
                ' Routes completion to the reset operation's private handler.
                Me.fensavo_tool_service_reset_15_2_169OperationCompleted = AddressOf Me.Onfensavo_tool_service_reset_15_2_169OperationCompleted
            End If
            ' The argument order is identical to the blocking call. The outcome arrives through
            ' fensavo_tool_service_reset_15_2_169Completed.
            Me.InvokeAsync("fensavo_tool_service_reset_15_2_169", New Object() {company_id, company_key, record_no, selected}, Me.fensavo_tool_service_reset_15_2_169OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous reset.
        ''' </summary>
        Private Sub Onfensavo_tool_service_reset_15_2_169OperationCompleted(ByVal arg As Object)
            ' Without subscribers the handler exits and the result is discarded.
            If (Not (Me.fensavo_tool_service_reset_15_2_169CompletedEvent) Is Nothing) Then
                ' Unwraps the base class's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs Results and the status fields into the typed event arguments.
                RaiseEvent fensavo_tool_service_reset_15_2_169Completed(Me, New fensavo_tool_service_reset_15_2_169CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_tool_list_15_2_169", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_tool_list_15_2_169(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_report_tool_list_15_2_169Result")> System.Data.DataSet
            ' Sends eleven arguments in this order. The date parameters are plain strings passed
            ' on unchanged, so their format is whatever the caller supplies, and
            ' include_service_interval is written as an XML boolean. The call blocks until the
            ' report DataSet returns.
            Dim results() As Object = Me.Invoke("fensavo_report_tool_list_15_2_169", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number})
            ' The report DataSet at index 0 can be Nothing if the response has no result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_tool_list_15_2_169(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eleven values in the same order, followed by callback and state. The report is
            ' only available through the matching End call.
            Return Me.BeginInvoke("fensavo_report_tool_list_15_2_169", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_tool_list_15_2_169(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the report call and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the deserialized report DataSet from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_tool_list_15_2_169Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String)
            ' Forwards all eleven report arguments with Nothing as userState.
            Me.fensavo_report_tool_list_15_2_169Async(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_tool_list_15_2_169Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String, ByVal userState As Object)
            ' Lazily creates the report's completion delegate and keeps it for later calls.
            If (Me.fensavo_report_tool_list_15_2_169OperationCompleted Is Nothing) Then
                ' Binds completion to the report operation's handler.
                Me.fensavo_report_tool_list_15_2_169OperationCompleted = AddressOf Me.Onfensavo_report_tool_list_15_2_169OperationCompleted
            End If
            ' The argument array mirrors the blocking call. The report DataSet arrives in the
            ' Results of the Completed event.
            Me.InvokeAsync("fensavo_report_tool_list_15_2_169", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number}, Me.fensavo_report_tool_list_15_2_169OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous tool list report.
        ''' </summary>
        Private Sub Onfensavo_report_tool_list_15_2_169OperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.fensavo_report_tool_list_15_2_169CompletedEvent) Is Nothing) Then
                ' Casts the callback argument to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, with the DataSet at index 0, to the typed event arguments along
                ' with the status fields.
                RaiseEvent fensavo_report_tool_list_15_2_169Completed(Me, New fensavo_report_tool_list_15_2_169CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_tool_list_16_1_113", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_tool_list_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_report_tool_list_16_1_113Result")> System.Data.DataSet
            ' Same eleven parameters as the tool list report above. Only the operation name, SOAP
            ' action and result element name differ, so each method reaches its own server
            ' operation.
            Dim results() As Object = Me.Invoke("fensavo_report_tool_list_16_1_113", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number})
            ' DataSet at index 0, possibly Nothing when the response has no result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_tool_list_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin call for this report. It carries the same argument array plus callback and
            ' state.
            Return Me.BeginInvoke("fensavo_report_tool_list_16_1_113", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_tool_list_16_1_113(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the report finishes and rethrows errors raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the report DataSet from the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_tool_list_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String)
            ' Supplies Nothing as userState for this report's Async call.
            Me.fensavo_report_tool_list_16_1_113Async(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_tool_list_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal service_number As String, ByVal userState As Object)
            ' Creates the completion delegate once and reuses it across calls on this instance.
            If (Me.fensavo_report_tool_list_16_1_113OperationCompleted Is Nothing) Then
                ' Points completion at this report's private handler.
                Me.fensavo_report_tool_list_16_1_113OperationCompleted = AddressOf Me.Onfensavo_report_tool_list_16_1_113OperationCompleted
            End If
            ' Fires the request without waiting. The result is raised through
            ' fensavo_report_tool_list_16_1_113Completed.
            Me.InvokeAsync("fensavo_report_tool_list_16_1_113", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, service_number}, Me.fensavo_report_tool_list_16_1_113OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives completion of the asynchronous report.
        ''' </summary>
        Private Sub Onfensavo_report_tool_list_16_1_113OperationCompleted(ByVal arg As Object)
            ' With no subscriber, nothing is raised.
            If (Not (Me.fensavo_report_tool_list_16_1_113CompletedEvent) Is Nothing) Then
                ' Unwraps the completion data supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw Results and the status fields in the typed event arguments.
                RaiseEvent fensavo_report_tool_list_16_1_113Completed(Me, New fensavo_report_tool_list_16_1_113CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_list_for_process_data_liv" & _ 
            "e_display", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_list_for_process_data_live_display(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_get_machine_list_for_process_data_live_displayResult")> System.Data.DataSet
            ' Sends company_id, company_key and strUser in that order and blocks for the machine
            ' list DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_for_process_data_live_display", New Object() {company_id, company_key, strUser})
            ' Index 0 holds the DataSet. It can be Nothing when the response carries no result
            ' element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_list_for_process_data_live_display(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the machine list request without blocking. The DataSet comes from the
            ' matching End call.
            Return Me.BeginInvoke("fensavo_get_machine_list_for_process_data_live_display", New Object() {company_id, company_key, strUser}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_list_for_process_data_live_display(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the machine list DataSet taken from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_list_for_process_data_live_displayAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String)
            ' Forwards the three arguments with Nothing as userState, so the completion event
            ' reports no user state.
            Me.fensavo_get_machine_list_for_process_data_live_displayAsync(company_id, company_key, strUser, Nothing)
        End Sub
        
    End Class
    
End Namespace
