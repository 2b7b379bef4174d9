' Calls a set of remote SOAP operations through the base class SoapHttpClientProtocol. Most
' operations read a DataSet for a company, and some also take a machine or a card, together with a
' force_buffer_reset flag. The others ask the service to reset a buffer and return nothing. An
' operation can be offered in up to three styles, and each style hands its work to the base class:
' a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based Async overload through InvokeAsync. In the event style, the Async overload caches a
' SendOrPostCallback that points at a private On...Completed method, and that method unpacks the
' InvokeCompletedEventArgs and raises the public Completed event. The operation name string and
' the order of the argument array must match the proxy method that carries the matching
' SoapDocumentMethodAttribute, because the base class finds the call by that name.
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
        Public Function Beginfensavo_get_all_machine_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking and returns the IAsyncResult that must later be
            ' passed to Endfensavo_get_all_machine_buffered. If a callback is given, it runs when
            ' the response arrives, and asyncState comes back through IAsyncResult.AsyncState. The
            ' three arguments are packed by position: index 0 is the company id, 1 the key and 2
            ' the reset flag.
            Return Me.BeginInvoke("fensavo_get_all_machine_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_machine_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks until the request finishes, if it has not finished yet. It rethrows
            ' any SOAP fault or transport error from the request, so in this style failures appear
            ' here and not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply carries one return value, so results holds one element at index 0. CType
            ' converts it to DataSet, and if that element is Nothing the method returns Nothing
            ' rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_machine_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean)
            ' Passes Nothing as userState, so the completion event cannot tell this call apart
            ' from other calls started the same way. Use the four-argument overload to tag each
            ' call.
            Me.fensavo_get_all_machine_bufferedAsync(strCompany_id, strCompany_key, force_buffer_reset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_machine_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in this field, so later
            ' calls reuse the same instance instead of allocating a new one each time.
            If (Me.fensavo_get_all_machine_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_machine_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_all_machine_bufferedOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or an error arrives, the base class
            ' posts the cached callback through the synchronization context captured when this
            ' call was made, so in a UI application the handler runs on the thread that started
            ' the call.
            Me.InvokeAsync("fensavo_get_all_machine_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, Me.fensavo_get_all_machine_bufferedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object that InvokeAsync posts. The parameter is typed Object
        ''' only because SendOrPostCallback requires that signature.
        ''' </summary>
        Private Sub Onfensavo_get_all_machine_bufferedOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing delegate that Visual Basic creates for the Completed event.
            ' When nothing is subscribed, the event arguments are never built and the result of
            ' the finished call is dropped.
            If (Not (Me.fensavo_get_all_machine_bufferedCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds
                ' for calls started by the Async overloads above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed event arguments. A
                ' failed request reaches the subscriber through Error instead of being thrown on
                ' the caller's thread.
                RaiseEvent fensavo_get_all_machine_bufferedCompleted(Me, New fensavo_get_all_machine_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_machine_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_machine_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Blocks until the service answers. The operation has no return value, so the array
            ' that Invoke returns is ignored. A SOAP fault or network failure appears here as an
            ' exception.
            Me.Invoke("fensavo_reset_machine_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_reset_machine_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array has two elements, the company id at 0 and the key at 1, with no
            ' reset flag. The IAsyncResult returned here must go to
            ' Endfensavo_reset_machine_buffer.
            Return Me.BeginInvoke("fensavo_reset_machine_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_reset_machine_buffer(ByVal asyncResult As System.IAsyncResult)
            ' No value comes back, but in the Begin/End style this call is the only place where an
            ' error from the request is rethrown.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_machine_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Forwards to the three-argument overload with Nothing as the user state.
            Me.fensavo_reset_machine_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_machine_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' Caches the completion delegate in the same way as the other Async overloads. The
            ' field belongs to this operation alone, so completions of different operations are
            ' routed to their own handlers.
            If (Me.fensavo_reset_machine_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_machine_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_machine_bufferOperationCompleted
            End If
            ' The completion is delivered to Onfensavo_reset_machine_bufferOperationCompleted,
            ' which raises the reset-machine Completed event.
            Me.InvokeAsync("fensavo_reset_machine_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_machine_bufferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the reset-machine request started by the Async overload above.
        ''' </summary>
        Private Sub Onfensavo_reset_machine_bufferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reset_machine_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation has no return value, so plain AsyncCompletedEventArgs is used.
                ' Only Error, Cancelled and UserState are passed on, and invokeArgs.Results is not
                ' read.
                RaiseEvent fensavo_reset_machine_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' The object array follows the method parameters in order: id, key, flag. Invoke
            ' serializes these values by position against this method's signature. With Literal
            ' use and Wrapped style, the parameter names become element names in the request body,
            ' so renaming or reordering the parameters changes the message that is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_company_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset})
            ' results(0) holds the deserialized return element. A reply that carries no data set
            ' yields Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_company_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three arguments as the blocking call. The returned IAsyncResult must
            ' be passed to Endfensavo_get_company_buffered to obtain the data set.
            Return Me.BeginInvoke("fensavo_get_company_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_company_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any failure. The single returned value sits at
            ' index 0 of the array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean)
            ' Shorthand for the userState overload, with Nothing as the state.
            Me.fensavo_get_company_bufferedAsync(strCompany_id, strCompany_key, force_buffer_reset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' Creates the company-read completion delegate once and reuses it for every later call
            ' on this instance.
            If (Me.fensavo_get_company_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_company_bufferedOperationCompleted
            End If
            ' When several company reads may be in flight at the same time, give each call a
            ' distinct userState so the handler can match each completion to its request through
            ' UserState.
            Me.InvokeAsync("fensavo_get_company_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, Me.fensavo_get_company_bufferedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of company reads started through the Async overloads.
        ''' </summary>
        Private Sub Onfensavo_get_company_bufferedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the whole response array in invokeArgs.Results, and
                ' element 0 of that array is the data set.
                RaiseEvent fensavo_get_company_bufferedCompleted(Me, New fensavo_get_company_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_company_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_company_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Follows the same blocking reset pattern as the machine buffer. Only the operation
            ' name and the SOAP action differ, and the name string must stay identical to this
            ' method's name.
            Me.Invoke("fensavo_reset_company_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_reset_company_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately. Pair it with Endfensavo_reset_company_buffer, using the same
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_reset_company_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_reset_company_buffer(ByVal asyncResult As System.IAsyncResult)
            ' Called only to wait for the request and to surface its errors, since no value comes
            ' back.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_company_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Forwards to the three-argument overload with Nothing as the user state.
            Me.fensavo_reset_company_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_company_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' Uses a callback field that belongs to the company reset only, and creates it lazily
            ' on first use.
            If (Me.fensavo_reset_company_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_company_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_company_bufferOperationCompleted
            End If
            ' Sends the two-element argument array. The result is reported through the
            ' reset-company Completed event rather than returned.
            Me.InvokeAsync("fensavo_reset_company_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_company_bufferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of a company reset started asynchronously.
        ''' </summary>
        Private Sub Onfensavo_reset_company_bufferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reset_company_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, the event carries only the error, the cancelled flag and
                ' the caller's user state.
                RaiseEvent fensavo_reset_company_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_parts_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_parts_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' Mirrors the company read: id, key and flag go at indices 0 to 2, and the reply's
            ' data set is at index 0.
            Dim results() As Object = Me.Invoke("fensavo_get_parts_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_parts_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the parts read. The flag is sent exactly as in the blocking
            ' call, in position 2.
            Return Me.BeginInvoke("fensavo_get_parts_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_parts_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Converts element 0 of the finished call's result to DataSet. Failures from the
            ' request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_parts_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.fensavo_get_parts_bufferedAsync(strCompany_id, strCompany_key, force_buffer_reset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_parts_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' The parts read has its own cached completion delegate, set up on the first
            ' asynchronous call.
            If (Me.fensavo_get_parts_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_parts_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_parts_bufferedOperationCompleted
            End If
            ' Returns without waiting. The data set arrives later through the parts Completed
            ' event.
            Me.InvokeAsync("fensavo_get_parts_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, Me.fensavo_get_parts_bufferedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of parts reads started through the Async overloads.
        ''' </summary>
        Private Sub Onfensavo_get_parts_bufferedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_parts_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the full result array, together with the error and cancellation state, to
                ' the typed parts event arguments.
                RaiseEvent fensavo_get_parts_bufferedCompleted(Me, New fensavo_get_parts_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_part_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_part_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Blocking reset for the part buffer. Note that the operation name uses the singular
            ' "part", unlike the parts read.
            Me.Invoke("fensavo_reset_part_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_reset_part_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array holds id and key only. The returned IAsyncResult belongs with
            ' Endfensavo_reset_part_buffer.
            Return Me.BeginInvoke("fensavo_reset_part_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_reset_part_buffer(ByVal asyncResult As System.IAsyncResult)
            ' Waits for the reset to finish and rethrows any error. There is no result to return.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_part_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Shorthand for the overload that takes a user state, with Nothing as the state.
            Me.fensavo_reset_part_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_part_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' Lazily creates the part-reset completion delegate, which is kept separate from the
            ' parts-read delegate.
            If (Me.fensavo_reset_part_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_part_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_part_bufferOperationCompleted
            End If
            ' The outcome of the reset is reported only through the part-reset Completed event.
            Me.InvokeAsync("fensavo_reset_part_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_part_bufferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of an asynchronous part reset.
        ''' </summary>
        Private Sub Onfensavo_reset_part_bufferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reset_part_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No return value exists, so AsyncCompletedEventArgs is built from the error, the
                ' cancelled flag and the user state only.
                RaiseEvent fensavo_reset_part_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' Sends five arguments in this order: index 0 company id, 1 key, 2 card_no, 3
            ' machine_id, 4 force_buffer_reset. Because card_no and machine_id are both strings,
            ' swapping them in the array would still compile, but each value would then be sent
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_buffered", New Object() {strCompany_id, strCompany_key, card_no, machine_id, force_buffer_reset})
            ' The data set returned for the work-order read is element 0 of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same five-element order as the blocking call. The callback and asyncState
            ' are kept out of the SOAP arguments.
            Return Me.BeginInvoke("fensavo_get_work_order_buffered", New Object() {strCompany_id, strCompany_key, card_no, machine_id, force_buffer_reset}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the work-order read to finish and casts its single result. Errors from the
            ' request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean)
            ' Forwards all five SOAP arguments and adds Nothing as the user state.
            Me.fensavo_get_work_order_bufferedAsync(strCompany_id, strCompany_key, card_no, machine_id, force_buffer_reset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' Creates the work-order completion delegate once per proxy instance.
            If (Me.fensavo_get_work_order_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_work_order_bufferedOperationCompleted
            End If
            ' Sends the five values in the same order as the blocking call, so that each one is
            ' serialized under its matching parameter name.
            Me.InvokeAsync("fensavo_get_work_order_buffered", New Object() {strCompany_id, strCompany_key, card_no, machine_id, force_buffer_reset}, Me.fensavo_get_work_order_bufferedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of work-order reads started through the Async overloads.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_bufferedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_work_order_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed work-order arguments receive the response array, with the data set at
                ' index 0, along with the error, the cancelled flag and the user state.
                RaiseEvent fensavo_get_work_order_bufferedCompleted(Me, New fensavo_get_work_order_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_work_order_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_work_order_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Takes only the company id and key. Unlike the work-order read, it carries no card or
            ' machine value.
            Me.Invoke("fensavo_reset_work_order_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_reset_work_order_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two-element argument array goes to BeginInvoke. Finish the call with
            ' Endfensavo_reset_work_order_buffer.
            Return Me.BeginInvoke("fensavo_reset_work_order_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_reset_work_order_buffer(ByVal asyncResult As System.IAsyncResult)
            ' No value comes back. EndInvoke is still where any failure of the reset is rethrown.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_work_order_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Forwards to the three-argument overload with Nothing as the user state.
            Me.fensavo_reset_work_order_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_work_order_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' The work-order reset has its own lazily created completion delegate.
            If (Me.fensavo_reset_work_order_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_work_order_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_work_order_bufferOperationCompleted
            End If
            ' Results are reported through the work-order reset Completed event.
            Me.InvokeAsync("fensavo_reset_work_order_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_work_order_bufferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of an asynchronous work-order reset.
        ''' </summary>
        Private Sub Onfensavo_reset_work_order_bufferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reset_work_order_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds plain AsyncCompletedEventArgs, because this reset returns no data.
                RaiseEvent fensavo_reset_work_order_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_view_client_on_machine_bu"& _ 
            "ffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_status_view_client_on_machine_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' The SOAP action in the attribute above is written as two literals joined with & _,
            ' and the joined text ends with the same operation name that is passed here. The four
            ' arguments are id, key, strMachine_id and flag, at indices 0 to 3.
            Dim results() As Object = Me.Invoke("fensavo_get_status_view_client_on_machine_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset})
            ' Returns element 0 of the reply as the status-view data set for the given machine.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_status_view_client_on_machine_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same four-element array as the blocking call. Pass the returned
            ' IAsyncResult to the matching End method.
            Return Me.BeginInvoke("fensavo_get_status_view_client_on_machine_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_status_view_client_on_machine_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion, rethrows failures, and casts the single returned value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_status_view_client_on_machine_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean)
            ' Forwards the four SOAP arguments and adds Nothing as the user state.
            Me.fensavo_get_status_view_client_on_machine_bufferedAsync(strCompany_id, strCompany_key, strMachine_id, force_buffer_reset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_status_view_client_on_machine_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' Creates the machine status-view completion delegate once and reuses it afterwards.
            If (Me.fensavo_get_status_view_client_on_machine_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_status_view_client_on_machine_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_status_view_client_on_machine_bufferedOperationCompleted
            End If
            ' The machine id goes in position 2, before the flag, in the same order as in the
            ' blocking call.
            Me.InvokeAsync("fensavo_get_status_view_client_on_machine_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset}, Me.fensavo_get_status_view_client_on_machine_bufferedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of machine status-view reads started asynchronously.
        ''' </summary>
        Private Sub Onfensavo_get_status_view_client_on_machine_bufferedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_status_view_client_on_machine_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the response array to the typed event arguments, where element 0 is the
                ' data set.
                RaiseEvent fensavo_get_status_view_client_on_machine_bufferedCompleted(Me, New fensavo_get_status_view_client_on_machine_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_status_view_client_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_status_view_client_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' Status-view read without a machine selector, so only id, key and flag are sent, at
            ' indices 0 to 2.
            Dim results() As Object = Me.Invoke("fensavo_get_status_view_client_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_status_view_client_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the status-view read, using the same three-element array.
            Return Me.BeginInvoke("fensavo_get_status_view_client_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_status_view_client_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Casts element 0 of the finished result. Faults from the request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_status_view_client_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.fensavo_get_status_view_client_bufferedAsync(strCompany_id, strCompany_key, force_buffer_reset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_status_view_client_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
            ' Lazily caches the status-view completion delegate, which is distinct from the
            ' machine status-view one.
            If (Me.fensavo_get_status_view_client_bufferedOperationCompleted Is Nothing) Then
                Me.fensavo_get_status_view_client_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_status_view_client_bufferedOperationCompleted
            End If
            ' The result arrives later through the status-view Completed event.
            Me.InvokeAsync("fensavo_get_status_view_client_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset}, Me.fensavo_get_status_view_client_bufferedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of status-view reads started asynchronously.
        ''' </summary>
        Private Sub Onfensavo_get_status_view_client_bufferedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_status_view_client_bufferedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the results, error, cancelled flag and user state into the typed
                ' status-view event arguments.
                RaiseEvent fensavo_get_status_view_client_bufferedCompleted(Me, New fensavo_get_status_view_client_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_status_view_client_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_reset_status_view_client_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Blocking status-view reset. It sends only the id and key, so one reset serves the
            ' status-view reads both with and without a machine id.
            Me.Invoke("fensavo_reset_status_view_client_buffer", New Object() {strCompany_id, strCompany_key})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_reset_status_view_client_buffer(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the status-view reset without blocking. End it with the matching End method,
            ' using this IAsyncResult.
            Return Me.BeginInvoke("fensavo_reset_status_view_client_buffer", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_reset_status_view_client_buffer(ByVal asyncResult As System.IAsyncResult)
            ' Waits for the reset and rethrows any error. Nothing is returned.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_status_view_client_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
            ' Forwards to the three-argument overload with Nothing as the user state.
            Me.fensavo_reset_status_view_client_bufferAsync(strCompany_id, strCompany_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_status_view_client_bufferAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
            ' Creates the completion delegate for the status-view reset on first use.
            If (Me.fensavo_reset_status_view_client_bufferOperationCompleted Is Nothing) Then
                Me.fensavo_reset_status_view_client_bufferOperationCompleted = AddressOf Me.Onfensavo_reset_status_view_client_bufferOperationCompleted
            End If
            ' Sends the two-element array. The outcome is reported through the status-view reset
            ' Completed event.
            Me.InvokeAsync("fensavo_reset_status_view_client_buffer", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_status_view_client_bufferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of an asynchronous status-view reset.
        ''' </summary>
        Private Sub Onfensavo_reset_status_view_client_bufferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reset_status_view_client_bufferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, only the error, the cancelled flag and the user state
                ' reach subscribers.
                RaiseEvent fensavo_reset_status_view_client_bufferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_on_machine_buffer"& _ 
            "ed", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_on_machine_buffered(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
            ' The parameters here are named company_id, company_key and machine_id, without the
            ' str prefix used by the other operations. In a wrapped literal request the parameter
            ' names become element names, so these exact names are what the service receives. The
            ' array order is id, key, machine, flag.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_on_machine_buffered", New Object() {company_id, company_key, machine_id, force_buffer_reset})
            ' As with the other reads, element 0 of the reply is cast to DataSet, and a missing
            ' data set yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
