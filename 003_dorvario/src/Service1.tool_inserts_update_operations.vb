' Calls remote SOAP operations through the SoapHttpClientProtocol base class, sending each request
' as a document-literal wrapped message. Every operation has the same shape: a blocking method
' calls Invoke, a Begin/End pair uses BeginInvoke and EndInvoke, and an Async overload calls
' InvokeAsync with a cached callback whose handler raises a Completed event. The name string
' passed to the base class must match a method of this class that carries the SOAP attribute,
' because the protocol reads the action and namespaces from that method and maps the object array
' onto its parameters by position. The only state these members keep is one completion delegate
' field per operation, which its Async method fills on first use. Every request starts with
' company_id and company_key.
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
        ''' Completion delegate for the open_3_0_S asynchronous call. It stays Nothing until
        ''' fensavo_update_tool_inserts_open_3_0_SAsync first runs, and from then on that one
        ''' delegate instance serves every later call of this operation on this proxy.
        ''' </summary>
        Private fensavo_update_tool_inserts_open_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_update_tool_inserts_watchAsync, created on first
        ''' use and reused afterwards.
        ''' </summary>
        Private fensavo_update_tool_inserts_watchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_update_tool_inserts_closeAsync, filled lazily by
        ''' that method.
        ''' </summary>
        Private fensavo_update_tool_inserts_closeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the close_3_0_S asynchronous call. It is kept apart from
        ''' the plain close field so each operation raises its own Completed event.
        ''' </summary>
        Private fensavo_update_tool_inserts_close_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_update_special_function2Async.
        ''' </summary>
        Private fensavo_update_special_function2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_update_special_function2_3_0_SAsync, separate
        ''' from the plain special_function2 delegate.
        ''' </summary>
        Private fensavo_update_special_function2_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_update_transactionAsync.
        ''' </summary>
        Private fensavo_update_transactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_check_if_order_runningAsync.
        ''' </summary>
        Private fensavo_check_if_order_runningOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for fensavo_update_machine_settings_2_4_EAsync.
        ''' </summary>
        Private fensavo_update_machine_settings_2_4_EOperationCompleted As System.Threading.SendOrPostCallback
        
        
        
        
        
        
        
        
        
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_open_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal userState As Object)
            ' InvokeAsync takes a SendOrPostCallback, not a method, so the delegate is built here.
            ' Building it only while the field is Nothing means one allocation per proxy instance
            ' rather than one per call.
            If (Me.fensavo_update_tool_inserts_open_3_0_SOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion runs on the same proxy that
                ' started the call and raises that proxy's event.
                Me.fensavo_update_tool_inserts_open_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_tool_inserts_open_3_0_SOperationCompleted
            End If
            ' Returns at once. The base class captures the current synchronization context and
            ' later posts the callback to it, so a call started on a UI thread raises its
            ' Completed event on that thread. userState comes back in the event arguments and is
            ' the value CancelAsync takes. The eight values must stay in this order because they
            ' are matched by position to the parameters of the method named
            ' fensavo_update_tool_inserts_open_3_0_S.
            Me.InvokeAsync("fensavo_update_tool_inserts_open_3_0_S", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, Me.fensavo_update_tool_inserts_open_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class completion object as an untyped argument and turns it into the
        ''' typed event arguments that subscribers expect.
        ''' </summary>
        Private Sub Onfensavo_update_tool_inserts_open_3_0_SOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that Visual Basic creates for the event. It is
            ' Nothing while no handler is attached, and then the cast and the argument object are
            ' skipped.
            If (Not (Me.fensavo_update_tool_inserts_open_3_0_SCompletedEvent) Is Nothing) Then
                ' The protocol passes an InvokeCompletedEventArgs here, which carries the decoded
                ' response values, any error, the cancelled flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged. Handlers
                ' should check Error and Cancelled before reading a result, as with any
                ' AsyncCompletedEventArgs.
                RaiseEvent fensavo_update_tool_inserts_open_3_0_SCompleted(Me, New fensavo_update_tool_inserts_open_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_tool_inserts_watch", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_inserts_watch(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String) As String
            ' Invoke blocks until the response arrives and returns the decoded output values as an
            ' array. A SOAP fault is thrown to the caller as a SoapException and a transport
            ' failure as a WebException. In wrapped literal style the parameter names become the
            ' child element names, so renaming a parameter of this method changes the XML sent.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_inserts_watch", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who})
            ' Element 0 is the operation's return value. CType of a Nothing element yields Nothing
            ' for String, so callers must allow for a Nothing result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_tool_inserts_watch(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the request and returns an IAsyncResult at once. callback, if
            ' given, runs when the request finishes, on the thread that completes it rather than
            ' through a synchronization context. asyncState comes back as IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_update_tool_inserts_watch", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_inserts_watch(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks if the call has not finished, and it rethrows any fault or
            ' transport error of that call. asyncResult must come from
            ' Beginfensavo_update_tool_inserts_watch, because its pending state belongs to that
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the first element is the string return value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_watchAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String)
            ' Forwards with Nothing as userState. Handlers then see Nothing in UserState and
            ' cannot tell concurrent watch calls apart by it.
            Me.fensavo_update_tool_inserts_watchAsync(company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_watchAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal userState As Object)
            ' Creates the watch completion delegate once per proxy. Later calls find the field set
            ' and skip the assignment.
            If (Me.fensavo_update_tool_inserts_watchOperationCompleted Is Nothing) Then
                ' Binds the handler to this instance so the result raises this proxy's event.
                Me.fensavo_update_tool_inserts_watchOperationCompleted = AddressOf Me.Onfensavo_update_tool_inserts_watchOperationCompleted
            End If
            ' Sends the same arguments in the same order as the blocking
            ' fensavo_update_tool_inserts_watch, so the request is identical. Only the delivery
            ' differs: the result arrives through the Completed event instead of a return value.
            Me.InvokeAsync("fensavo_update_tool_inserts_watch", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, Me.fensavo_update_tool_inserts_watchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs in the captured context once the watch call ends, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub Onfensavo_update_tool_inserts_watchOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to
            ' fensavo_update_tool_inserts_watchCompleted.
            If (Not (Me.fensavo_update_tool_inserts_watchCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data that the base class passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in the watch-specific event arguments and
                ' raises the event with this proxy as sender.
                RaiseEvent fensavo_update_tool_inserts_watchCompleted(Me, New fensavo_update_tool_inserts_watchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_tool_inserts_close", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_inserts_close(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String) As String
            ' Sends nine values, with old_insert_id placed before insert_id. Both are strings, so
            ' swapping them would still compile and serialize, and only this order keeps each id
            ' in its own element.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_inserts_close", New Object() {company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who})
            ' Returns the string reply of the close operation, taken from the first result
            ' element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_tool_inserts_close(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order must match fensavo_update_tool_inserts_close exactly, because BeginInvoke
            ' maps the array to the parameters of the method it names, not to this method's own
            ' signature.
            Return Me.BeginInvoke("fensavo_update_tool_inserts_close", New Object() {company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_inserts_close(ByVal asyncResult As System.IAsyncResult) As String
            ' asyncResult must come from Beginfensavo_update_tool_inserts_close; a result from
            ' another Begin method does not belong to this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first element is the string return value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_closeAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String)
            ' Forwards with Nothing as userState, so the Completed event carries no caller token.
            Me.fensavo_update_tool_inserts_closeAsync(company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_closeAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal userState As Object)
            ' Creates the close completion delegate on the first asynchronous close and reuses it
            ' afterwards.
            If (Me.fensavo_update_tool_inserts_closeOperationCompleted Is Nothing) Then
                ' The handler is bound to this proxy instance.
                Me.fensavo_update_tool_inserts_closeOperationCompleted = AddressOf Me.Onfensavo_update_tool_inserts_closeOperationCompleted
            End If
            ' Uses the same nine-value order as the blocking close. A mismatch would put values
            ' into the wrong elements without any error.
            Me.InvokeAsync("fensavo_update_tool_inserts_close", New Object() {company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who}, Me.fensavo_update_tool_inserts_closeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for asynchronous close calls. The base class invokes it through
        ''' the cached delegate.
        ''' </summary>
        Private Sub Onfensavo_update_tool_inserts_closeOperationCompleted(ByVal arg As Object)
            ' Does nothing when fensavo_update_tool_inserts_closeCompleted has no subscriber.
            If (Not (Me.fensavo_update_tool_inserts_closeCompletedEvent) Is Nothing) Then
                ' Casts the untyped argument back to the protocol's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the close event with the results, error, cancelled flag and userState
                ' copied from the protocol data.
                RaiseEvent fensavo_update_tool_inserts_closeCompleted(Me, New fensavo_update_tool_inserts_closeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_tool_inserts_close_3_0_S", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_inserts_close_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String) As String
            ' Parameters and order are identical to fensavo_update_tool_inserts_close. Only the
            ' name string differs, and that string alone decides which service operation runs.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_inserts_close_3_0_S", New Object() {company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who})
            ' Element 0 holds the string reply of the _3_0_S operation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_tool_inserts_close_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match the one in the blocking _3_0_S method. If it named the
            ' plain close operation, the request would go to that operation instead.
            Return Me.BeginInvoke("fensavo_update_tool_inserts_close_3_0_S", New Object() {company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_inserts_close_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            ' asyncResult must come from Beginfensavo_update_tool_inserts_close_3_0_S.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the string result in the same way as the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_close_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_tool_inserts_close_3_0_SAsync(company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_inserts_close_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal old_insert_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal userState As Object)
            ' The _3_0_S variant keeps its own delegate field, so its completion never mixes with
            ' the plain close operation's.
            If (Me.fensavo_update_tool_inserts_close_3_0_SOperationCompleted Is Nothing) Then
                ' Binds the _3_0_S handler to this proxy.
                Me.fensavo_update_tool_inserts_close_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_tool_inserts_close_3_0_SOperationCompleted
            End If
            ' Sends the _3_0_S operation name with the same nine-value layout as the plain close.
            Me.InvokeAsync("fensavo_update_tool_inserts_close_3_0_S", New Object() {company_id, company_key, tool_id, old_insert_id, insert_id, insert_location, reason, p_order, who}, Me.fensavo_update_tool_inserts_close_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that is reached only through the _3_0_S close delegate.
        ''' </summary>
        Private Sub Onfensavo_update_tool_inserts_close_3_0_SOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no handler is attached to the _3_0_S close event.
            If (Not (Me.fensavo_update_tool_inserts_close_3_0_SCompletedEvent) Is Nothing) Then
                ' Converts the protocol's completion object into its typed form.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises fensavo_update_tool_inserts_close_3_0_SCompleted with the four values
                ' copied from the protocol data.
                RaiseEvent fensavo_update_tool_inserts_close_3_0_SCompleted(Me, New fensavo_update_tool_inserts_close_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_special_function2", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_special_function2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer) As String
            ' Sends six values: the two company values, machine_id and card_no as strings, then
            ' location and details as integers, serialized as xsd:int.
            Dim results() As Object = Me.Invoke("fensavo_update_special_function2", New Object() {company_id, company_key, machine_id, card_no, location, details})
            ' Element 0 is the string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_special_function2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must mirror the blocking method's parameter order, because BeginInvoke
            ' maps it to the parameters of the method named by the string.
            Return Me.BeginInvoke("fensavo_update_special_function2", New Object() {company_id, company_key, machine_id, card_no, location, details}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_special_function2(ByVal asyncResult As System.IAsyncResult) As String
            ' asyncResult must come from Beginfensavo_update_special_function2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first element is the string result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_special_function2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_special_function2Async(company_id, company_key, machine_id, card_no, location, details, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_special_function2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer, ByVal userState As Object)
            ' Creates the special_function2 delegate once per proxy.
            If (Me.fensavo_update_special_function2OperationCompleted Is Nothing) Then
                ' Binds the handler to this instance.
                Me.fensavo_update_special_function2OperationCompleted = AddressOf Me.Onfensavo_update_special_function2OperationCompleted
            End If
            ' Uses the same six-value layout as the blocking call. The Completed event delivers
            ' the result.
            Me.InvokeAsync("fensavo_update_special_function2", New Object() {company_id, company_key, machine_id, card_no, location, details}, Me.fensavo_update_special_function2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous special_function2 calls.
        ''' </summary>
        Private Sub Onfensavo_update_special_function2OperationCompleted(ByVal arg As Object)
            ' Skips the work when no handler listens.
            If (Not (Me.fensavo_update_special_function2CompletedEvent) Is Nothing) Then
                ' Recovers the protocol completion data from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises fensavo_update_special_function2Completed with results, error, cancelled
                ' flag and userState.
                RaiseEvent fensavo_update_special_function2Completed(Me, New fensavo_update_special_function2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_special_function2_3_0_S", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_special_function2_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer) As String
            ' Arguments are identical to fensavo_update_special_function2. The name string selects
            ' the operation.
            Dim results() As Object = Me.Invoke("fensavo_update_special_function2_3_0_S", New Object() {company_id, company_key, machine_id, card_no, location, details})
            ' Element 0 is the _3_0_S string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_special_function2_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name is _3_0_S, so this call must be finished with the matching _3_0_S
            ' End method.
            Return Me.BeginInvoke("fensavo_update_special_function2_3_0_S", New Object() {company_id, company_key, machine_id, card_no, location, details}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_special_function2_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            ' asyncResult must come from Beginfensavo_update_special_function2_3_0_S.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string result of the _3_0_S variant.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_special_function2_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_special_function2_3_0_SAsync(company_id, company_key, machine_id, card_no, location, details, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_special_function2_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal location As Integer, ByVal details As Integer, ByVal userState As Object)
            ' Creates the _3_0_S special_function2 delegate on first use, kept apart from the
            ' plain variant's field.
            If (Me.fensavo_update_special_function2_3_0_SOperationCompleted Is Nothing) Then
                ' Binds the handler to this proxy.
                Me.fensavo_update_special_function2_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_special_function2_3_0_SOperationCompleted
            End If
            ' Same six values as the plain variant. The name string alone selects the _3_0_S
            ' operation.
            Me.InvokeAsync("fensavo_update_special_function2_3_0_S", New Object() {company_id, company_key, machine_id, card_no, location, details}, Me.fensavo_update_special_function2_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler reached only through the _3_0_S special_function2 delegate.
        ''' </summary>
        Private Sub Onfensavo_update_special_function2_3_0_SOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.fensavo_update_special_function2_3_0_SCompletedEvent) Is Nothing) Then
                ' Casts the argument back to the protocol completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the _3_0_S special_function2 event with the copied completion values.
                RaiseEvent fensavo_update_special_function2_3_0_SCompleted(Me, New fensavo_update_special_function2_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_transaction", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Double, ByVal stop_reason As String, ByVal status As String, ByVal cycles As Double, ByVal run_time As Integer, ByVal stop_time As Double, ByVal p_order As Integer, ByVal ort As Double, ByVal counter2 As Double, ByVal shift As Integer, ByVal record_no As Long, ByVal who As String) As String
            ' Sends fifteen values in a fixed order. The Double, Integer and Long parameters are
            ' serialized as xsd:double, xsd:int and xsd:long, so record_no can carry values above
            ' 2147483647 (Integer.MaxValue) while run_time, p_order and shift cannot.
            Dim results() As Object = Me.Invoke("fensavo_update_transaction", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, status, cycles, run_time, stop_time, p_order, ort, counter2, shift, record_no, who})
            ' Element 0 is the string reply of the transaction update.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Double, ByVal stop_reason As String, ByVal status As String, ByVal cycles As Double, ByVal run_time As Integer, ByVal stop_time As Double, ByVal p_order As Integer, ByVal ort As Double, ByVal counter2 As Double, ByVal shift As Integer, ByVal record_no As Long, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The fifteen values must keep the blocking method's order. Several neighbours share a
            ' type, such as cycles, stop_time, ort and counter2 as Double, so a swap would go
            ' unnoticed at compile time.
            Return Me.BeginInvoke("fensavo_update_transaction", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, status, cycles, run_time, stop_time, p_order, ort, counter2, shift, record_no, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_transaction(ByVal asyncResult As System.IAsyncResult) As String
            ' asyncResult must come from Beginfensavo_update_transaction. EndInvoke rethrows any
            ' fault of that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Double, ByVal stop_reason As String, ByVal status As String, ByVal cycles As Double, ByVal run_time As Integer, ByVal stop_time As Double, ByVal p_order As Integer, ByVal ort As Double, ByVal counter2 As Double, ByVal shift As Integer, ByVal record_no As Long, ByVal who As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_transactionAsync(company_id, company_key, machine_id, stop_number, stop_reason, status, cycles, run_time, stop_time, p_order, ort, counter2, shift, record_no, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Double, ByVal stop_reason As String, ByVal status As String, ByVal cycles As Double, ByVal run_time As Integer, ByVal stop_time As Double, ByVal p_order As Integer, ByVal ort As Double, ByVal counter2 As Double, ByVal shift As Integer, ByVal record_no As Long, ByVal who As String, ByVal userState As Object)
            ' Creates the transaction completion delegate once per proxy.
            If (Me.fensavo_update_transactionOperationCompleted Is Nothing) Then
                ' Binds the handler to this instance.
                Me.fensavo_update_transactionOperationCompleted = AddressOf Me.Onfensavo_update_transactionOperationCompleted
            End If
            ' Uses the same fifteen-value layout as the blocking call.
            Me.InvokeAsync("fensavo_update_transaction", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, status, cycles, run_time, stop_time, p_order, ort, counter2, shift, record_no, who}, Me.fensavo_update_transactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous transaction updates.
        ''' </summary>
        Private Sub Onfensavo_update_transactionOperationCompleted(ByVal arg As Object)
            ' Skips the work when fensavo_update_transactionCompleted has no subscriber.
            If (Not (Me.fensavo_update_transactionCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the transaction event with results, error, cancelled flag and userState.
                RaiseEvent fensavo_update_transactionCompleted(Me, New fensavo_update_transactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_check_if_order_running", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_if_order_running(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Boolean
            ' Sends three values. Unlike the update calls in this file, the reply is a Boolean
            ' rather than a string.
            Dim results() As Object = Me.Invoke("fensavo_check_if_order_running", New Object() {company_id, company_key, card_no})
            ' CType unboxes element 0 to Boolean. If that element were Nothing, Visual Basic would
            ' convert it to False instead of throwing, so a False result does not by itself show
            ' that the service answered false.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_if_order_running(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three values in the same order as the blocking check.
            Return Me.BeginInvoke("fensavo_check_if_order_running", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_if_order_running(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits for the pending check and rethrows any fault it ended with.
            ' asyncResult must come from Beginfensavo_check_if_order_running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first element to Boolean, as in the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_if_order_runningAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_check_if_order_runningAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_if_order_runningAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Creates the order-running delegate once per proxy.
            If (Me.fensavo_check_if_order_runningOperationCompleted Is Nothing) Then
                ' Binds the handler to this instance.
                Me.fensavo_check_if_order_runningOperationCompleted = AddressOf Me.Onfensavo_check_if_order_runningOperationCompleted
            End If
            ' Uses the same three-value layout as the blocking call. The Boolean arrives through
            ' the Completed event.
            Me.InvokeAsync("fensavo_check_if_order_running", New Object() {company_id, company_key, card_no}, Me.fensavo_check_if_order_runningOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous order-running checks.
        ''' </summary>
        Private Sub Onfensavo_check_if_order_runningOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.fensavo_check_if_order_runningCompletedEvent) Is Nothing) Then
                ' Casts the untyped argument to the protocol completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the order-running event. The Boolean sits in the copied results and
                ' should be read only when Error is Nothing and Cancelled is False.
                RaiseEvent fensavo_check_if_order_runningCompleted(Me, New fensavo_check_if_order_runningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.machinemonitor.example/ws/Service1/fensavo_update_machine_settings_2_4_E", RequestNamespace:="http://www.machinemonitor.example/ws/Service1", ResponseNamespace:="http://www.machinemonitor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_settings_2_4_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String) As Boolean
            ' Sends twenty-three values in signature order. The two Date values are written as
            ' xsd:dateTime text, so their Kind (Local, Utc or Unspecified) decides whether a
            ' time-zone offset is sent. Adjacent Boolean and String parameters make a silent swap
            ' easy, so this order must match the signature exactly.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_settings_2_4_E", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready})
            ' Element 0 is the Boolean reply of the settings update.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_settings_2_4_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. asyncResult must be passed to
            ' Endfensavo_update_machine_settings_2_4_E to obtain the result or the error.
            Return Me.BeginInvoke("fensavo_update_machine_settings_2_4_E", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_settings_2_4_E(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits for the settings call and rethrows its fault or transport error.
            ' asyncResult must come from Beginfensavo_update_machine_settings_2_4_E.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first element to Boolean, as in the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_settings_2_4_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String)
            ' Forwards all twenty-three values with Nothing as userState.
            Me.fensavo_update_machine_settings_2_4_EAsync(company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_settings_2_4_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal userState As Object)
            ' Creates the machine-settings delegate on first use and reuses it afterwards.
            If (Me.fensavo_update_machine_settings_2_4_EOperationCompleted Is Nothing) Then
                ' Binds the handler to this proxy.
                Me.fensavo_update_machine_settings_2_4_EOperationCompleted = AddressOf Me.Onfensavo_update_machine_settings_2_4_EOperationCompleted
            End If
            ' Uses the same twenty-three-value layout as the blocking call. The result is
            ' delivered through the Completed event.
            Me.InvokeAsync("fensavo_update_machine_settings_2_4_E", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready}, Me.fensavo_update_machine_settings_2_4_EOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous machine-settings updates.
        ''' </summary>
        Private Sub Onfensavo_update_machine_settings_2_4_EOperationCompleted(ByVal arg As Object)
            ' Skips the work when fensavo_update_machine_settings_2_4_ECompleted has no
            ' subscriber.
            If (Not (Me.fensavo_update_machine_settings_2_4_ECompletedEvent) Is Nothing) Then
                ' Recovers the protocol completion data from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the machine-settings event with the results, error, cancelled flag and
                ' userState copied from the protocol data.
                RaiseEvent fensavo_update_machine_settings_2_4_ECompleted(Me, New fensavo_update_machine_settings_2_4_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
