' Calls a remote SOAP service for a set of admin operations on tool structures, saved point types,
' active tools and several record sets, and offers each operation in three forms: a blocking call,
' a Begin/End pair, and an event-based Async call. Every form packs its arguments into an object
' array in signature order and passes the operation name as a string to the inherited protocol
' methods, which find the method of that name on this class and read its SoapDocumentMethod
' attribute for the action and namespaces. Blocking and End methods take element 0 of the returned
' array as the result. Each Async overload creates its completion delegate once and keeps it in a
' per-operation field of this instance. The matching handler turns the framework's completion
' arguments into that operation's own Completed event, which is raised only when a handler is
' attached.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an asynchronous gauge records call finishes. The check on the event's backing
        ''' field means nothing is built or raised while no handler is attached, so the result of
        ''' that call is then not delivered anywhere.
        ''' </summary>
        Private Sub Onfensavo_gauge_recordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_gauge_recordsCompletedEvent) Is Nothing) Then
                ' The cast relies on arg being the InvokeCompletedEventArgs that the protocol
                ' passes to every InvokeAsync callback; any other object would make CType throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' failed or cancelled call still raises the event, and a handler has to check
                ' Error and Cancelled before it uses the result.
                RaiseEvent fensavo_gauge_recordsCompleted(Me, New fensavo_gauge_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument becomes the SOAPAction header. With Literal use and Wrapped
        ''' style, the parameters travel as child elements of a single request element named after
        ''' the operation, in the order they are declared in the signature below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_four_pack_records", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_four_pack_records(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives or fails. It finds this
            ' method by the string name, so the string must stay identical to the method's own
            ' name, and the array order must match the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_four_pack_records", New Object() {company_id, company_key})
            ' Element 0 of the result array holds the return value; any ByRef or out values would
            ' follow it. If the service returns nothing, the cast leaves the result as Nothing, so
            ' callers must allow for a null DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The caller later passes the
        ''' returned IAsyncResult to the matching End method, either from the callback or after
        ''' waiting on its handle, to get the DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_four_pack_records(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_four_pack_records", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_four_pack_records(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and rethrows any SOAP fault or
            ' transport error the request met, so failures of a Begin call only show up here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the overload below with a Nothing user state. This suits a caller that never
        ''' starts two calls of this operation at once or never needs to tell them apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_four_pack_recordsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_four_pack_recordsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_four_pack_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is built only on the first Async call and kept in the field, so all
            ' later calls on this instance reuse the same callback object instead of allocating a
            ' new one each time.
            If (Me.fensavo_get_four_pack_recordsOperationCompleted Is Nothing) Then
                Me.fensavo_get_four_pack_recordsOperationCompleted = AddressOf Me.Onfensavo_get_four_pack_recordsOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the call ends, the protocol invokes the stored
            ' delegate with an InvokeCompletedEventArgs that carries this userState, and userState
            ' is also the key CancelAsync uses to cancel this particular call.
            Me.InvokeAsync("fensavo_get_four_pack_records", New Object() {company_id, company_key}, Me.fensavo_get_four_pack_recordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the four pack call. In the event-based pattern it runs on the
        ''' synchronization context captured when the call started, so a handler attached from a UI
        ''' thread can touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_get_four_pack_recordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_four_pack_recordsCompletedEvent) Is Nothing) Then
                ' The argument is typed Object because SendOrPostCallback takes an Object; the
                ' cast recovers the completion data the protocol built.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The specific event args type wraps the generic Results array, so handlers do not
                ' have to index or cast the array themselves.
                RaiseEvent fensavo_get_four_pack_recordsCompleted(Me, New fensavo_get_four_pack_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations; only the action name and the
        ''' element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_attention_get_three_step_indicator_records", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_three_step_indicator_records(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the service answers. Only the two string arguments are sent, so the
            ' request carries no filter beyond them.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_three_step_indicator_records", New Object() {company_id, company_key})
            ' A null first element gives a Nothing DataSet rather than an exception, because
            ' casting Nothing to a reference type succeeds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState go straight to BeginInvoke; asyncState comes back as
        ''' IAsyncResult.AsyncState for the caller to match the reply to its request.
        ''' </summary>
        Public Function Beginfensavo_attention_get_three_step_indicator_records(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_attention_get_three_step_indicator_records", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_attention_get_three_step_indicator_records(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Calling End twice with the same IAsyncResult, or with one from another operation, is
            ' not supported by the protocol; each Begin needs exactly one End.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_attention_get_three_step_indicator_recordsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the three-argument overload with Nothing as user state.
            Me.fensavo_attention_get_three_step_indicator_recordsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_attention_get_three_step_indicator_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This null check is the only place the delegate field is set, so after the first
            ' Async call of this operation the field is never Nothing again for this instance.
            If (Me.fensavo_attention_get_three_step_indicator_recordsOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_three_step_indicator_recordsOperationCompleted = AddressOf Me.Onfensavo_attention_get_three_step_indicator_recordsOperationCompleted
            End If
            ' The operation name string must match the synchronous method name, because
            ' InvokeAsync finds the SOAP metadata from the method with that name.
            Me.InvokeAsync("fensavo_attention_get_three_step_indicator_records", New Object() {company_id, company_key}, Me.fensavo_attention_get_three_step_indicator_recordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the three step indicator call; it does nothing when no handler is
        ''' subscribed to the Completed event.
        ''' </summary>
        Private Sub Onfensavo_attention_get_three_step_indicator_recordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_attention_get_three_step_indicator_recordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set and the result is not usable when the request failed; Cancelled is
                ' True when CancelAsync was called with this call's userState before it finished.
                RaiseEvent fensavo_attention_get_three_step_indicator_recordsCompleted(Me, New fensavo_attention_get_three_step_indicator_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for the tool structures read; the response element is expected
        ''' to hold a single DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_tool_structures", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_structures(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two strings are the whole request. Passing Nothing for either still sends a
            ' request, and what the service does with it is decided remotely.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_structures", New Object() {company_id, company_key})
            ' The DataSet is deserialized from the response body, so it is a fresh object on every
            ' call and holds no link to the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking variant of the tool structures read; pair it with the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_tool_structures(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_structures", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_tool_structures(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault raised during the call is rethrown here, not from the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the read with no user state; cancelling it later needs CancelAsync with Nothing
        ''' as the key.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_structuresAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tool_structuresAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_structuresAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance, so concurrent calls on the same
            ' instance share one handler and are told apart only by userState.
            If (Me.fensavo_get_tool_structuresOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_structuresOperationCompleted = AddressOf Me.Onfensavo_get_tool_structuresOperationCompleted
            End If
            ' The reply returns through the delegate to the handler below, not to this method,
            ' which has already returned by then.
            Me.InvokeAsync("fensavo_get_tool_structures", New Object() {company_id, company_key}, Me.fensavo_get_tool_structuresOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the tool structures read; an absent subscriber means the result
        ''' is silently discarded.
        ''' </summary>
        Private Sub Onfensavo_get_tool_structuresOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_structuresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event args object is built only when a subscriber exists, since the
                ' check above guards this line.
                RaiseEvent fensavo_get_tool_structuresCompleted(Me, New fensavo_get_tool_structuresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped style sends four child elements, the two strings and then the two integers, in
        ''' signature order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_tool_structure", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_tool_structure(ByVal company_id As String, ByVal company_key As String, ByVal mother As Integer, ByVal child As Integer) As Boolean
            ' The two Integers are boxed into the Object array; the serializer writes mother
            ' before child because of their order in the signature.
            Dim results() As Object = Me.Invoke("fensavo_create_tool_structure", New Object() {company_id, company_key, mother, child})
            ' With Option Strict Off this CType turns a Nothing element into False, so a reply
            ' without a value reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking create; the four values are packed now, so changing the caller's variables
        ''' after this returns has no effect on the request.
        ''' </summary>
        Public Function Beginfensavo_create_tool_structure(ByVal company_id As String, ByVal company_key As String, ByVal mother As Integer, ByVal child As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_tool_structure", New Object() {company_id, company_key, mother, child}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method returns a Boolean, which by the same conversion is False if the response
        ''' carried no value.
        ''' </summary>
        Public Function Endfensavo_create_tool_structure(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is cast to Boolean the same way as in the synchronous create.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as user state to the five-argument version.
        ''' </summary>
        Public Overloads Sub fensavo_create_tool_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal mother As Integer, ByVal child As Integer)
            Me.fensavo_create_tool_structureAsync(company_id, company_key, mother, child, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_tool_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal mother As Integer, ByVal child As Integer, ByVal userState As Object)
            ' Lazy, one-time creation of the create operation's completion delegate, as for the
            ' other operations.
            If (Me.fensavo_create_tool_structureOperationCompleted Is Nothing) Then
                Me.fensavo_create_tool_structureOperationCompleted = AddressOf Me.Onfensavo_create_tool_structureOperationCompleted
            End If
            ' The argument array is rebuilt on each call, so every request sends its own mother
            ' and child values.
            Me.InvokeAsync("fensavo_create_tool_structure", New Object() {company_id, company_key, mother, child}, Me.fensavo_create_tool_structureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the create call; the Boolean reply reaches the handler inside the
        ''' Results array wrapped by the specific event args.
        ''' </summary>
        Private Sub Onfensavo_create_tool_structureOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_tool_structureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A Cancelled or failed create still raises this event, so a False result alone
                ' does not tell a failed call from a refusal by the service.
                RaiseEvent fensavo_create_tool_structureCompleted(Me, New fensavo_create_tool_structureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removal takes a single Integer record_no after the two strings, and unlike the create
        ''' call it returns a DataSet instead of a Boolean flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_remove_tool_structure", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_tool_structure(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' The Integer is boxed into the array. Invoke blocks until the service replies and
            ' throws on a SOAP fault or a transport error.
            Dim results() As Object = Me.Invoke("fensavo_remove_tool_structure", New Object() {company_id, company_key, record_no})
            ' The reply is cast to DataSet, so callers get a data set back from this removal
            ' rather than a success flag.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the removal without blocking; nothing is known about success until the End method
        ''' returns.
        ''' </summary>
        Public Function Beginfensavo_remove_tool_structure(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_remove_tool_structure", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_remove_tool_structure(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows errors from the removal request; a call that ends without error
            ' can still return Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_remove_tool_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_remove_tool_structureAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_remove_tool_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Creates the delegate on first use; it is the same field every later removal call on
            ' this instance reuses.
            If (Me.fensavo_remove_tool_structureOperationCompleted Is Nothing) Then
                Me.fensavo_remove_tool_structureOperationCompleted = AddressOf Me.Onfensavo_remove_tool_structureOperationCompleted
            End If
            ' record_no is passed in third position, matching the synchronous method's signature,
            ' which the protocol reads for the element names.
            Me.InvokeAsync("fensavo_remove_tool_structure", New Object() {company_id, company_key, record_no}, Me.fensavo_remove_tool_structureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the removal; it raises the removal's Completed event only when a
        ''' subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_remove_tool_structureOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_remove_tool_structureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reply, if any, travels inside invokeArgs.Results and is exposed by
                ' the specific event args type.
                RaiseEvent fensavo_remove_tool_structureCompleted(Me, New fensavo_remove_tool_structureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for a read that takes only the two strings and returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_tool_insert_possible", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_insert_possible(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A blocking call; on a UI thread it freezes the interface until the service answers,
            ' which is why the Async forms exist.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_insert_possible", New Object() {company_id, company_key})
            ' Element 0 is cast to DataSet, and a null reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pair for this read; callback may be Nothing if the caller
        ''' waits on the returned IAsyncResult instead.
        ''' </summary>
        Public Function Beginfensavo_get_tool_insert_possible(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_insert_possible", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_tool_insert_possible(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call ends if it has not already, then returns the result array or
            ' rethrows the call's exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a user state, forwarding Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_insert_possibleAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tool_insert_possibleAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_insert_possibleAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One-time creation of this operation's delegate; after the first Async call the check
            ' is always False.
            If (Me.fensavo_get_tool_insert_possibleOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_insert_possibleOperationCompleted = AddressOf Me.Onfensavo_get_tool_insert_possibleOperationCompleted
            End If
            ' The protocol calls the delegate once when the call completes, fails or is cancelled.
            Me.InvokeAsync("fensavo_get_tool_insert_possible", New Object() {company_id, company_key}, Me.fensavo_get_tool_insert_possibleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this read; no subscriber means nothing happens.
        ''' </summary>
        Private Sub Onfensavo_get_tool_insert_possibleOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_insert_possibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The generic completion data is wrapped in this operation's own event args before
                ' the event is raised.
                RaiseEvent fensavo_get_tool_insert_possibleCompleted(Me, New fensavo_get_tool_insert_possibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Read of saved point types; like the other reads it sends only the two strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_productions_setting_saved_point_type", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the service replies; the string operation name ties this call to the
            ' attribute above.
            Dim results() As Object = Me.Invoke("fensavo_get_productions_setting_saved_point_type", New Object() {company_id, company_key})
            ' Returns Nothing when the response carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the saved point type read.
        ''' </summary>
        Public Function Beginfensavo_get_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_productions_setting_saved_point_type", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_productions_setting_saved_point_type(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the asynchronous read and otherwise returns the results
            ' array to be unwrapped.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_productions_setting_saved_point_typeAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy creation of the delegate for this operation, shared by every later call on the
            ' instance.
            If (Me.fensavo_get_productions_setting_saved_point_typeOperationCompleted Is Nothing) Then
                Me.fensavo_get_productions_setting_saved_point_typeOperationCompleted = AddressOf Me.Onfensavo_get_productions_setting_saved_point_typeOperationCompleted
            End If
            ' userState is handed back unchanged in the completion arguments, which lets one
            ' handler tell overlapping calls apart.
            Me.InvokeAsync("fensavo_get_productions_setting_saved_point_type", New Object() {company_id, company_key}, Me.fensavo_get_productions_setting_saved_point_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the saved point type read; it converts the generic arguments into
        ''' the specific event args.
        ''' </summary>
        Private Sub Onfensavo_get_productions_setting_saved_point_typeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_productions_setting_saved_point_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised even when Error is set, so subscribers must check Error
                ' before reading the result.
                RaiseEvent fensavo_get_productions_setting_saved_point_typeCompleted(Me, New fensavo_get_productions_setting_saved_point_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Create takes one extra String, description, sent as the third child element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_productions_setting_saved_point_type", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal description As String) As Boolean
            ' The description string goes into the array as given, with no trimming or length
            ' check here.
            Dim results() As Object = Me.Invoke("fensavo_create_productions_setting_saved_point_type", New Object() {company_id, company_key, description})
            ' A reply without a value converts to False, the same as an explicit False from the
            ' service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking create; the description is captured in the array when this method runs.
        ''' </summary>
        Public Function Beginfensavo_create_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_productions_setting_saved_point_type", New Object() {company_id, company_key, description}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_productions_setting_saved_point_type(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke throws if the create failed at the transport or SOAP level, rather than
            ' returning False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_create_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String)
            Me.fensavo_create_productions_setting_saved_point_typeAsync(company_id, company_key, description, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal userState As Object)
            ' Delegate creation happens once; later creates reuse the stored delegate.
            If (Me.fensavo_create_productions_setting_saved_point_typeOperationCompleted Is Nothing) Then
                Me.fensavo_create_productions_setting_saved_point_typeOperationCompleted = AddressOf Me.Onfensavo_create_productions_setting_saved_point_typeOperationCompleted
            End If
            ' The three arguments are packed in signature order, which the wrapped serializer
            ' depends on for element names.
            Me.InvokeAsync("fensavo_create_productions_setting_saved_point_type", New Object() {company_id, company_key, description}, Me.fensavo_create_productions_setting_saved_point_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the create; the Boolean result is inside Results and is read
        ''' through the specific event args.
        ''' </summary>
        Private Sub Onfensavo_create_productions_setting_saved_point_typeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_productions_setting_saved_point_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for successful, failed and cancelled calls alike.
                RaiseEvent fensavo_create_productions_setting_saved_point_typeCompleted(Me, New fensavo_create_productions_setting_saved_point_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update sends record_no before description, matching the signature order in the wrapped
        ''' request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_productions_setting_saved_point_type", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String) As Boolean
            ' The Integer and String are packed in the same order as the parameter list; swapping
            ' them would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_update_productions_setting_saved_point_type", New Object() {company_id, company_key, record_no, description})
            ' A reply without a value converts to False, the same as an explicit False from the
            ' service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the update; the four values are fixed into the request when this method
        ''' runs.
        ''' </summary>
        Public Function Beginfensavo_update_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_productions_setting_saved_point_type", New Object() {company_id, company_key, record_no, description}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_productions_setting_saved_point_type(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any error of the asynchronous update; otherwise element 0 holds the Boolean
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String)
            Me.fensavo_update_productions_setting_saved_point_typeAsync(company_id, company_key, record_no, description, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal userState As Object)
            ' The update's completion delegate is created on first use and then reused.
            If (Me.fensavo_update_productions_setting_saved_point_typeOperationCompleted Is Nothing) Then
                Me.fensavo_update_productions_setting_saved_point_typeOperationCompleted = AddressOf Me.Onfensavo_update_productions_setting_saved_point_typeOperationCompleted
            End If
            ' The reply comes back through the delegate to the handler below on the captured
            ' synchronization context.
            Me.InvokeAsync("fensavo_update_productions_setting_saved_point_type", New Object() {company_id, company_key, record_no, description}, Me.fensavo_update_productions_setting_saved_point_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update; it raises the update's Completed event only if
        ''' something is subscribed.
        ''' </summary>
        Private Sub Onfensavo_update_productions_setting_saved_point_typeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_productions_setting_saved_point_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on so a subscriber can tell a transport failure
                ' from a False reply.
                RaiseEvent fensavo_update_productions_setting_saved_point_typeCompleted(Me, New fensavo_update_productions_setting_saved_point_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete takes record_no as its only argument besides the two strings and returns a
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_productions_setting_saved_point_type", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Blocks until the service replies and throws on a fault, so a False return means the
            ' service itself answered False or gave no value.
            Dim results() As Object = Me.Invoke("fensavo_delete_productions_setting_saved_point_type", New Object() {company_id, company_key, record_no})
            ' A null element converts to False here.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking delete; pair it with the End method below.
        ''' </summary>
        Public Function Beginfensavo_delete_productions_setting_saved_point_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_productions_setting_saved_point_type", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_productions_setting_saved_point_type(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows the delete's error, if any, before the result is unwrapped.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_delete_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_productions_setting_saved_point_typeAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_productions_setting_saved_point_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' One-time creation of the delete's completion delegate.
            If (Me.fensavo_delete_productions_setting_saved_point_typeOperationCompleted Is Nothing) Then
                Me.fensavo_delete_productions_setting_saved_point_typeOperationCompleted = AddressOf Me.Onfensavo_delete_productions_setting_saved_point_typeOperationCompleted
            End If
            ' record_no is boxed into the array; the call returns before the service has answered.
            Me.InvokeAsync("fensavo_delete_productions_setting_saved_point_type", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_productions_setting_saved_point_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the delete.
        ''' </summary>
        Private Sub Onfensavo_delete_productions_setting_saved_point_typeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_productions_setting_saved_point_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The specific event args expose the Boolean reply taken from Results.
                RaiseEvent fensavo_delete_productions_setting_saved_point_typeCompleted(Me, New fensavo_delete_productions_setting_saved_point_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Read of active tools; sends only the two strings and expects a DataSet in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_active_tools", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_active_tools(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread for the whole round trip.
            Dim results() As Object = Me.Invoke("fensavo_get_active_tools", New Object() {company_id, company_key})
            ' Returns Nothing if the response carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the active tools read.
        ''' </summary>
        Public Function Beginfensavo_get_active_tools(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_active_tools", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_active_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion if needed and rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_active_toolsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_active_toolsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_active_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The active tools delegate is created once per instance, on the first Async call.
            If (Me.fensavo_get_active_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_get_active_toolsOperationCompleted = AddressOf Me.Onfensavo_get_active_toolsOperationCompleted
            End If
            ' Completion is reported through the stored delegate, not through a return value.
            Me.InvokeAsync("fensavo_get_active_tools", New Object() {company_id, company_key}, Me.fensavo_get_active_toolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the active tools read; it does nothing without a subscriber.
        ''' </summary>
        Private Sub Onfensavo_get_active_toolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_active_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet arrives inside Results and reaches subscribers through this
                ' operation's own event args.
                RaiseEvent fensavo_get_active_toolsCompleted(Me, New fensavo_get_active_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
