' Client-side SOAP calls to a remote service, as part of a partial proxy class that derives from
' SoapHttpClientProtocol. The calls cover finished-order production quantities, machine running
' state, graph and chart data, assembly PDF data, and creating, copying and updating checklists.
' Each operation has the same parts: a blocking method marked with SoapDocumentMethodAttribute, a
' Begin/End pair for the IAsyncResult model, and an Async overload pair with a private completion
' handler that raises a Completed event. Every variant passes the same operation name string, and
' the base class uses that string to find the blocking method's SOAP metadata, so the names and
' parameter lists must stay in step. company_id and company_key always travel first.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an event-based call to the running-part-number operation finishes. The base class
    ''' calls it through the SendOrPostCallback that was handed to InvokeAsync, on the
    ''' synchronization context captured when the call started. In a UI application that is the UI
    ''' thread, so subscribers can update controls directly.
    ''' </summary>
    Private Sub Onfensavo_get_machines_running_part_noOperationCompleted(ByVal arg As Object)
        ' The outcome is only passed on when a handler is attached at completion time. With no
        ' subscriber the result is dropped, and so is any error, without a trace. Attach the
        ' handler before starting the call if faults must be seen.
        If (Not (Me.fensavo_get_machines_running_part_noCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because of the SendOrPostCallback signature. The base
            ' class passes an InvokeCompletedEventArgs, which carries the results, error, cancel
            ' flag and user state of the finished call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error holds a SoapException when the server returned a fault, or a WebException when
            ' the transport failed. Cancelled is set when CancelAsync stopped the call. The typed
            ' event args receive all four values as they are.
            RaiseEvent fensavo_get_machines_running_part_noCompleted(Me, New fensavo_get_machines_running_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action is built from two string literals joined with &amp;. It is sent as the
    ''' SOAPAction header, so the joined text must match what the service declares. Wrapped style
    ''' places the parameters as child elements of one request element named after the operation.
    ''' Literal use writes no SOAP-encoding type attributes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_prod_qty_finished_orders_3" & _ 
        "_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_prod_qty_finished_orders_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Invoke looks up this method by the name string and serializes the array against its
        ' parameter list. It then posts the request to the Url property and blocks until the reply
        ' arrives. The array order must match the signature: swapping company_key and machine_id
        ' would compile and send each value under the wrong element name.
        Dim results() As Object = Me.Invoke("fensavo_get_prod_qty_finished_orders_3_0_S", New Object() {company_id, company_key, machine_id})
        ' results(0) is the operation's return value, deserialized into a DataSet. If results(0)
        ' is Nothing, the cast yields Nothing, so callers should check for it before reading
        ' Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking and returns at once. callback runs on a background
    ''' thread when the reply arrives, not on the caller's synchronization context. asyncState comes
    ''' back unchanged as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_prod_qty_finished_orders_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same operation name and argument order as the blocking method. Changing the
        ' parameter list of one of the three means changing the others.
        Return Me.BeginInvoke("fensavo_get_prod_qty_finished_orders_3_0_S", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult returned by the matching Begin call. If the reply is not in yet, the
    ''' call blocks until it is.
    ''' </summary>
    Public Function Endfensavo_get_prod_qty_finished_orders_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any fault or transport error from the background call. Exception
        ' handling for the Begin/End model therefore belongs around this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state. With no state object, the handler cannot use UserState to
    ''' tell apart overlapping calls of this operation.
    ''' </summary>
    Public Overloads Sub fensavo_get_prod_qty_finished_orders_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_prod_qty_finished_orders_3_0_SAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form: returns immediately, and later raises the 3_0_S Completed event through
    ''' the private handler below. A non-null userState identifies this call for CancelAsync. It
    ''' must differ from the state of any other call still outstanding on this instance, or the base
    ''' class throws.
    ''' </summary>
    Public Overloads Sub fensavo_get_prod_qty_finished_orders_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The callback delegate field is filled on first use and reused for every later call, so
        ' calls after the first create no new delegate.
        If (Me.fensavo_get_prod_qty_finished_orders_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_get_prod_qty_finished_orders_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_prod_qty_finished_orders_3_0_SOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context before sending. That is why the
        ' completion handler runs back on the starting context and not on a network thread.
        Me.InvokeAsync("fensavo_get_prod_qty_finished_orders_3_0_S", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_prod_qty_finished_orders_3_0_SOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 3_0_S operation, following the same path as the first handler:
    ''' check for subscribers, convert the argument, wrap it in typed event args, raise the event.
    ''' </summary>
    Private Sub Onfensavo_get_prod_qty_finished_orders_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_prod_qty_finished_orders_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A subscriber should read Error and Cancelled before the result. The results array
            ' carries no usable value when the call failed or was cancelled.
            RaiseEvent fensavo_get_prod_qty_finished_orders_3_0_SCompleted(Me, New fensavo_get_prod_qty_finished_orders_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes exactly the same three strings as the 3_0_S one; only the action and
    ''' operation name differ. Calling the wrong variant compiles with no warning, so the name is
    ''' the only thing that picks the remote behaviour.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_prod_qty_finished_orders_16_1" & _ 
        "_38", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_prod_qty_finished_orders_16_1_38(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Example: company_id "C1", company_key "K1" and machine_id "7" give the array
        ' {"C1","K1","7"}. These become three child elements in that order under the 16_1_38
        ' request element.
        Dim results() As Object = Me.Invoke("fensavo_get_prod_qty_finished_orders_16_1_38", New Object() {company_id, company_key, machine_id})
        ' A DataSet reply is returned as deserialized; a Nothing result stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same non-blocking start as the other Begin methods. The returned IAsyncResult must go to
    ''' Endfensavo_get_prod_qty_finished_orders_16_1_38 and not to another End method, because each
    ''' End casts the result to its own return type.
    ''' </summary>
    Public Function Beginfensavo_get_prod_qty_finished_orders_16_1_38(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_prod_qty_finished_orders_16_1_38", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_prod_qty_finished_orders_16_1_38(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Faults from the background request surface here, not in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_prod_qty_finished_orders_16_1_38Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards with Nothing as user state, so overlapping calls of this overload cannot be
        ' told apart in the handler.
        Me.fensavo_get_prod_qty_finished_orders_16_1_38Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state passes untouched through InvokeAsync to the Completed event args. It lets a
    ''' handler match each reply to the call that caused it.
    ''' </summary>
    Public Overloads Sub fensavo_get_prod_qty_finished_orders_16_1_38Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is set lazily once and shared by every later call of this operation on this
        ' instance.
        If (Me.fensavo_get_prod_qty_finished_orders_16_1_38OperationCompleted Is Nothing) Then
            Me.fensavo_get_prod_qty_finished_orders_16_1_38OperationCompleted = AddressOf Me.Onfensavo_get_prod_qty_finished_orders_16_1_38OperationCompleted
        End If
        ' The argument array is built again here in signature order. It must match the blocking
        ' method, because InvokeAsync serializes against that method's metadata.
        Me.InvokeAsync("fensavo_get_prod_qty_finished_orders_16_1_38", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_prod_qty_finished_orders_16_1_38OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured synchronization context once the 16_1_38 request completes, succeeded,
    ''' failed or cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_prod_qty_finished_orders_16_1_38OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the call's results and errors are discarded.
        If (Not (Me.fensavo_get_prod_qty_finished_orders_16_1_38CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results, error, cancel flag and state are forwarded unchanged into the typed
            ' event args.
            RaiseEvent fensavo_get_prod_qty_finished_orders_16_1_38Completed(Me, New fensavo_get_prod_qty_finished_orders_16_1_38CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This variant adds bolOnly_non_cancelled as a fourth wrapped element, written as an XML
    ''' boolean (true or false). The action string is again joined from two literals.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_prod_qty_finished_orders_16_1" & _ 
        "_64", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_prod_qty_finished_orders_16_1_64(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolOnly_non_cancelled As Boolean) As System.Data.DataSet
        ' The Boolean is boxed into the Object array as the last element, matching its position in
        ' the signature. Example: ("C1","K1","7",True) sends four elements ending in true.
        Dim results() As Object = Me.Invoke("fensavo_get_prod_qty_finished_orders_16_1_64", New Object() {company_id, company_key, machine_id, bolOnly_non_cancelled})
        ' The DataSet is taken from results(0); any out values the service returned would follow
        ' it in later slots, which this method does not read.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The flag sits between machine_id and the callback. Callers of the Begin form must pass all
    ''' four service arguments before callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_get_prod_qty_finished_orders_16_1_64(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolOnly_non_cancelled As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_prod_qty_finished_orders_16_1_64", New Object() {company_id, company_key, machine_id, bolOnly_non_cancelled}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_prod_qty_finished_orders_16_1_64(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks if the request has not finished, then rethrows any fault from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_prod_qty_finished_orders_16_1_64Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolOnly_non_cancelled As Boolean)
        ' Forwards with Nothing as user state.
        Me.fensavo_get_prod_qty_finished_orders_16_1_64Async(company_id, company_key, machine_id, bolOnly_non_cancelled, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based variant with the extra flag. A non-null userState must be unique among this
    ''' instance's outstanding calls.
    ''' </summary>
    Public Overloads Sub fensavo_get_prod_qty_finished_orders_16_1_64Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolOnly_non_cancelled As Boolean, ByVal userState As Object)
        ' The shared callback delegate is created on the first call only.
        If (Me.fensavo_get_prod_qty_finished_orders_16_1_64OperationCompleted Is Nothing) Then
            Me.fensavo_get_prod_qty_finished_orders_16_1_64OperationCompleted = AddressOf Me.Onfensavo_get_prod_qty_finished_orders_16_1_64OperationCompleted
        End If
        ' The same four values, in the same order as the blocking method, are handed to
        ' InvokeAsync.
        Me.InvokeAsync("fensavo_get_prod_qty_finished_orders_16_1_64", New Object() {company_id, company_key, machine_id, bolOnly_non_cancelled}, Me.fensavo_get_prod_qty_finished_orders_16_1_64OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 16_1_64 operation. It raises its event only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_get_prod_qty_finished_orders_16_1_64OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_prod_qty_finished_orders_16_1_64CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the four completion values through the typed event args built
            ' here.
            RaiseEvent fensavo_get_prod_qty_finished_orders_16_1_64Completed(Me, New fensavo_get_prod_qty_finished_orders_16_1_64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A two-parameter operation whose reply is a single Boolean. Only the company identifier and
    ''' key are sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_attention_default_template", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_attention_default_template(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' The array holds only company_id and company_key, in that order.
        Dim results() As Object = Me.Invoke("fensavo_delete_attention_default_template", New Object() {company_id, company_key})
        ' CType from Object to Boolean returns False when results(0) is Nothing. A reply without a
        ' value therefore looks the same as the server answering False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_delete_attention_default_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start; only the two company values are serialized.
        Return Me.BeginInvoke("fensavo_delete_attention_default_template", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_delete_attention_default_template(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Boolean conversion here behaves as in the blocking method: Nothing becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_delete_attention_default_templateAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as user state.
        Me.fensavo_delete_attention_default_templateAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Raises the delete-template Completed event when the reply arrives. The user state must be
    ''' unique while the call is outstanding.
    ''' </summary>
    Public Overloads Sub fensavo_delete_attention_default_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is assigned once and reused.
        If (Me.fensavo_delete_attention_default_templateOperationCompleted Is Nothing) Then
            Me.fensavo_delete_attention_default_templateOperationCompleted = AddressOf Me.Onfensavo_delete_attention_default_templateOperationCompleted
        End If
        ' The user state goes to InvokeAsync so it can reach the event args and CancelAsync can
        ' find the call.
        Me.InvokeAsync("fensavo_delete_attention_default_template", New Object() {company_id, company_key}, Me.fensavo_delete_attention_default_templateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion for the delete-template operation on the captured context.
    ''' </summary>
    Private Sub Onfensavo_delete_attention_default_templateOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_attention_default_templateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args get the raw results array. Subscribers should check Error before
            ' trusting the Boolean inside it.
            RaiseEvent fensavo_delete_attention_default_templateCompleted(Me, New fensavo_delete_attention_default_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Boolean query for one machine, sent with the two company values first and machine_id third.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_machine_running_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_is_machine_running_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_is_machine_running_order", New Object() {company_id, company_key, machine_id})
        ' Example: a server answer of true gives results(0) a boxed True, which CType unboxes to
        ' True. A missing value becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_is_machine_running_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments and order as the blocking form.
        Return Me.BeginInvoke("fensavo_is_machine_running_order", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_is_machine_running_order(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Faults are rethrown by EndInvoke before the Boolean conversion runs.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_is_machine_running_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards with Nothing as user state.
        Me.fensavo_is_machine_running_orderAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based machine check: the answer arrives through the Completed event, not as a return
    ''' value.
    ''' </summary>
    Public Overloads Sub fensavo_is_machine_running_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The callback delegate is created once and shared by later calls.
        If (Me.fensavo_is_machine_running_orderOperationCompleted Is Nothing) Then
            Me.fensavo_is_machine_running_orderOperationCompleted = AddressOf Me.Onfensavo_is_machine_running_orderOperationCompleted
        End If
        Me.InvokeAsync("fensavo_is_machine_running_order", New Object() {company_id, company_key, machine_id}, Me.fensavo_is_machine_running_orderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the machine check. It raises the event only if someone subscribed.
    ''' </summary>
    Private Sub Onfensavo_is_machine_running_orderOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_is_machine_running_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_is_machine_running_orderCompleted(Me, New fensavo_is_machine_running_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' slide_id is an Integer and is serialized as an XML int. For example, 3 is written as the
    ''' element text "3" after the two company strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_smartgraph_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_attention_get_smartgraph_data(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer) As System.Data.DataSet
        ' The Integer is boxed into the Object array in its signature position.
        Dim results() As Object = Me.Invoke("fensavo_attention_get_smartgraph_data", New Object() {company_id, company_key, slide_id})
        ' The reply is cast to DataSet; a Nothing result stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_attention_get_smartgraph_data(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form with the same three arguments.
        Return Me.BeginInvoke("fensavo_attention_get_smartgraph_data", New Object() {company_id, company_key, slide_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_attention_get_smartgraph_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows faults before the DataSet cast.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_attention_get_smartgraph_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer)
        ' Forwards with Nothing as user state.
        Me.fensavo_attention_get_smartgraph_dataAsync(company_id, company_key, slide_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based graph-data request: the DataSet reaches subscribers through the Completed event
    ''' args.
    ''' </summary>
    Public Overloads Sub fensavo_attention_get_smartgraph_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal userState As Object)
        ' The delegate is filled lazily and reused on later calls.
        If (Me.fensavo_attention_get_smartgraph_dataOperationCompleted Is Nothing) Then
            Me.fensavo_attention_get_smartgraph_dataOperationCompleted = AddressOf Me.Onfensavo_attention_get_smartgraph_dataOperationCompleted
        End If
        Me.InvokeAsync("fensavo_attention_get_smartgraph_data", New Object() {company_id, company_key, slide_id}, Me.fensavo_attention_get_smartgraph_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the graph-data request; with no subscriber, the results are
    ''' discarded.
    ''' </summary>
    Private Sub Onfensavo_attention_get_smartgraph_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_attention_get_smartgraph_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_attention_get_smartgraph_dataCompleted(Me, New fensavo_attention_get_smartgraph_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Chart-data query that needs only the company values; no machine or slide is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_smartchart_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_smartchart_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-element array: company_id, then company_key.
        Dim results() As Object = Me.Invoke("fensavo_get_smartchart_data", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_smartchart_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the chart query.
        Return Me.BeginInvoke("fensavo_get_smartchart_data", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_smartchart_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_smartchart_dataAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as user state.
        Me.fensavo_get_smartchart_dataAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based chart query. A non-null userState must not match another outstanding call on
    ''' this instance.
    ''' </summary>
    Public Overloads Sub fensavo_get_smartchart_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_smartchart_dataOperationCompleted Is Nothing) Then
            Me.fensavo_get_smartchart_dataOperationCompleted = AddressOf Me.Onfensavo_get_smartchart_dataOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_smartchart_data", New Object() {company_id, company_key}, Me.fensavo_get_smartchart_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the chart query.
    ''' </summary>
    Private Sub Onfensavo_get_smartchart_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_smartchart_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_smartchart_dataCompleted(Me, New fensavo_get_smartchart_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two-parameter operation returning a DataSet, following the same proxy pattern as the chart
    ''' query.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_assembly_pdfs", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_assembly_pdfs(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The same two values in the same order as the other company-only calls.
        Dim results() As Object = Me.Invoke("fensavo_get_assembly_pdfs", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_assembly_pdfs(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the same request.
        Return Me.BeginInvoke("fensavo_get_assembly_pdfs", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_assembly_pdfs(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows faults, then results(0) is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_assembly_pdfsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_assembly_pdfsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the DataSet arrives through the Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_pdfsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_assembly_pdfsOperationCompleted Is Nothing) Then
            Me.fensavo_get_assembly_pdfsOperationCompleted = AddressOf Me.Onfensavo_get_assembly_pdfsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_assembly_pdfs", New Object() {company_id, company_key}, Me.fensavo_get_assembly_pdfsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler; its event is raised only when a subscriber is attached.
    ''' </summary>
    Private Sub Onfensavo_get_assembly_pdfsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_assembly_pdfsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_assembly_pdfsCompleted(Me, New fensavo_get_assembly_pdfsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters: two company strings, a description string and document_record_no as an XML
    ''' int. The reply is an Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_checklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_checklist(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer) As Integer
        ' Strings and the Integer share one Object array. Its order, with description before
        ' document_record_no, must match the signature.
        Dim results() As Object = Me.Invoke("fensavo_create_checklist", New Object() {company_id, company_key, description, document_record_no})
        ' CType unboxes the returned integer; for example, a reply of 15 returns 15. If results(0)
        ' is Nothing the cast gives 0, so 0 cannot be told apart from an empty reply.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_create_checklist(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values, followed by callback and state.
        Return Me.BeginInvoke("fensavo_create_checklist", New Object() {company_id, company_key, description, document_record_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_create_checklist(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Integer conversion here behaves as in the blocking form: Nothing becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_create_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer)
        Me.fensavo_create_checklistAsync(company_id, company_key, description, document_record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based create: the Integer reaches subscribers in the Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_create_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer, ByVal userState As Object)
        ' The delegate is created once and reused.
        If (Me.fensavo_create_checklistOperationCompleted Is Nothing) Then
            Me.fensavo_create_checklistOperationCompleted = AddressOf Me.Onfensavo_create_checklistOperationCompleted
        End If
        Me.InvokeAsync("fensavo_create_checklist", New Object() {company_id, company_key, description, document_record_no}, Me.fensavo_create_checklistOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the create call.
    ''' </summary>
    Private Sub Onfensavo_create_checklistOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_checklistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_checklistCompleted(Me, New fensavo_create_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five parameters: the company strings, then record_no, description and document_record_no.
    ''' The two Integers are separated only by description, so swapping them in a call compiles with
    ''' no warning.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_copy_checklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_copy_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer) As Integer
        ' The array order record_no, description, document_record_no must follow the signature
        ' exactly, because values map to elements by position.
        Dim results() As Object = Me.Invoke("fensavo_copy_checklist", New Object() {company_id, company_key, record_no, description, document_record_no})
        ' Unboxes the Integer reply; Nothing becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_copy_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values, then callback and state.
        Return Me.BeginInvoke("fensavo_copy_checklist", New Object() {company_id, company_key, record_no, description, document_record_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_copy_checklist(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows faults before the Integer cast.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_copy_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer)
        Me.fensavo_copy_checklistAsync(company_id, company_key, record_no, description, document_record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based copy; a non-null userState must be unique among outstanding calls on this
    ''' instance.
    ''' </summary>
    Public Overloads Sub fensavo_copy_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal userState As Object)
        ' The delegate is set on the first call only.
        If (Me.fensavo_copy_checklistOperationCompleted Is Nothing) Then
            Me.fensavo_copy_checklistOperationCompleted = AddressOf Me.Onfensavo_copy_checklistOperationCompleted
        End If
        Me.InvokeAsync("fensavo_copy_checklist", New Object() {company_id, company_key, record_no, description, document_record_no}, Me.fensavo_copy_checklistOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the copy call.
    ''' </summary>
    Private Sub Onfensavo_copy_checklistOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_copy_checklistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_copy_checklistCompleted(Me, New fensavo_copy_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same five-parameter shape and Integer reply as the copy operation. Only the action and
    ''' operation name choose which remote action runs, so a mistyped name string would silently
    ''' call the other one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_checklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer) As Integer
        ' Example: ("C1","K1",12,"Daily",4) becomes five elements in that order under the update
        ' request element.
        Dim results() As Object = Me.Invoke("fensavo_update_checklist", New Object() {company_id, company_key, record_no, description, document_record_no})
        ' Unboxes the Integer reply; Nothing becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_update_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values, then callback and state.
        Return Me.BeginInvoke("fensavo_update_checklist", New Object() {company_id, company_key, record_no, description, document_record_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_checklist(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows faults before the Integer cast.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_update_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer)
        ' Forwards to the overload that takes a user state, passing Nothing.
        Me.fensavo_update_checklistAsync(company_id, company_key, record_no, description, document_record_no, Nothing)
    End Sub
    
End Class
