' Sends document/literal SOAP requests for a service's alarm, work order, machine lookup, process
' value and internal activity schema operations, using the URL and connection settings held by the
' inherited SoapHttpClientProtocol for this instance. Nearly every operation has three forms, and
' each form builds the same ordered argument array. A blocking method returns the first reply
' element. A Begin/End pair works only when End receives the IAsyncResult from its own Begin. An
' event-based Async method stores its completion callback in a per-operation delegate field and
' converts the framework's completion data into a typed Completed event.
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
        ''' Calls fensavo_create_wo_start_jalvonor and blocks until the reply arrives or the call fails.
        ''' With the Wrapped, Literal style each argument goes out as a child element named after
        ''' its parameter, so renaming a parameter here changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_wo_start_jalvonor", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_wo_start_jalvonor(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As String
            ' The string passed to Invoke must match the name of this method exactly. The
            ' framework finds the method by that name and reads its SOAP attribute and parameter
            ' names to build the request. If the method is renamed without changing the string,
            ' the call fails. Array elements are serialized in order, so this array must keep the
            ' parameter order. A SOAP fault returned by the server is thrown here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("fensavo_create_wo_start_jalvonor", New Object() {company_id, company_key, p_order})
            ' Invoke puts the return value at index 0, followed by any out or ByRef values. This
            ' operation has none, so only index 0 is read.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The returned IAsyncResult has to be passed to
        ''' Endfensavo_create_wo_start_jalvonor, which is where the result or any fault comes back.
        ''' </summary>
        Public Function Beginfensavo_create_wo_start_jalvonor(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin passes the name of the blocking method, so both forms share one set of SOAP
            ' metadata. Changing the attribute on the blocking method also changes what Begin
            ' sends.
            Return Me.BeginInvoke("fensavo_create_wo_start_jalvonor", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once for each Begin call, passing that call's IAsyncResult. If the reply has
        ''' not arrived yet, this blocks until it does.
        ''' </summary>
        Public Function Endfensavo_create_wo_start_jalvonor(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same shape as in the blocking form, so the same index 0 cast
            ' applies.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Without a userState, the Completed event reports Nothing as UserState. Callers that
        ''' overlap several calls through this overload have no token to match each event to its
        ''' request.
        ''' </summary>
        Public Overloads Sub fensavo_create_wo_start_jalvonorAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer)
            Me.fensavo_create_wo_start_jalvonorAsync(company_id, company_key, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' In this variant the outcome comes back only through the
        ''' fensavo_create_wo_start_jalvonorCompleted event, never as a return value or a thrown
        ''' exception. A non-Nothing userState identifies the pending call, so it should not be
        ''' reused while an earlier call with the same state is still running.
        ''' </summary>
        Public Overloads Sub fensavo_create_wo_start_jalvonorAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in the
            ' field. Later calls on this proxy instance reuse that delegate instead of allocating
            ' a new one.
            If (Me.fensavo_create_wo_start_jalvonorOperationCompleted Is Nothing) Then
                Me.fensavo_create_wo_start_jalvonorOperationCompleted = AddressOf Me.Onfensavo_create_wo_start_jalvonorOperationCompleted
            End If
            ' InvokeAsync returns immediately. It captures the SynchronizationContext that is
            ' current at this point, so the completion callback is posted back through it. When
            ' the call starts on a UI thread, the Completed event is raised on that thread.
            Me.InvokeAsync("fensavo_create_wo_start_jalvonor", New Object() {company_id, company_key, p_order}, Me.fensavo_create_wo_start_jalvonorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync takes a SendOrPostCallback, which is why the completion data arrives typed
        ''' as Object and has to be cast below.
        ''' </summary>
        Private Sub Onfensavo_create_wo_start_jalvonorOperationCompleted(ByVal arg As Object)
            ' fensavo_create_wo_start_jalvonorCompletedEvent is the hidden field VB creates for
            ' the event, and it is Nothing while no handler is attached. In that case the
            ' completion is dropped silently, including any error, so attach a handler before the
            ' call can complete.
            If (Not (Me.fensavo_create_wo_start_jalvonorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results still holds the raw Object array with the return value at
                ' index 0. The typed event args receive that array together with the Error,
                ' Cancelled and UserState values recorded by the framework.
                RaiseEvent fensavo_create_wo_start_jalvonorCompleted(Me, New fensavo_create_wo_start_jalvonorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is sent as the SOAPAction HTTP header. The request wrapper element takes
        ''' the method name in RequestNamespace, and the server dispatches on these values, so they
        ''' must match the service description exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_active_alarm", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_active_alarm(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' strMachine_id becomes the third child element, named strMachine_id, inside the
            ' wrapper element.
            Dim results() As Object = Me.Invoke("fensavo_get_active_alarm", New Object() {company_id, company_key, strMachine_id})
            ' The DataSet is rebuilt from the schema and rows the service sends in its reply, so
            ' its tables and columns come from the server and not from anything declared here. If
            ' the first result has a different runtime type, CType throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' asyncState is never sent to the server. It travels only with the IAsyncResult, where the
        ''' callback can read it back as AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_active_alarm(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_active_alarm", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End must be given the IAsyncResult from Beginfensavo_get_active_alarm. Mixing the Begin
        ''' and End of two different operations makes the reply be read with the wrong method's
        ''' shape.
        ''' </summary>
        Public Function Endfensavo_get_active_alarm(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The proxy keeps no reference to the DataSet after returning it, so the caller can
            ' modify it freely.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards to the next one with Nothing as the state, so calls made through
        ''' it cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_active_alarmAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_get_active_alarmAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_active_alarmAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The delegate field for this operation is separate from the ones for other
            ' operations. Each operation's completions therefore reach only its own Completed
            ' event.
            If (Me.fensavo_get_active_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_get_active_alarmOperationCompleted = AddressOf Me.Onfensavo_get_active_alarmOperationCompleted
            End If
            ' Argument order here must match the blocking form's parameter list, because the same
            ' method metadata names the elements.
            Me.InvokeAsync("fensavo_get_active_alarm", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_active_alarmOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the captured synchronization context after the asynchronous call ends,
        ''' whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_active_alarmOperationCompleted(ByVal arg As Object)
            ' No handler means nothing is raised, and an error from this call goes unnoticed.
            If (Not (Me.fensavo_get_active_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Error, Cancelled and UserState values are passed through unchanged. Handlers
                ' should check Error and Cancelled before they use the result.
                RaiseEvent fensavo_get_active_alarmCompleted(Me, New fensavo_get_active_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares the namespace and binding style of the other operations, and differs only in the
        ''' action URI and element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_recent_alarms", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_recent_alarms(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intCount As Integer) As System.Data.DataSet
            ' intCount is an Integer, so it goes out as a 32-bit xs:int element. For example,
            ' passing 5 sends an intCount element with the text 5 after strMachine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_recent_alarms", New Object() {company_id, company_key, strMachine_id, intCount})
            ' How many rows the DataSet holds is decided by the server's reply. No count is
            ' checked on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The callback runs once when the reply arrives or the call fails. Its IAsyncResult has to
        ''' be handed to Endfensavo_get_recent_alarms to obtain either outcome.
        ''' </summary>
        Public Function Beginfensavo_get_recent_alarms(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intCount As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four arguments precede the callback here, one more than for the active alarm call,
            ' and all four are sent in this order.
            Return Me.BeginInvoke("fensavo_get_recent_alarms", New Object() {company_id, company_key, strMachine_id, intCount}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_recent_alarms(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault or transport error from the call started in Begin is thrown here rather
            ' than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the four request values plus Nothing as the state to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_recent_alarmsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intCount As Integer)
            Me.fensavo_get_recent_alarmsAsync(company_id, company_key, strMachine_id, intCount, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_recent_alarmsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intCount As Integer, ByVal userState As Object)
            ' Checked on every call, but only the first call on this instance assigns the field.
            If (Me.fensavo_get_recent_alarmsOperationCompleted Is Nothing) Then
                Me.fensavo_get_recent_alarmsOperationCompleted = AddressOf Me.Onfensavo_get_recent_alarmsOperationCompleted
            End If
            ' The callback bound here raises fensavo_get_recent_alarmsCompleted on the context
            ' captured at this point.
            Me.InvokeAsync("fensavo_get_recent_alarms", New Object() {company_id, company_key, strMachine_id, intCount}, Me.fensavo_get_recent_alarmsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_recent_alarmsOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field so that no event args object is built when
            ' nobody is listening.
            If (Not (Me.fensavo_get_recent_alarmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the typed args class for this operation.
                ' Handlers receive the DataSet that the framework placed at index 0 of Results.
                RaiseEvent fensavo_get_recent_alarmsCompleted(Me, New fensavo_get_recent_alarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same shape as fensavo_get_active_alarm, but the parameter is named
        ''' machine_id rather than strMachine_id. Because parameter names become element names, the
        ''' two requests carry differently named elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_SF119_machine_stopped_warning", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF119_machine_stopped_warning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The element for machine_id is named machine_id. Passing a value through this method
            ' and through fensavo_get_active_alarm therefore yields different request bodies.
            Dim results() As Object = Me.Invoke("fensavo_SF119_machine_stopped_warning", New Object() {company_id, company_key, machine_id})
            ' A reply whose first result is not a DataSet makes this cast throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the request without waiting. The outcome must be collected with
        ''' Endfensavo_SF119_machine_stopped_warning.
        ''' </summary>
        Public Function Beginfensavo_SF119_machine_stopped_warning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF119_machine_stopped_warning", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply has arrived if the call is still running.
        ''' </summary>
        Public Function Endfensavo_SF119_machine_stopped_warning(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads index 0 of the result array, just as the blocking form does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as the state, so overlapping calls made this way cannot be distinguished in
        ''' their Completed events.
        ''' </summary>
        Public Overloads Sub fensavo_SF119_machine_stopped_warningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_SF119_machine_stopped_warningAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF119_machine_stopped_warningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created lazily and reused for every later asynchronous call on this
            ' instance.
            If (Me.fensavo_SF119_machine_stopped_warningOperationCompleted Is Nothing) Then
                Me.fensavo_SF119_machine_stopped_warningOperationCompleted = AddressOf Me.Onfensavo_SF119_machine_stopped_warningOperationCompleted
            End If
            ' The argument array keeps the order company_id, company_key, machine_id, matching the
            ' parameter order of the blocking method.
            Me.InvokeAsync("fensavo_SF119_machine_stopped_warning", New Object() {company_id, company_key, machine_id}, Me.fensavo_SF119_machine_stopped_warningOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF119_machine_stopped_warningOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the call completes, the result and any error are
            ' discarded.
            If (Not (Me.fensavo_SF119_machine_stopped_warningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw results array along with the error, cancellation
                ' flag and user state.
                RaiseEvent fensavo_SF119_machine_stopped_warningCompleted(Me, New fensavo_SF119_machine_stopped_warningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two string keys, strCard_no and strWo_no. Both are sent as separate child
        ''' elements, card number first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_SF120_wo", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF120_wo(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strWo_no As String) As System.Data.DataSet
            ' Swapping strCard_no and strWo_no in this array would send each value under the
            ' other's element name, because names come from the method's parameter positions.
            Dim results() As Object = Me.Invoke("fensavo_get_SF120_wo", New Object() {company_id, company_key, strCard_no, strWo_no})
            ' The rows returned depend on how the server matches the card and work order values.
            ' Nothing is filtered on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same four request values as the blocking form, followed by the callback and a state
        ''' object that is not sent to the server.
        ''' </summary>
        Public Function Beginfensavo_get_SF120_wo(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strWo_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF120_wo", New Object() {company_id, company_key, strCard_no, strWo_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the request started by Beginfensavo_get_SF120_wo is thrown here.
        ''' </summary>
        Public Function Endfensavo_get_SF120_wo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF120_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strWo_no As String)
            Me.fensavo_get_SF120_woAsync(company_id, company_key, strCard_no, strWo_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF120_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strWo_no As String, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate for this operation.
            If (Me.fensavo_get_SF120_woOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF120_woOperationCompleted = AddressOf Me.Onfensavo_get_SF120_woOperationCompleted
            End If
            ' Returns immediately. The reply is delivered only through
            ' fensavo_get_SF120_woCompleted.
            Me.InvokeAsync("fensavo_get_SF120_wo", New Object() {company_id, company_key, strCard_no, strWo_no}, Me.fensavo_get_SF120_woOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF120_woOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when no handler is attached.
            If (Not (Me.fensavo_get_SF120_woCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the DataSet stored at index 0 of Results, plus the
                ' recorded error and cancellation state.
                RaiseEvent fensavo_get_SF120_woCompleted(Me, New fensavo_get_SF120_woCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here whose reply is a Boolean. The server's xs:boolean text is parsed
        ''' into a .NET Boolean before it reaches this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_empty_priority_by_machine_id", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_empty_priority_by_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As Boolean
            ' strMachine_id is sent under that element name, matching the active alarm and recent
            ' alarm calls rather than the machine stopped warning call.
            Dim results() As Object = Me.Invoke("fensavo_empty_priority_by_machine_id", New Object() {company_id, company_key, strMachine_id})
            ' CType on a boxed Boolean unboxes it. If the first result were Nothing, VB's
            ' conversion would yield False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The state object stays on the client and is returned through the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_empty_priority_by_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_empty_priority_by_machine_id", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean once the call started by Begin has finished, blocking if it has not.
        ''' </summary>
        Public Function Endfensavo_empty_priority_by_machine_id(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same Boolean conversion of index 0 as the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state, so UserState in the Completed event will be Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_empty_priority_by_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_empty_priority_by_machine_idAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_empty_priority_by_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The field check keeps a single delegate instance per proxy for this operation.
            If (Me.fensavo_empty_priority_by_machine_idOperationCompleted Is Nothing) Then
                Me.fensavo_empty_priority_by_machine_idOperationCompleted = AddressOf Me.Onfensavo_empty_priority_by_machine_idOperationCompleted
            End If
            ' The Boolean result is delivered through
            ' fensavo_empty_priority_by_machine_idCompleted on the captured synchronization
            ' context.
            Me.InvokeAsync("fensavo_empty_priority_by_machine_id", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_empty_priority_by_machine_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_empty_priority_by_machine_idOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached, so a failed call can go unnoticed.
            If (Not (Me.fensavo_empty_priority_by_machine_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the Boolean boxed at index 0. The typed args class receives it
                ' along with the error and cancellation state.
                RaiseEvent fensavo_empty_priority_by_machine_idCompleted(Me, New fensavo_empty_priority_by_machine_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the most parameters of any operation here: eleven values, including two Doubles
        ''' and a String array, all sent in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_internal_activity_schema_15_2_86", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_schema_15_2_86(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String) As System.Data.DataSet
            ' Example: record_no 7, two Double amounts and time_start holding two strings produce
            ' eleven child elements in this order. The last element contains one child for each
            ' string in the array. The Doubles go out as xs:double text.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_schema_15_2_86", New Object() {company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start})
            ' The server's reply is returned as a DataSet, whose layout is defined by the schema
            ' it carries.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The eleven request values are followed by the callback and state, neither of which is
        ''' sent to the server.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_schema_15_2_86(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must list the same eleven values in the same order as the blocking call's
            ' array.
            Return Me.BeginInvoke("fensavo_update_internal_activity_schema_15_2_86", New Object() {company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault raised by the update is thrown here, not from Begin.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_schema_15_2_86(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the returned DataSet, as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all eleven values plus Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_schema_15_2_86Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String)
            Me.fensavo_update_internal_activity_schema_15_2_86Async(company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_internal_activity_schema_15_2_86Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String, ByVal userState As Object)
            ' Creates the completion delegate only on the first asynchronous update made through
            ' this instance.
            If (Me.fensavo_update_internal_activity_schema_15_2_86OperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_schema_15_2_86OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_schema_15_2_86OperationCompleted
            End If
            ' The time_start array is placed into the argument array by reference, not copied.
            ' Changing its contents before the request is serialized could alter what is sent.
            Me.InvokeAsync("fensavo_update_internal_activity_schema_15_2_86", New Object() {company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, Me.fensavo_update_internal_activity_schema_15_2_86OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_internal_activity_schema_15_2_86OperationCompleted(ByVal arg As Object)
            ' No handler means the update's outcome, including any fault, is not reported
            ' anywhere.
            If (Not (Me.fensavo_update_internal_activity_schema_15_2_86CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results, error, cancellation flag and user state into the typed
                ' args class for this operation.
                RaiseEvent fensavo_update_internal_activity_schema_15_2_86Completed(Me, New fensavo_update_internal_activity_schema_15_2_86CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' card_no and erp_connection_type are sent as plain strings. Any meaning
        ''' erp_connection_type has is decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_id_from_card_no", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_id_from_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String) As String
            ' The card number precedes the connection type in the request body, following the
            ' parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_id_from_card_no", New Object() {company_id, company_key, card_no, erp_connection_type})
            ' The machine identifier comes back as a string at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState stay on the client. Only the four string values are sent.
        ''' </summary>
        Public Function Beginfensavo_get_machine_id_from_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_id_from_card_no", New Object() {company_id, company_key, card_no, erp_connection_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the call begun with Beginfensavo_get_machine_id_from_card_no.
        ''' </summary>
        Public Function Endfensavo_get_machine_id_from_card_no(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with a Nothing state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String)
            Me.fensavo_get_machine_id_from_card_noAsync(company_id, company_key, card_no, erp_connection_type, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_id_from_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String, ByVal userState As Object)
            ' One delegate per proxy instance, created on first use.
            If (Me.fensavo_get_machine_id_from_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_id_from_card_noOperationCompleted = AddressOf Me.Onfensavo_get_machine_id_from_card_noOperationCompleted
            End If
            ' The string result is delivered only through
            ' fensavo_get_machine_id_from_card_noCompleted.
            Me.InvokeAsync("fensavo_get_machine_id_from_card_no", New Object() {company_id, company_key, card_no, erp_connection_type}, Me.fensavo_get_machine_id_from_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_id_from_card_noOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_get_machine_id_from_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive Results, whose index 0 holds the string result, together
                ' with the completion status.
                RaiseEvent fensavo_get_machine_id_from_card_noCompleted(Me, New fensavo_get_machine_id_from_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same parameters and return type as fensavo_get_machine_id_from_card_no,
        ''' but uses its own SOAP action and element name. Choosing one method or the other decides
        ''' which server operation runs, even though the call sites look the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_id_from_card_no_16_1_20", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_id_from_card_no_16_1_20(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String) As String
            ' The action URI, element name and Invoke name all use the longer method name.
            ' Metadata lookup depends on this string matching the method name character for
            ' character.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_id_from_card_no_16_1_20", New Object() {company_id, company_key, card_no, erp_connection_type})
            ' The string result is read from index 0, as in the shorter-named variant.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts this variant's request. The reply must be collected with the End method of the
        ''' same name.
        ''' </summary>
        Public Function Beginfensavo_get_machine_id_from_card_no_16_1_20(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_id_from_card_no_16_1_20", New Object() {company_id, company_key, card_no, erp_connection_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply has arrived if needed, then returns the string at index 0.
        ''' </summary>
        Public Function Endfensavo_get_machine_id_from_card_no_16_1_20(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_card_no_16_1_20Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String)
            Me.fensavo_get_machine_id_from_card_no_16_1_20Async(company_id, company_key, card_no, erp_connection_type, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_id_from_card_no_16_1_20Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal erp_connection_type As String, ByVal userState As Object)
            ' This variant keeps its own delegate field, so its completions are kept apart from
            ' those of the shorter-named operation.
            If (Me.fensavo_get_machine_id_from_card_no_16_1_20OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_id_from_card_no_16_1_20OperationCompleted = AddressOf Me.Onfensavo_get_machine_id_from_card_no_16_1_20OperationCompleted
            End If
            ' The same four strings are sent in the same order as in the other variant, under this
            ' variant's element name.
            Me.InvokeAsync("fensavo_get_machine_id_from_card_no_16_1_20", New Object() {company_id, company_key, card_no, erp_connection_type}, Me.fensavo_get_machine_id_from_card_no_16_1_20OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_id_from_card_no_16_1_20OperationCompleted(ByVal arg As Object)
            ' The completion is dropped if no handler is attached.
            If (Not (Me.fensavo_get_machine_id_from_card_no_16_1_20CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises this variant's own Completed event. Handlers on the shorter-named
                ' operation's event are not called.
                RaiseEvent fensavo_get_machine_id_from_card_no_16_1_20Completed(Me, New fensavo_get_machine_id_from_card_no_16_1_20CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' department, zone and category become three child elements, in that order, after the
        ''' company credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_locations_15_2_89", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_locations_15_2_89(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String) As System.Data.DataSet
            ' Example: passing department, zone and category values sends five child elements in
            ' total, the three filter values following the two company values.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_locations_15_2_89", New Object() {company_id, company_key, department, zone, category})
            ' The location rows and their layout come from the server's DataSet schema.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The three filter values are sent together with the company values. The callback and
        ''' state remain local.
        ''' </summary>
        Public Function Beginfensavo_get_machine_locations_15_2_89(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_locations_15_2_89", New Object() {company_id, company_key, department, zone, category}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the matching Begin call and returns the DataSet at index 0.
        ''' </summary>
        Public Function Endfensavo_get_machine_locations_15_2_89(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_locations_15_2_89Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String)
            Me.fensavo_get_machine_locations_15_2_89Async(company_id, company_key, department, zone, category, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_locations_15_2_89Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal userState As Object)
            ' The delegate is created once and reused for each later asynchronous locations call.
            If (Me.fensavo_get_machine_locations_15_2_89OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_locations_15_2_89OperationCompleted = AddressOf Me.Onfensavo_get_machine_locations_15_2_89OperationCompleted
            End If
            ' The DataSet result reaches callers only through
            ' fensavo_get_machine_locations_15_2_89Completed.
            Me.InvokeAsync("fensavo_get_machine_locations_15_2_89", New Object() {company_id, company_key, department, zone, category}, Me.fensavo_get_machine_locations_15_2_89OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_locations_15_2_89OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error are discarded.
            If (Not (Me.fensavo_get_machine_locations_15_2_89CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results array and completion status in this operation's typed args.
                RaiseEvent fensavo_get_machine_locations_15_2_89Completed(Me, New fensavo_get_machine_locations_15_2_89CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends machine_id under the element name machine_id, matching the machine stopped warning
        ''' call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_process_values_address", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_process_values_address(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The string passed to Invoke matches this method's name, which the framework uses to
            ' find the parameter and SOAP metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_process_values_address", New Object() {company_id, company_key, machine_id})
            ' Returns the DataSet at index 0, which is built from the schema in the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the process values request without blocking. The IAsyncResult it returns
        ''' identifies this call.
        ''' </summary>
        Public Function Beginfensavo_get_process_values_address(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes the blocking method's name, so the Begin form sends exactly the same request
            ' body as the blocking call.
            Return Me.BeginInvoke("fensavo_get_process_values_address", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
