' Client-side SOAP proxy for remote read operations that each take a company id and key, and for
' some a machine id, and return a DataSet. Each operation is reachable three ways, and all of them
' end in the base protocol: a blocking function calling Invoke, a Begin/End pair for the
' IAsyncResult pattern, and a pair of Async overloads whose completion runs through a private
' handler that raises a Completed event. The operation name string given to Invoke, BeginInvoke
' and InvokeAsync is how the base class finds the attributed blocking method and its SOAP action,
' so that string and the method name must stay identical. Each operation keeps its own callback
' delegate in a field, created on first use and reused afterwards.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the operation whose Completed event it raises. The base class
        ''' calls it through the callback given to InvokeAsync, on the synchronization context that
        ''' was current when the asynchronous call began.
        ''' </summary>
        Private Sub Onfensavo_get_company_scrap23OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing delegate VB keeps for the Completed event
            ' and is Nothing while no handler is attached; in that case the outcome, including any
            ' error, is dropped without notice.
            If (Not (Me.fensavo_get_company_scrap23CompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs, so the cast holds;
                ' handing this method any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a subscriber
                ' sees a fault or cancellation next to the results and can match the event to its
                ' call through UserState.
                RaiseEvent fensavo_get_company_scrap23Completed(Me, New fensavo_get_company_scrap23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI goes into the SOAPAction header. With Literal use and Wrapped style, the
        ''' body is one element named after the operation in the request namespace, with one child
        ''' per parameter named after that parameter, so renaming company_id or company_key changes
        ''' the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_scrap25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_scrap25(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke finds this method's attribute by the name string, serializes the Object array
            ' by position against the parameter list, and blocks until the response arrives; a
            ' SOAP fault surfaces here as a SoapException. The array order must match the
            ' signature.
            Dim results() As Object = Me.Invoke("fensavo_get_company_scrap25", New Object() {company_id, company_key})
            ' A wrapped response with no out or ByRef parameters yields a one-element array
            ' holding the return value; CType on Nothing gives Nothing, so an empty result reaches
            ' the caller as Nothing rather than as an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; callback runs when the response arrives, and
        ''' asyncState comes back as the AsyncState of the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_company_scrap25(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_scrap25", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from the matching Begin call; EndInvoke waits if the exchange is
        ''' still running and rethrows any exception it raised, so failures appear here rather than
        ''' at Begin.
        ''' </summary>
        Public Function Endfensavo_get_company_scrap25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking version: element 0 is the return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves the completion event with no way to tell this call
        ''' apart from another running call of the same operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_scrap25Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_scrap25Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives through the Completed event rather than as a return
        ''' value, and server faults are delivered in the event's error instead of being thrown
        ''' here.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_scrap25Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is built on first use and kept in a field, so every later asynchronous
            ' call for this operation reuses the same callback instance.
            If (Me.fensavo_get_company_scrap25OperationCompleted Is Nothing) Then
                Me.fensavo_get_company_scrap25OperationCompleted = AddressOf Me.Onfensavo_get_company_scrap25OperationCompleted
            End If
            ' A non-null userState identifies the pending call so that CancelAsync can target it;
            ' the base class rejects a second concurrent call that reuses a userState still
            ' pending.
            Me.InvokeAsync("fensavo_get_company_scrap25", New Object() {company_id, company_key}, Me.fensavo_get_company_scrap25OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached once the response, a fault or a cancellation is in; it wraps the base arguments
        ''' in this operation's own event-argument type.
        ''' </summary>
        Private Sub Onfensavo_get_company_scrap25OperationCompleted(ByVal arg As Object)
            ' With no subscriber the result is lost, so a user of the Async overloads must attach
            ' a handler before the call completes to see anything.
            If (Not (Me.fensavo_get_company_scrap25CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_scrap25Completed(Me, New fensavo_get_company_scrap25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' company_id and then company_key become child elements in that order under the operation
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Example: company_id "12" and company_key "k" give the array {"12", "k"}, written as
            ' two child elements in that order; swapping the entries would send the key as the id.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Relies on the attribute of fensavo_get_machine_list, found by the same name string.
            Return Me.BeginInvoke("fensavo_get_machine_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the response is not yet in, this blocks the calling thread; called from the Begin
        ''' callback, it returns without waiting.
        ''' </summary>
        Public Function Endfensavo_get_machine_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other event-based overloads: make sure the callback delegate exists,
        ''' then queue the request with the caller's state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_listOperationCompleted
            End If
            ' The name string selects the attributed blocking method, and the delegate stored just
            ' above is what the base class calls on completion.
            Me.InvokeAsync("fensavo_get_machine_list", New Object() {company_id, company_key}, Me.fensavo_get_machine_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so one handler attached to several client
                ' instances can tell which client finished.
                RaiseEvent fensavo_get_machine_listCompleted(Me, New fensavo_get_machine_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation adds machine_id as a third parameter, sent after the company id and key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_list_3_0_1", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_list_3_0_1(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Example: company_id "12", company_key "k" and machine_id "M1" give the array {"12",
            ' "k", "M1"}, serialized as three child elements in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_3_0_1", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_list_3_0_1(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the same three values in the same order as the blocking method's
            ' signature, because BeginInvoke maps them by position.
            Return Me.BeginInvoke("fensavo_get_machine_list_3_0_1", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_list_3_0_1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any transport error or SOAP fault from the begun call is thrown from this EndInvoke,
            ' not from the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_list_3_0_1Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_machine_list_3_0_1Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three-argument overload above forwards here with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_list_3_0_1Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_list_3_0_1OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_3_0_1OperationCompleted = AddressOf Me.Onfensavo_get_machine_list_3_0_1OperationCompleted
            End If
            ' The request values are copied into a new array on each call, so reassigning the
            ' caller's variables afterwards does not change the queued request.
            Me.InvokeAsync("fensavo_get_machine_list_3_0_1", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_list_3_0_1OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_list_3_0_1OperationCompleted(ByVal arg As Object)
            ' When nothing is listening, no event-argument object is built at all.
            If (Not (Me.fensavo_get_machine_list_3_0_1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_list_3_0_1Completed(Me, New fensavo_get_machine_list_3_0_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three parameters as fensavo_get_machine_list_3_0_1 but a different action URI, so
        ''' the two operations are not interchangeable on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_list_15_2_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_list_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The argument array matches the one for the 3_0_1 call; only the name string differs,
            ' and that string alone decides which attributed method, and so which action URI,
            ' Invoke uses.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_15_2_0", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_list_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke finds the attribute through this string; a misspelt name still compiles
            ' but fails at run time.
            Return Me.BeginInvoke("fensavo_get_machine_list_15_2_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_list_15_2_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The response element is deserialized according to the method's DataSet return type,
            ' so element 0 fits this cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_list_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_machine_list_15_2_0Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_list_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' On the first call the field is Nothing and receives the handler; on later calls it
            ' already holds it and is left alone.
            If (Me.fensavo_get_machine_list_15_2_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_15_2_0OperationCompleted = AddressOf Me.Onfensavo_get_machine_list_15_2_0OperationCompleted
            End If
            ' The request runs in the background, and completion comes back through this
            ' operation's stored callback.
            Me.InvokeAsync("fensavo_get_machine_list_15_2_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_list_15_2_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_list_15_2_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_list_15_2_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_list_15_2_0Completed(Me, New fensavo_get_machine_list_15_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-parameter shape as the two machine-list variants above, under its own action
        ''' URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_specified_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_specified_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Returns whatever DataSet the server sends for the given id, key and machine id; the
            ' arguments are not checked on this side before sending.
            Dim results() As Object = Me.Invoke("fensavo_get_specified_machine", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' callback and asyncState are not sent to the server; they travel only with the local
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_specified_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_specified_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits on asyncResult if the exchange is still running, then returns element 0 as a
        ''' DataSet.
        ''' </summary>
        Public Function Endfensavo_get_specified_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below, with no userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_specified_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_specified_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based steps run in this order: delegate set-up and request queuing here, then
        ''' the private handler raising the Completed event once the response is in.
        ''' </summary>
        Public Overloads Sub fensavo_get_specified_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_specified_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_specified_machineOperationCompleted = AddressOf Me.Onfensavo_get_specified_machineOperationCompleted
            End If
            ' userState is never put on the wire; it is only handed back with the completion
            ' arguments.
            Me.InvokeAsync("fensavo_get_specified_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_specified_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_specified_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_specified_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context captured when the asynchronous call began.
                RaiseEvent fensavo_get_specified_machineCompleted(Me, New fensavo_get_specified_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter operation with the same wrapped literal layout as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_attention_symbol_types", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_symbol_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread for the whole round trip, bounded by the client's Timeout
            ' setting; a timeout surfaces as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_attention_symbol_types", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking counterpart; the returned IAsyncResult is the handle later passed to the
        ''' End method.
        ''' </summary>
        Public Function Beginfensavo_get_attention_symbol_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_attention_symbol_types", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called from inside the Begin callback, this returns without waiting, since the response
        ''' is already in.
        ''' </summary>
        Public Function Endfensavo_get_attention_symbol_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_attention_symbol_typesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_attention_symbol_typesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several calls may be pending at once; distinct userState values let the handler tell
        ''' their completions apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_attention_symbol_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_attention_symbol_typesOperationCompleted Is Nothing) Then
                Me.fensavo_get_attention_symbol_typesOperationCompleted = AddressOf Me.Onfensavo_get_attention_symbol_typesOperationCompleted
            End If
            ' The stored delegate is passed, not a fresh one, so the callback instance stays the
            ' same across calls.
            Me.InvokeAsync("fensavo_get_attention_symbol_types", New Object() {company_id, company_key}, Me.fensavo_get_attention_symbol_typesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_attention_symbol_typesOperationCompleted(ByVal arg As Object)
            ' The Nothing check on the backing field tests whether any handler is attached.
            If (Not (Me.fensavo_get_attention_symbol_typesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_attention_symbol_typesCompleted(Me, New fensavo_get_attention_symbol_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters; its action URI differs from the symbol-types operation above, so each
        ''' returns its own DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_attention_symbols", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_symbols(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The same id and key pair is sent as for the other two-parameter calls; only the
            ' operation element name and the action differ.
            Dim results() As Object = Me.Invoke("fensavo_get_attention_symbols", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_attention_symbols(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState comes back unchanged through the IAsyncResult, so one callback can serve
            ' several pending calls.
            Return Me.BeginInvoke("fensavo_get_attention_symbols", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_attention_symbols(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A failed exchange makes this throw instead of returning a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_attention_symbolsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_attention_symbolsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_attention_symbolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This is the only place the delegate for this operation is assigned, and only on the
            ' first call.
            If (Me.fensavo_get_attention_symbolsOperationCompleted Is Nothing) Then
                Me.fensavo_get_attention_symbolsOperationCompleted = AddressOf Me.Onfensavo_get_attention_symbolsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_attention_symbols", New Object() {company_id, company_key}, Me.fensavo_get_attention_symbolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dispatches only when handlers exist; otherwise the completion is ignored.
        ''' </summary>
        Private Sub Onfensavo_get_attention_symbolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_attention_symbolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_attention_symbolsCompleted(Me, New fensavo_get_attention_symbolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter operation returning a DataSet, using the shared request and response
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_attention_graphics_view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_graphics_view(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array is positional: index 0 is company_id and index 1 is company_key, matching
            ' the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_attention_graphics_view", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_attention_graphics_view(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This passes the same name string as the blocking call, so both paths send the same
            ' action URI.
            Return Me.BeginInvoke("fensavo_get_attention_graphics_view", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_attention_graphics_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' results holds one element per return value and out parameter; this method has only
            ' the return value, hence index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_attention_graphics_viewAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_attention_graphics_viewAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_attention_graphics_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_attention_graphics_viewOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this client instance, so completions are reported
                ' through this instance's event.
                Me.fensavo_get_attention_graphics_viewOperationCompleted = AddressOf Me.Onfensavo_get_attention_graphics_viewOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_attention_graphics_view", New Object() {company_id, company_key}, Me.fensavo_get_attention_graphics_viewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_attention_graphics_viewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_attention_graphics_viewCompletedEvent) Is Nothing) Then
                ' The event arguments are built straight from the base completion arguments; no
                ' result is read here, so a fault does not throw inside this handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_attention_graphics_viewCompleted(Me, New fensavo_get_attention_graphics_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters again, returning a DataSet like every operation in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_man_at_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_employee_man_at_machine(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string must match the method name exactly for Invoke to find the attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_employee_man_at_machine", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns before the request completes; callback may run on a different thread from the
        ''' caller.
        ''' </summary>
        Public Function Beginfensavo_get_employee_man_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_employee_man_at_machine", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_employee_man_at_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Retrieves the response of the call begun above; the IAsyncResult must be the one
            ' that Begin call returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_employee_man_at_machineAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_employee_man_at_machineAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_employee_man_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_employee_man_at_machineOperationCompleted Is Nothing) Then
                ' The handler is stored here so that later calls skip this assignment.
                Me.fensavo_get_employee_man_at_machineOperationCompleted = AddressOf Me.Onfensavo_get_employee_man_at_machineOperationCompleted
            End If
            ' Queues the request and returns; completion is routed to the handler through the
            ' stored delegate.
            Me.InvokeAsync("fensavo_get_employee_man_at_machine", New Object() {company_id, company_key}, Me.fensavo_get_employee_man_at_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_employee_man_at_machineOperationCompleted(ByVal arg As Object)
            ' Without subscribers the response is received but never surfaced.
            If (Not (Me.fensavo_get_employee_man_at_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_employee_man_at_machineCompleted(Me, New fensavo_get_employee_man_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter operation with its own action URI under the shared namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_priority", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_priority(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the server answers or the request fails; a SOAP fault becomes a
            ' SoapException thrown from here.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_priority", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The argument array is built the same way as for the blocking call, id first and key
        ''' second.
        ''' </summary>
        Public Function Beginfensavo_get_machine_priority(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_priority", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns element 0 cast to DataSet, or Nothing if the response carried no result.
        ''' </summary>
        Public Function Endfensavo_get_machine_priority(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_priorityAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_priorityAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_priorityAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Only the first asynchronous call assigns the field; after that this check is false.
            If (Me.fensavo_get_machine_priorityOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_priorityOperationCompleted = AddressOf Me.Onfensavo_get_machine_priorityOperationCompleted
            End If
            ' userState stays on the client side and comes back in the completion event.
            Me.InvokeAsync("fensavo_get_machine_priority", New Object() {company_id, company_key}, Me.fensavo_get_machine_priorityOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_priorityOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_priorityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this client, and the event arguments carry the original userState.
                RaiseEvent fensavo_get_machine_priorityCompleted(Me, New fensavo_get_machine_priorityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters and no machine id; its action URI differs from the plain priority
        ''' operation above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_priority_log_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_priority_log_3_0_S(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke locates this method by the exact string, suffix included, so renaming the
            ' method means changing every string for this operation.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_priority_log_3_0_S", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Start of the Begin/End pair; the request goes out without blocking the caller.
        ''' </summary>
        Public Function Beginfensavo_get_machine_priority_log_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_priority_log_3_0_S", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_priority_log_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Unwraps the single result just as the blocking method does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the overload below with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_priority_log_3_0_SAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_priority_log_3_0_SAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_priority_log_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_priority_log_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_priority_log_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_machine_priority_log_3_0_SOperationCompleted
            End If
            ' Hands the stored callback to the base class, which invokes it once the call
            ' finishes, fails or is cancelled.
            Me.InvokeAsync("fensavo_get_machine_priority_log_3_0_S", New Object() {company_id, company_key}, Me.fensavo_get_machine_priority_log_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_priority_log_3_0_SOperationCompleted(ByVal arg As Object)
            ' Raises the event only when handlers are attached.
            If (Not (Me.fensavo_get_machine_priority_log_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_priority_log_3_0_SCompleted(Me, New fensavo_get_machine_priority_log_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation from fensavo_get_machine_priority_log_3_0_S with its own action
        ''' URI, though it takes the same two parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_priority_log", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_priority_log(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The argument array matches the one for the _3_0_S call; the name string alone routes
            ' this call to a different action URI.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_priority_log", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Relies on the attribute of fensavo_get_machine_priority_log, found by the same name
        ''' string.
        ''' </summary>
        Public Function Beginfensavo_get_machine_priority_log(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult is the only handle to this pending request; its response
            ' is collected by passing it to EndInvoke.
            Return Me.BeginInvoke("fensavo_get_machine_priority_log", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
