' Gives the Service1 SOAP client its calls for batch validation, material lists, card data and
' machine queries, each sending company_id and company_key first and then the operation's own
' values. Each operation is reached through one or more of three forms: a blocking call through
' Invoke, a Begin/End pair built on IAsyncResult, and two event-based Async overloads. Every form
' packs its arguments into an object array in the server's parameter order and names the operation
' by a string, and the first element of the reply is cast to String, Boolean or DataSet. The Async
' overloads keep one callback delegate per operation in a class field, created on first use. That
' delegate goes through a private completion handler that raises the matching Completed event only
' when a handler is attached.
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
        Public Function Beginfensavo_validate_batch(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns at once. The IAsyncResult it gives back must later be
            ' passed to Endfensavo_validate_batch, which is where the reply and any SOAP fault or
            ' transport exception come out. The library calls callback when the call finishes and
            ' hands asyncState through unchanged for the caller's own use.
            Return Me.BeginInvoke("fensavo_validate_batch", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_validate_batch(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the request started by Beginfensavo_validate_batch completes,
            ' so calling it early just waits. A failure of that request is thrown here, not in the
            ' Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With the wrapped parameter style the return value is the first array element. CType
            ' converts it to Boolean under VB rules, so an element that is Nothing would read as
            ' False rather than raise an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_validate_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String)
            ' Passes Nothing as userState. Completed handlers then cannot tell this call apart
            ' from others started the same way, and CancelAsync has no state object to single it
            ' out by.
            Me.fensavo_validate_batchAsync(company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_validate_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String, ByVal userState As Object)
            ' The delegate is built only on the first Async call. Every later call on this
            ' instance reuses the stored field instead of allocating a new callback.
            If (Me.fensavo_validate_batchOperationCompleted Is Nothing) Then
                Me.fensavo_validate_batchOperationCompleted = AddressOf Me.Onfensavo_validate_batchOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply arrives, the library calls the
            ' stored delegate with an InvokeCompletedEventArgs that carries the results, any
            ' error, the cancelled flag and the userState given here.
            Me.InvokeAsync("fensavo_validate_batch", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type}, Me.fensavo_validate_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion callback into the typed fensavo_validate_batchCompleted
        ''' event that subscribers see.
        ''' </summary>
        Private Sub Onfensavo_validate_batchOperationCompleted(ByVal arg As Object)
            ' The event's backing field stays Nothing until a handler is added. Testing it first
            ' skips building event arguments that nobody would read.
            If (Not (Me.fensavo_validate_batchCompletedEvent) Is Nothing) Then
                ' Results are passed on without being read here. A failed call therefore reaches
                ' the handler through the Error property, and reading the result in the handler is
                ' what would throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is sent as the sender, so one handler attached to several Service1 instances
                ' can tell which proxy finished.
                RaiseEvent fensavo_validate_batchCompleted(Me, New fensavo_validate_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_validate_batch_15_2_114", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_validate_batch_15_2_114(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String) As String
            ' Blocking call: the caller's thread waits for the whole round trip. The first
            ' argument must equal this method's own name, because Invoke finds the SOAP action and
            ' namespaces through the attribute on the method of that name. Renaming one without
            ' the other breaks the call. The five values go out in the listed order, which must
            ' match the server's parameters.
            Dim results() As Object = Me.Invoke("fensavo_validate_batch_15_2_114", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type})
            ' The reply is text, not a flag. If results(0) is Nothing, the cast passes Nothing
            ' through, so callers comparing the text should allow for that.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_validate_batch_15_2_114(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation string as the blocking form, so both reach one server
            ' action. Pairing this Begin with Endfensavo_validate_batch would cast the String
            ' reply to Boolean: text such as "True" converts, other text throws
            ' InvalidCastException.
            Return Me.BeginInvoke("fensavo_validate_batch_15_2_114", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_validate_batch_15_2_114(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the matching Begin call has finished, and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unlike Endfensavo_validate_batch, which yields Boolean, this versioned operation
            ' returns the server's String reply without converting it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_validate_batch_15_2_114Async(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String)
            ' Forwards to the overload below with userState set to Nothing; all the setup lives
            ' there.
            Me.fensavo_validate_batch_15_2_114Async(company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_validate_batch_15_2_114Async(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String, ByVal userState As Object)
            ' This operation has its own delegate field. Completions of this call are therefore
            ' never routed to the fensavo_validate_batch handler, even when both run at once.
            If (Me.fensavo_validate_batch_15_2_114OperationCompleted Is Nothing) Then
                Me.fensavo_validate_batch_15_2_114OperationCompleted = AddressOf Me.Onfensavo_validate_batch_15_2_114OperationCompleted
            End If
            ' The operation string and argument array repeat those of the blocking form exactly.
            ' Changing the parameter order in only one place would send mismatched values to the
            ' server.
            Me.InvokeAsync("fensavo_validate_batch_15_2_114", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type}, Me.fensavo_validate_batch_15_2_114OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync hands to the stored delegate, and
        ''' passes it on as typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_validate_batch_15_2_114OperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached, so a result nobody listens for is simply
            ' dropped.
            If (Not (Me.fensavo_validate_batch_15_2_114CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array and read it only when a handler
                ' asks for the result.
                RaiseEvent fensavo_validate_batch_15_2_114Completed(Me, New fensavo_validate_batch_15_2_114CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_validate_batch_16_1_32", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_validate_batch_16_1_32(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String) As String
            ' Takes the same five arguments and also returns String, but uses its own action and
            ' operation string. Calling this method or fensavo_validate_batch_15_2_114 decides
            ' which server operation runs. A blocking call holds the thread until the reply
            ' arrives.
            Dim results() As Object = Me.Invoke("fensavo_validate_batch_16_1_32", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type})
            ' The first reply element is returned as String. If it is absent, the cast returns
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_validate_batch_16_1_32(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult must go to Endfensavo_validate_batch_16_1_32 and not to the End
            ' method of another operation, or the reply will be cast to the wrong type.
            Return Me.BeginInvoke("fensavo_validate_batch_16_1_32", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_validate_batch_16_1_32(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any SOAP fault or transport failure from the request started by the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_validate_batch_16_1_32Async(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String)
            ' Convenience overload: Nothing as userState, so this call cannot be cancelled
            ' individually through CancelAsync.
            Me.fensavo_validate_batch_16_1_32Async(company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_validate_batch_16_1_32Async(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate. Every call after the first
            ' reuses it.
            If (Me.fensavo_validate_batch_16_1_32OperationCompleted Is Nothing) Then
                Me.fensavo_validate_batch_16_1_32OperationCompleted = AddressOf Me.Onfensavo_validate_batch_16_1_32OperationCompleted
            End If
            ' A caller that runs several of these at once can pass distinct userState objects and
            ' match each Completed event back to its request.
            Me.InvokeAsync("fensavo_validate_batch_16_1_32", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type}, Me.fensavo_validate_batch_16_1_32OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the library callback to the typed fensavo_validate_batch_16_1_32Completed event.
        ''' </summary>
        Private Sub Onfensavo_validate_batch_16_1_32OperationCompleted(ByVal arg As Object)
            ' The handler check runs after the reply arrives. A handler attached after starting
            ' the call but before it finishes still receives the event.
            If (Not (Me.fensavo_validate_batch_16_1_32CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_validate_batch_16_1_32Completed(Me, New fensavo_validate_batch_16_1_32CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_order_materials_SF109", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_order_materials_SF109(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only company_id and company_key. The server's DataSet is deserialized from the
            ' reply and is fully built before this method returns.
            Dim results() As Object = Me.Invoke("fensavo_order_materials_SF109", New Object() {company_id, company_key})
            ' If results(0) is Nothing, the method returns Nothing, so callers should test the
            ' result before reading its Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_order_materials_SF109(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-value argument array as the blocking form. The reply is only available
            ' through Endfensavo_order_materials_SF109.
            Return Me.BeginInvoke("fensavo_order_materials_SF109", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_order_materials_SF109(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request begun by Beginfensavo_order_materials_SF109, then rethrows its
            ' failure or hands over the reply array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first reply element to DataSet. A reply of another type would make this
            ' cast throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_order_materials_SF109Async(ByVal company_id As String, ByVal company_key As String)
            ' Short form with no user state.
            Me.fensavo_order_materials_SF109Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_order_materials_SF109Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Uses the delegate field for this SF109 operation, separate from the one for SF110.
            If (Me.fensavo_order_materials_SF109OperationCompleted Is Nothing) Then
                Me.fensavo_order_materials_SF109OperationCompleted = AddressOf Me.Onfensavo_order_materials_SF109OperationCompleted
            End If
            ' Completion arrives later through Onfensavo_order_materials_SF109OperationCompleted.
            Me.InvokeAsync("fensavo_order_materials_SF109", New Object() {company_id, company_key}, Me.fensavo_order_materials_SF109OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in fensavo_order_materials_SF109CompletedEventArgs before
        ''' raising the event.
        ''' </summary>
        Private Sub Onfensavo_order_materials_SF109OperationCompleted(ByVal arg As Object)
            ' Skips all work when no subscriber exists.
            If (Not (Me.fensavo_order_materials_SF109CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_order_materials_SF109Completed(Me, New fensavo_order_materials_SF109CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_order_materials_SF110", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_order_materials_SF110(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This operation takes the same two arguments as fensavo_order_materials_SF109 but is
            ' a separate server operation with its own action.
            Dim results() As Object = Me.Invoke("fensavo_order_materials_SF110", New Object() {company_id, company_key})
            ' Returns Nothing when the first reply element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_order_materials_SF110(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation string differs from SF109 only in its suffix. A typo here would call a
            ' different operation or fail the lookup.
            Return Me.BeginInvoke("fensavo_order_materials_SF110", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_order_materials_SF110(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the SF110 request completes and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_order_materials_SF110Async(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_order_materials_SF110Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_order_materials_SF110Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate for this operation is created once per instance.
            If (Me.fensavo_order_materials_SF110OperationCompleted Is Nothing) Then
                Me.fensavo_order_materials_SF110OperationCompleted = AddressOf Me.Onfensavo_order_materials_SF110OperationCompleted
            End If
            ' Runs in the background. The result is reported through
            ' fensavo_order_materials_SF110Completed.
            Me.InvokeAsync("fensavo_order_materials_SF110", New Object() {company_id, company_key}, Me.fensavo_order_materials_SF110OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed SF110 completion event from the library callback.
        ''' </summary>
        Private Sub Onfensavo_order_materials_SF110OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the finished result is discarded.
            If (Not (Me.fensavo_order_materials_SF110CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_order_materials_SF110Completed(Me, New fensavo_order_materials_SF110CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_order_materials_SF110_15_2_162", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_order_materials_SF110_15_2_162(ByVal company_id As String, ByVal company_key As String, ByVal intType As Integer) As System.Data.DataSet
            ' intType is boxed into the object array as an Integer and sent as the third value. No
            ' range check happens in this method, so any Integer value, negative ones included,
            ' reaches the server unchanged.
            Dim results() As Object = Me.Invoke("fensavo_order_materials_SF110_15_2_162", New Object() {company_id, company_key, intType})
            ' Returns the deserialized DataSet, or Nothing if the first element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_order_materials_SF110_15_2_162(ByVal company_id As String, ByVal company_key As String, ByVal intType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries intType in the same position as the blocking form, so both send identical
            ' requests.
            Return Me.BeginInvoke("fensavo_order_materials_SF110_15_2_162", New Object() {company_id, company_key, intType}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_order_materials_SF110_15_2_162(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the request started by
            ' Beginfensavo_order_materials_SF110_15_2_162.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_order_materials_SF110_15_2_162Async(ByVal company_id As String, ByVal company_key As String, ByVal intType As Integer)
            ' intType is forwarded unchanged, and userState is Nothing.
            Me.fensavo_order_materials_SF110_15_2_162Async(company_id, company_key, intType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_order_materials_SF110_15_2_162Async(ByVal company_id As String, ByVal company_key As String, ByVal intType As Integer, ByVal userState As Object)
            ' Has its own delegate field, separate from plain SF110.
            If (Me.fensavo_order_materials_SF110_15_2_162OperationCompleted Is Nothing) Then
                Me.fensavo_order_materials_SF110_15_2_162OperationCompleted = AddressOf Me.Onfensavo_order_materials_SF110_15_2_162OperationCompleted
            End If
            ' The argument array must keep intType third to match the blocking form and the
            ' server's parameters.
            Me.InvokeAsync("fensavo_order_materials_SF110_15_2_162", New Object() {company_id, company_key, intType}, Me.fensavo_order_materials_SF110_15_2_162OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the library callback into the typed completion event for this operation.
        ''' </summary>
        Private Sub Onfensavo_order_materials_SF110_15_2_162OperationCompleted(ByVal arg As Object)
            ' The event is raised only when a subscriber exists.
            If (Not (Me.fensavo_order_materials_SF110_15_2_162CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_order_materials_SF110_15_2_162Completed(Me, New fensavo_order_materials_SF110_15_2_162CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_SF113_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_SF113_data(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
            ' strCard_no is the third value sent. An empty or Nothing card number goes to the
            ' server as given, because nothing here checks it.
            Dim results() As Object = Me.Invoke("fensavo_get_SF113_data", New Object() {company_id, company_key, strCard_no})
            ' Returns the DataSet from the first reply element, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_SF113_data(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the same request. The matching End call yields the DataSet.
            Return Me.BeginInvoke("fensavo_get_SF113_data", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_SF113_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request completes and surfaces any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF113_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_SF113_dataAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF113_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The completion delegate is built once, then reused.
            If (Me.fensavo_get_SF113_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF113_dataOperationCompleted = AddressOf Me.Onfensavo_get_SF113_dataOperationCompleted
            End If
            ' The reply is reported later through fensavo_get_SF113_dataCompleted.
            Me.InvokeAsync("fensavo_get_SF113_data", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_SF113_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event for fensavo_get_SF113_data.
        ''' </summary>
        Private Sub Onfensavo_get_SF113_dataOperationCompleted(ByVal arg As Object)
            ' The handler check avoids allocating event args when nobody listens.
            If (Not (Me.fensavo_get_SF113_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF113_dataCompleted(Me, New fensavo_get_SF113_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_number_of_IA_to_perform", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_number_of_IA_to_perform(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' The reply is a whole DataSet, not a number, so the caller has to read any count out
            ' of its tables. strMachine_id is the only value besides the company pair.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_IA_to_perform", New Object() {company_id, company_key, strMachine_id})
            ' Returns Nothing if the first reply element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_number_of_IA_to_perform(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument array as the blocking form.
            Return Me.BeginInvoke("fensavo_get_number_of_IA_to_perform", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_number_of_IA_to_perform(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the request begun by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_number_of_IA_to_performAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_number_of_IA_to_performAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_number_of_IA_to_performAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The delegate field for this operation is filled on its first Async call.
            If (Me.fensavo_get_number_of_IA_to_performOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_IA_to_performOperationCompleted = AddressOf Me.Onfensavo_get_number_of_IA_to_performOperationCompleted
            End If
            ' The result arrives later through fensavo_get_number_of_IA_to_performCompleted.
            Me.InvokeAsync("fensavo_get_number_of_IA_to_perform", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_number_of_IA_to_performOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library callback into the typed completion event.
        ''' </summary>
        Private Sub Onfensavo_get_number_of_IA_to_performOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists.
            If (Not (Me.fensavo_get_number_of_IA_to_performCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_number_of_IA_to_performCompleted(Me, New fensavo_get_number_of_IA_to_performCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_attention_get_symbol_8_color", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_attention_get_symbol_8_color(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As String
            ' Sends the machine id and returns the reply as a String. The method does not
            ' interpret the text.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_symbol_8_color", New Object() {company_id, company_key, strMachine_id})
            ' If the first reply element is Nothing, the method returns Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_attention_get_symbol_8_color(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must be paired with Endfensavo_attention_get_symbol_8_color so that the String cast
            ' matches the reply.
            Return Me.BeginInvoke("fensavo_attention_get_symbol_8_color", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_attention_get_symbol_8_color(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the call finishes and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_attention_get_symbol_8_colorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_attention_get_symbol_8_colorAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_attention_get_symbol_8_colorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.fensavo_attention_get_symbol_8_colorOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_symbol_8_colorOperationCompleted = AddressOf Me.Onfensavo_attention_get_symbol_8_colorOperationCompleted
            End If
            ' The reply is reported through fensavo_attention_get_symbol_8_colorCompleted.
            Me.InvokeAsync("fensavo_attention_get_symbol_8_color", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_attention_get_symbol_8_colorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event for this operation.
        ''' </summary>
        Private Sub Onfensavo_attention_get_symbol_8_colorOperationCompleted(ByVal arg As Object)
            ' Skips work when no subscriber is attached.
            If (Not (Me.fensavo_attention_get_symbol_8_colorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_attention_get_symbol_8_colorCompleted(Me, New fensavo_attention_get_symbol_8_colorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_original_planned_end_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_original_planned_end_date(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As String
            ' card_no comes before machine_id in the array, matching the server's parameter order.
            ' Swapping them sends each value in the other's place.
            Dim results() As Object = Me.Invoke("fensavo_get_original_planned_end_date", New Object() {company_id, company_key, card_no, machine_id})
            ' The result is returned as text, not as a Date. Any parsing, and its culture rules,
            ' is left to the caller, and a Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_original_planned_end_date(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as the blocking form: card_no, then machine_id.
            Return Me.BeginInvoke("fensavo_get_original_planned_end_date", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_original_planned_end_date(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure from the request begun by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_original_planned_end_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_original_planned_end_dateAsync(company_id, company_key, card_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_original_planned_end_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate field is filled on the first Async call and reused after that.
            If (Me.fensavo_get_original_planned_end_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_original_planned_end_dateOperationCompleted = AddressOf Me.Onfensavo_get_original_planned_end_dateOperationCompleted
            End If
            ' The reply arrives later through fensavo_get_original_planned_end_dateCompleted.
            Me.InvokeAsync("fensavo_get_original_planned_end_date", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_original_planned_end_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the library callback to the typed event.
        ''' </summary>
        Private Sub Onfensavo_get_original_planned_end_dateOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.fensavo_get_original_planned_end_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_original_planned_end_dateCompleted(Me, New fensavo_get_original_planned_end_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_check_wo_existing_card", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Servic"& _ 
            "e1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_check_wo_existing_card(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As Boolean
            ' Sends the same four values in the same order as
            ' fensavo_get_original_planned_end_date, but expects a Boolean reply.
            Dim results() As Object = Me.Invoke("fensavo_check_wo_existing_card", New Object() {company_id, company_key, card_no, machine_id})
            ' CType follows VB rules. A Nothing element would read as False, which callers cannot
            ' tell apart from a real False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_wo_existing_card(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must be paired with Endfensavo_check_wo_existing_card so that the Boolean cast
            ' matches the reply.
            Return Me.BeginInvoke("fensavo_check_wo_existing_card", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_wo_existing_card(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the request completes and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_wo_existing_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_check_wo_existing_cardAsync(company_id, company_key, card_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_wo_existing_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.fensavo_check_wo_existing_cardOperationCompleted Is Nothing) Then
                Me.fensavo_check_wo_existing_cardOperationCompleted = AddressOf Me.Onfensavo_check_wo_existing_cardOperationCompleted
            End If
            ' The result is reported later through fensavo_check_wo_existing_cardCompleted.
            Me.InvokeAsync("fensavo_check_wo_existing_card", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_check_wo_existing_cardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library callback into the typed completion event for this check.
        ''' </summary>
        Private Sub Onfensavo_check_wo_existing_cardOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and no event args are built, when no handler is attached.
            If (Not (Me.fensavo_check_wo_existing_cardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_wo_existing_cardCompleted(Me, New fensavo_check_wo_existing_cardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
