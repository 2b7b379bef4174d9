' Calls a remote SOAP service to look up stop reasons, stop reason groups and stop reason
' categories, and returns each answer as a System.Data.DataSet built from the response. Every
' operation but the last can be called in three ways that share one wire contract: a blocking call
' through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based Async
' overload pair. The Async pair creates a per-operation completion callback field the first time
' it is used, and that callback raises the operation's Completed event. Each path names its
' operation with a string, and the base class uses that string to find the attributed method on
' this class, so the string must stay identical to the blocking method's name. Arguments travel in
' an object array whose order must match that method's parameter order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. It is built from two literals joined
        ''' with &amp;, so a stray space or a lost character at the break changes which operation
        ''' the server runs. Literal use with Wrapped style puts the arguments inside one element
        ''' named after the operation, in the request namespace. Each child element takes the name
        ''' of its VB parameter, so renaming company_id or any other parameter changes the XML the
        ''' server receives, even though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_translated_view_" & _ 
            "order_stat_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_list_translated_view_order_stat_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives or the inherited Timeout
            ' runs out. It finds this method by the string name to read the attribute above. The
            ' array is matched to the declared parameters by position, so swapping user_language
            ' and system_language here would send each value under the other element's name
            ' without any compile error.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_translated_view_order_stat_3_0_C", New Object() {company_id, company_key, user_language, system_language})
            ' Index 0 holds the return value, and with no ByRef parameters the array has just that
            ' one entry. CType passes a Nothing result through as Nothing, so callers must check
            ' for it, and a result that is not a DataSet raises InvalidCastException. A SOAP fault
            ' from the server never reaches this line, because Invoke throws SoapException first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_list_translated_view_order_stat_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the same request without blocking and returns the IAsyncResult
            ' that the matching End method needs. The callback runs when the response is ready,
            ' possibly on a thread other than the caller's. asyncState comes back through
            ' IAsyncResult.AsyncState, so one callback can tell calls apart.
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_translated_view_order_stat_3_0_C", New Object() {company_id, company_key, user_language, system_language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_list_translated_view_order_stat_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and then rethrows any failure from it,
            ' such as a WebException for transport errors or a SoapException for a fault. On the
            ' Begin/End path, exceptions therefore surface here and not in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index and cast as the blocking method, so both paths give the same
            ' DataSet, or Nothing, for the same response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String)
            ' Shorter overload that passes Nothing as userState. Calls made this way cannot be
            ' told apart in the Completed handler, and CancelAsync cannot single them out, because
            ' it uses the user state as its key.
            Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CAsync(company_id, company_key, user_language, system_language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and reused by every later
            ' call on this proxy instance. A proxy that only uses the blocking or Begin/End forms
            ' never allocates it.
            If (Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_translated_view_order_stat_3_0_COperationCompleted
            End If
            ' InvokeAsync returns at once and captures the current synchronization context, so in
            ' a UI application the completion handler runs back on the calling UI thread. Starting
            ' a call while another call with the same non-Nothing userState is still pending
            ' raises ArgumentException, so pass a distinct object for each concurrent call.
            Me.InvokeAsync("fensavo_get_stop_reason_list_translated_view_order_stat_3_0_C", New Object() {company_id, company_key, user_language, system_language}, Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Target of the completion delegate. The base class passes it an InvokeCompletedEventArgs
        ''' typed as Object, because the callback signature takes a single Object.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_list_translated_view_order_stat_3_0_COperationCompleted(ByVal arg As Object)
            ' The field ending in Event is the backing delegate Visual Basic keeps for the
            ' Completed event. When it is Nothing no handler is attached, and the check skips
            ' building event arguments for a result nobody will read.
            If (Not (Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class handing this callback the
                ' InvokeCompletedEventArgs it built for the InvokeAsync call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific arguments. When Error is set or Cancelled is True the results
                ' are not usable, so handlers should test those two before reading the DataSet.
                RaiseEvent fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompleted(Me, New fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Second translated-view operation, with the same four string parameters as the _C one
        ''' above; only its name and action URI differ. Because the signatures match, putting the
        ''' other suffix into any of this group's four name strings still compiles and quietly calls
        ''' the other operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_translated_view_" & _ 
            "order_stat_3_0_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_list_translated_view_order_stat_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String) As System.Data.DataSet
            ' Same positional array as the _C call: company_id, company_key, user_language,
            ' system_language, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_translated_view_order_stat_3_0_D", New Object() {company_id, company_key, user_language, system_language})
            ' As in the _C path, a response without a DataSet yields Nothing rather than an
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_list_translated_view_order_stat_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is only carried through to IAsyncResult.AsyncState and is never sent to
            ' the server.
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_translated_view_order_stat_3_0_D", New Object() {company_id, company_key, user_language, system_language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_list_translated_view_order_stat_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult returned by the _D Begin method. Any exception raised
            ' during the call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String)
            ' Forwards to the userState overload with Nothing.
            Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DAsync(company_id, company_key, user_language, system_language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal userState As Object)
            ' The _D operation has its own completion field, so the _C and _D event paths never
            ' share a delegate.
            If (Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_translated_view_order_stat_3_0_DOperationCompleted
            End If
            ' Completion of this call raises only the _D Completed event, never the _C one, even
            ' though the two payloads have the same shape.
            Me.InvokeAsync("fensavo_get_stop_reason_list_translated_view_order_stat_3_0_D", New Object() {company_id, company_key, user_language, system_language}, Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_list_translated_view_order_stat_3_0_DOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState given to the Async overload comes back here as UserState, which is
                ' how a handler ties this result to its request.
                RaiseEvent fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompleted(Me, New fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation that takes only the company pair, so the request wrapper holds two child
        ''' elements. Its action URI is one unbroken literal, unlike the translated-view operations
        ''' above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_stop_reason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_stop_reason_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array, company_id then company_key. The order must follow the declared
            ' parameters because Invoke pairs them by position.
            Dim results() As Object = Me.Invoke("fensavo_get_all_stop_reason_list", New Object() {company_id, company_key})
            ' A response without a DataSet yields Nothing here instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_all_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The base class keeps callback and asyncState; they are not in the object array, so
            ' the request carries just the two company values.
            Return Me.BeginInvoke("fensavo_get_all_stop_reason_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_stop_reason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call finishes if the response has not arrived yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience overload whose Nothing userState reaches the Completed handler as
            ' UserState Nothing.
            Me.fensavo_get_all_stop_reason_listAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_all_stop_reason_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_stop_reason_listOperationCompleted = AddressOf Me.Onfensavo_get_all_stop_reason_listOperationCompleted
            End If
            ' The result travels back through the delegate set just above. If the call is
            ' cancelled through CancelAsync with the same userState, Cancelled is True in the
            ' event arguments.
            Me.InvokeAsync("fensavo_get_all_stop_reason_list", New Object() {company_id, company_key}, Me.fensavo_get_all_stop_reason_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_all_stop_reason_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_all_stop_reason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the Completed event for this two-parameter operation only.
                RaiseEvent fensavo_get_all_stop_reason_listCompleted(Me, New fensavo_get_all_stop_reason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-parameter shape as the plain list operation. Only the operation name differs,
        ''' and with it the action URI and the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_stop_reason_list_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_stop_reason_list_3_0_S(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array in the same order as the plain list call.
            Dim results() As Object = Me.Invoke("fensavo_get_all_stop_reason_list_3_0_S", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_all_stop_reason_list_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request body for this Begin form is built from the same two values as the
            ' blocking form, so both reach the same server operation.
            Return Me.BeginInvoke("fensavo_get_all_stop_reason_list_3_0_S", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_stop_reason_list_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Failures from the call are rethrown here instead of in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_list_3_0_SAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_all_stop_reason_list_3_0_SAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_list_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Each operation keeps its own completion field, so a completion never lands in
            ' another operation's handler.
            If (Me.fensavo_get_all_stop_reason_list_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_stop_reason_list_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_all_stop_reason_list_3_0_SOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_all_stop_reason_list_3_0_S", New Object() {company_id, company_key}, Me.fensavo_get_all_stop_reason_list_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_all_stop_reason_list_3_0_SOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped without building event arguments.
            If (Not (Me.fensavo_get_all_stop_reason_list_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_stop_reason_list_3_0_SCompleted(Me, New fensavo_get_all_stop_reason_list_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter list operation with the suffix _3_0_C. Its name differs from the
        ''' translated-view _C operation only in the middle part, so check the whole string when
        ''' editing either one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_stop_reason_list_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_stop_reason_list_3_0_C(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent, unlike the four-value translated-view _C
            ' call.
            Dim results() As Object = Me.Invoke("fensavo_get_all_stop_reason_list_3_0_C", New Object() {company_id, company_key})
            ' Nothing is returned when the response holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_all_stop_reason_list_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately, and the matching End method must later collect the outcome.
            Return Me.BeginInvoke("fensavo_get_all_stop_reason_list_3_0_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_stop_reason_list_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any transport error or SOAP fault raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_list_3_0_CAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_all_stop_reason_list_3_0_CAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_list_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily bound, like the other operations' completion fields.
            If (Me.fensavo_get_all_stop_reason_list_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_all_stop_reason_list_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_all_stop_reason_list_3_0_COperationCompleted
            End If
            ' Completion posts back to the synchronization context captured at this call.
            Me.InvokeAsync("fensavo_get_all_stop_reason_list_3_0_C", New Object() {company_id, company_key}, Me.fensavo_get_all_stop_reason_list_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_all_stop_reason_list_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_all_stop_reason_list_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before using the result.
                RaiseEvent fensavo_get_all_stop_reason_list_3_0_CCompleted(Me, New fensavo_get_all_stop_reason_list_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First list operation here that adds machine_id. Its wrapper therefore holds three child
        ''' elements, named company_id, company_key and machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_stop_reason_list_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_stop_reason_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three-element array. machine_id must stay last to match the declared parameter
            ' order.
            Dim results() As Object = Me.Invoke("fensavo_get_all_stop_reason_list_3_0_N", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_all_stop_reason_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' machine_id comes before callback and asyncState in the Begin signature, and only the
            ' first three values go into the array sent to the server.
            Return Me.BeginInvoke("fensavo_get_all_stop_reason_list_3_0_N", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_stop_reason_list_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Exceptions from the three-argument call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with userState Nothing, keeping machine_id in third place.
            Me.fensavo_get_all_stop_reason_list_3_0_NAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_all_stop_reason_list_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_stop_reason_list_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_all_stop_reason_list_3_0_NOperationCompleted
            End If
            ' The same three values in the same order as the blocking call, so both forms send the
            ' same request.
            Me.InvokeAsync("fensavo_get_all_stop_reason_list_3_0_N", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_all_stop_reason_list_3_0_NOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_all_stop_reason_list_3_0_NOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_all_stop_reason_list_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises only the _3_0_N Completed event.
                RaiseEvent fensavo_get_all_stop_reason_list_3_0_NCompleted(Me, New fensavo_get_all_stop_reason_list_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Group lookup that takes only the company pair; its action URI and wrapper element use
        ''' the operation name with no suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_group_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_group_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array, company_id then company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_group_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_group_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the group lookup without blocking; the matching End method collects the
            ' outcome.
            Return Me.BeginInvoke("fensavo_get_stop_reason_group_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_group_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed, then rethrows any failure from the group lookup.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_stop_reason_group_listAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_group_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_group_listOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_group_listOperationCompleted
            End If
            ' Completion for the group lookup goes through its own field and handler.
            Me.InvokeAsync("fensavo_get_stop_reason_group_list", New Object() {company_id, company_key}, Me.fensavo_get_stop_reason_group_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_group_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_group_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four completion values into the group-specific event arguments.
                RaiseEvent fensavo_get_stop_reason_group_listCompleted(Me, New fensavo_get_stop_reason_group_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Group lookup that also takes machine_id; its name differs from the plain group lookup
        ''' only by the _3_0 suffix, and the wrapper gains a third element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_group_list_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_group_list_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three-element array; the position of machine_id must match its place in the
            ' parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_group_list_3_0", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_group_list_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the three lookup values go into the array; callback and asyncState stay on the
            ' client.
            Return Me.BeginInvoke("fensavo_get_stop_reason_group_list_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_group_list_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_list_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_stop_reason_group_list_3_0Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_list_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_group_list_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_group_list_3_0OperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_group_list_3_0OperationCompleted
            End If
            ' The three values are passed in the same order here as in the blocking and Begin
            ' forms.
            Me.InvokeAsync("fensavo_get_stop_reason_group_list_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_reason_group_list_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_group_list_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_group_list_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event for the three-parameter group lookup.
                RaiseEvent fensavo_get_stop_reason_group_list_3_0Completed(Me, New fensavo_get_stop_reason_group_list_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another three-parameter group lookup, with the same argument list as the _3_0 one; only
        ''' the operation name tells the two apart on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_group_list_searchable", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_group_list_searchable(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' company_id, company_key and machine_id go in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_group_list_searchable", New Object() {company_id, company_key, machine_id})
            ' A missing DataSet in the response gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_group_list_searchable(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values as the blocking call, plus the client-side callback and state.
            Return Me.BeginInvoke("fensavo_get_stop_reason_group_list_searchable", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_group_list_searchable(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_list_searchableAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_stop_reason_group_list_searchableAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_list_searchableAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_group_list_searchableOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_group_list_searchableOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_group_list_searchableOperationCompleted
            End If
            ' Completion goes to this operation's own handler field.
            Me.InvokeAsync("fensavo_get_stop_reason_group_list_searchable", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_reason_group_list_searchableOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_group_list_searchableOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_group_list_searchableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the userState passed to the Async overload as UserState.
                RaiseEvent fensavo_get_stop_reason_group_list_searchableCompleted(Me, New fensavo_get_stop_reason_group_list_searchableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter group lookup with the _3_0_C suffix. It takes no machine_id, unlike the
        ''' _3_0 lookup whose name it extends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_group_list_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_group_list_3_0_C(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array, company_id then company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_group_list_3_0_C", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_group_list_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the two company values are sent.
            Return Me.BeginInvoke("fensavo_get_stop_reason_group_list_3_0_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_group_list_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Failures from the call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_list_3_0_CAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_stop_reason_group_list_3_0_CAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_group_list_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_group_list_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_group_list_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_group_list_3_0_COperationCompleted
            End If
            ' Completion posts back to the synchronization context captured at this call.
            Me.InvokeAsync("fensavo_get_stop_reason_group_list_3_0_C", New Object() {company_id, company_key}, Me.fensavo_get_stop_reason_group_list_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_group_list_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_group_list_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the _3_0_C group event, not the list _3_0_C one.
                RaiseEvent fensavo_get_stop_reason_group_list_3_0_CCompleted(Me, New fensavo_get_stop_reason_group_list_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Category lookup taking the company pair; only a blocking form is defined for it in this
        ''' class body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_category_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_category_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the response arrives or the timeout runs out; a SOAP fault surfaces as
            ' SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_category_list", New Object() {company_id, company_key})
            ' Index 0 is the single return value; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
