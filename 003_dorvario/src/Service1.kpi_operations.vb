' Exposes a set of remote SOAP operations as methods on a SoapHttpClientProtocol proxy, each one
' usually offered in three calling styles: a blocking call, a Begin/End pair, and event-based
' Async overloads backed by a private completion handler. Every operation packs its string
' arguments into an object array in parameter order and passes it to the base Invoke, BeginInvoke
' or InvokeAsync under the operation's name. The first element of the results is then cast to a
' DataSet. The only state shared across calls is one completion delegate field per operation,
' created on the first Async call and reused after that, plus one Completed event per operation.
' Each End method needs the IAsyncResult from its matching Begin call, and Async results arrive
' only through the Completed event, so handlers must be attached before the call is started.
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
        ''' Finishes a call to "fensavo_get_machine_priority_log" that was started through
        ''' BeginInvoke on this same proxy instance and returns its DataSet. If the response has not
        ''' arrived yet, EndInvoke blocks until it does, and any transport error or SOAP fault from
        ''' the call is thrown here to the caller.
        ''' </summary>
        Public Function Endfensavo_get_machine_priority_log(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the deserialized response values in order, and index 0 holds the
            ' operation's return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the server sent no DataSet, results(0) is Nothing and CType passes Nothing
            ' through, so callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so the Completed handler cannot use UserState to
        ''' tell apart several calls that are pending at the same time.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_priority_logAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_priority_logAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued. The outcome comes back later when
        ''' Onfensavo_get_machine_priority_logOperationCompleted raises
        ''' fensavo_get_machine_priority_logCompleted. Pass a distinct userState for each concurrent
        ''' call if the handler needs to match results to requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_priority_logAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field is Nothing only before the first asynchronous call, so the
            ' handler delegate is created once and reused by every later call instead of being
            ' allocated per request.
            If (Me.fensavo_get_machine_priority_logOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_priority_logOperationCompleted = AddressOf Me.Onfensavo_get_machine_priority_logOperationCompleted
            End If
            ' The base InvokeAsync records the synchronization context that is current at this
            ' point and later posts the completion delegate to it. userState travels with the
            ' request and returns unchanged in the event args.
            Me.InvokeAsync("fensavo_get_machine_priority_log", New Object() {company_id, company_key}, Me.fensavo_get_machine_priority_logOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class passes an InvokeCompletedEventArgs as arg, and the cast below depends on
        ''' that.
        ''' </summary>
        Private Sub Onfensavo_get_machine_priority_logOperationCompleted(ByVal arg As Object)
            ' fensavo_get_machine_priority_logCompletedEvent is the backing field that Visual
            ' Basic creates for the event. Testing it for Nothing skips the cast and the
            ' event-args allocation when no handler is attached.
            If (Not (Me.fensavo_get_machine_priority_logCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over as the raw array without being unwrapped here. A failure
                ' or a cancellation reaches the handler through Error and Cancelled, together with
                ' the caller's UserState.
                RaiseEvent fensavo_get_machine_priority_logCompleted(Me, New fensavo_get_machine_priority_logCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI becomes the SOAPAction header of each request. The Literal and Wrapped
        ''' settings make the body a single element named after the operation in the request
        ''' namespace, with one child element for each parameter, named after the parameters of this
        ''' method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_list", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives or the proxy's Timeout
            ' runs out. It finds this method's SOAP metadata by the name string, so renaming the
            ' method without changing the string breaks the call.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_list", New Object() {company_id, company_key})
            ' Index 0 of the results is the return value, and a Nothing result reaches the caller
            ' as a Nothing DataSet without any exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This returns immediately. The callback runs on whichever thread completes the request,
        ''' not on the caller's context. Endfensavo_get_KPI_list must then be called with the
        ''' returned IAsyncResult to obtain the DataSet or the error.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is positional: company_id goes to index 0 and company_key to index 1.
            ' These match the parameter order of fensavo_get_KPI_list, whose signature the
            ' serializer uses to name the request elements.
            Return Me.BeginInvoke("fensavo_get_KPI_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This needs the IAsyncResult from Beginfensavo_get_KPI_list. An error from the call
        ''' surfaces here and not in the callback.
        ''' </summary>
        Public Function Endfensavo_get_KPI_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This delegates with a Nothing userState. The result arrives only through
        ''' fensavo_get_KPI_listCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered through fensavo_get_KPI_listCompleted, on the context that was
        ''' current when this method was called.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The field is set only on first use, so every call to either Async overload of this
            ' operation shares one delegate to Onfensavo_get_KPI_listOperationCompleted.
            If (Me.fensavo_get_KPI_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_listOperationCompleted = AddressOf Me.Onfensavo_get_KPI_listOperationCompleted
            End If
            ' This string and array must stay in step with the ones in fensavo_get_KPI_list above.
            Me.InvokeAsync("fensavo_get_KPI_list", New Object() {company_id, company_key}, Me.fensavo_get_KPI_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no subscriber to fensavo_get_KPI_listCompleted, the outcome of the call is
        ''' discarded.
        ''' </summary>
        Private Sub Onfensavo_get_KPI_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_KPI_listCompletedEvent) Is Nothing) Then
                ' This cast needs the InvokeCompletedEventArgs that InvokeAsync delivers. Calling
                ' this handler directly with any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new event-args object is built for each completion, and Me is passed as
                ' sender, so one handler attached to several proxy instances can tell which proxy
                ' finished.
                RaiseEvent fensavo_get_KPI_listCompleted(Me, New fensavo_get_KPI_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses the same binding as fensavo_get_KPI_list. Only the operation name and action
        ''' URI differ, and both must stay in step with the Invoke string below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_list_2_6_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_list_2_6_C(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The request carries the same two values as fensavo_get_KPI_list. For example,
            ' fensavo_get_KPI_list_2_6_C("12", "abc") sends company_id 12 and company_key abc
            ' inside an element named fensavo_get_KPI_list_2_6_C, then returns results(0) as the
            ' DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_list_2_6_C", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This returns an IAsyncResult immediately. If callback is not Nothing, it runs once the
        ''' response is in and should pass that IAsyncResult to Endfensavo_get_KPI_list_2_6_C.
        ''' asyncState can be read back from the result's AsyncState property.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_list_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_list_2_6_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This needs the IAsyncResult from Beginfensavo_get_KPI_list_2_6_C on this proxy. It
        ''' blocks if the call is still running, and it rethrows any error the call met.
        ''' </summary>
        Public Function Endfensavo_get_KPI_list_2_6_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so the Completed event args carry Nothing in
        ''' UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_list_2_6_CAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_list_2_6_CAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The handler is raised through fensavo_get_KPI_list_2_6_CCompleted, so subscribe to it
        ''' before calling, or the result is lost.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_list_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created on the first call only and kept for all later asynchronous
            ' calls of this operation.
            If (Me.fensavo_get_KPI_list_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_list_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_KPI_list_2_6_COperationCompleted
            End If
            ' The operation name here must match the strings in the blocking and Begin methods of
            ' this operation and the method name that carries the SOAP attribute.
            Me.InvokeAsync("fensavo_get_KPI_list_2_6_C", New Object() {company_id, company_key}, Me.fensavo_get_KPI_list_2_6_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_list_2_6_COperationCompleted(ByVal arg As Object)
            ' With no handler attached, nothing further happens and the response is dropped.
            If (Not (Me.fensavo_get_KPI_list_2_6_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded as received. Handlers should check
                ' Error and Cancelled before using any result.
                RaiseEvent fensavo_get_KPI_list_2_6_CCompleted(Me, New fensavo_get_KPI_list_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same binding settings as the other operations in this class: a Literal, Wrapped
        ''' document request in the shared request and response namespaces, with only the action URI
        ''' naming this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_groups", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_groups(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string must match fensavo_get_KPI_groups exactly, or Invoke cannot find the
            ' call's metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_groups", New Object() {company_id, company_key})
            ' The response's first value is cast to a DataSet, and a Nothing value stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts fensavo_get_KPI_groups without blocking. The callback and asyncState are handed
        ''' to BeginInvoke as they are, and the call must be finished with
        ''' Endfensavo_get_KPI_groups.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_groups(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_groups", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call begun by Beginfensavo_get_KPI_groups if it is still running, then
        ''' returns its DataSet or throws its error.
        ''' </summary>
        Public Function Endfensavo_get_KPI_groups(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the three-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_groupsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_groupsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is raised through fensavo_get_KPI_groupsCompleted on the context that
        ''' InvokeAsync captures here, not returned to the caller.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_KPI_groupsOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_groupsOperationCompleted = AddressOf Me.Onfensavo_get_KPI_groupsOperationCompleted
            End If
            ' The positional array {company_id, company_key} must keep the same order as in
            ' fensavo_get_KPI_groups.
            Me.InvokeAsync("fensavo_get_KPI_groups", New Object() {company_id, company_key}, Me.fensavo_get_KPI_groupsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_groupsOperationCompleted(ByVal arg As Object)
            ' Skips the work when fensavo_get_KPI_groupsCompleted has no subscriber.
            If (Not (Me.fensavo_get_KPI_groupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the base results into fensavo_get_KPI_groupsCompletedEventArgs along with
                ' the error, cancel flag and caller state.
                RaiseEvent fensavo_get_KPI_groupsCompleted(Me, New fensavo_get_KPI_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI names the A-level operation. The B and C variants below have their own
        ''' URIs and are separate calls on the server side of the contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_A_level", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_A_level(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string must match fensavo_get_KPI_A_level. The B and C methods below are
            ' separate operations with their own strings.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_A_level", New Object() {company_id, company_key})
            ' Index 0 of the results is the return value, and it is cast to a DataSet with Nothing
            ' passing through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the A-level request and returns at once. The IAsyncResult handed back, or given
        ''' to the callback, is what Endfensavo_get_KPI_A_level needs.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_A_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_A_level", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the A-level call is done if needed, then returns its DataSet. A fault from
        ''' the server is thrown from here.
        ''' </summary>
        Public Function Endfensavo_get_KPI_A_level(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_A_levelAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_A_levelAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome is reported only through fensavo_get_KPI_A_levelCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_A_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is allocated once per proxy instance, on the first asynchronous A-level
            ' call.
            If (Me.fensavo_get_KPI_A_levelOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_A_levelOperationCompleted = AddressOf Me.Onfensavo_get_KPI_A_levelOperationCompleted
            End If
            ' The name and argument array must stay identical to those in fensavo_get_KPI_A_level
            ' and Beginfensavo_get_KPI_A_level.
            Me.InvokeAsync("fensavo_get_KPI_A_level", New Object() {company_id, company_key}, Me.fensavo_get_KPI_A_levelOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_A_levelOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field. The A-level args are built only when a handler
            ' exists.
            If (Not (Me.fensavo_get_KPI_A_levelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values copied from invokeArgs are the whole of what the handler learns
                ' about the call.
                RaiseEvent fensavo_get_KPI_A_levelCompleted(Me, New fensavo_get_KPI_A_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the A-level operation. Only the action URI differs, and it must stay in
        ''' step with the Invoke name below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_B_level", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_B_level(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks until the B-level response is in. The name string lets the base class
            ' find this method's attribute and parameter names.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_B_level", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the B-level request without blocking. Finish it with Endfensavo_get_KPI_B_level
        ''' using the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_B_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_B_level", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must be the one from Beginfensavo_get_KPI_B_level. Errors from the call
        ''' are thrown here.
        ''' </summary>
        Public Function Endfensavo_get_KPI_B_level(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_B_levelAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_B_levelAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives only through fensavo_get_KPI_B_levelCompleted, so attach a handler
        ''' first.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_B_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_KPI_B_levelOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_B_levelOperationCompleted = AddressOf Me.Onfensavo_get_KPI_B_levelOperationCompleted
            End If
            ' The argument order company_id, company_key matches the B-level method signature,
            ' which the serializer uses to name the elements.
            Me.InvokeAsync("fensavo_get_KPI_B_level", New Object() {company_id, company_key}, Me.fensavo_get_KPI_B_levelOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_B_levelOperationCompleted(ByVal arg As Object)
            ' No handler on fensavo_get_KPI_B_levelCompleted means the outcome is dropped.
            If (Not (Me.fensavo_get_KPI_B_levelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed raw, while Error and Cancelled tell the handler whether it
                ' holds a usable answer.
                RaiseEvent fensavo_get_KPI_B_levelCompleted(Me, New fensavo_get_KPI_B_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The C-level operation, with an action URI of its own and the shared namespaces and
        ''' binding style.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_C_level", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_C_level(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The C-level name string must match this method's name exactly, or Invoke cannot find
            ' the SOAP metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_C_level", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the C-level call. asyncState comes back on the IAsyncResult for
        ''' the callback to use.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_C_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_C_level", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the C-level DataSet, blocking first if the call has not finished yet.
        ''' </summary>
        Public Function Endfensavo_get_KPI_C_level(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_C_levelAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_C_levelAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delivery is through fensavo_get_KPI_C_levelCompleted, posted to the context that is
        ''' current when this method is called.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_C_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_KPI_C_levelOperationCompleted Is Nothing) Then
                ' Set on the first asynchronous C-level call and reused after that.
                Me.fensavo_get_KPI_C_levelOperationCompleted = AddressOf Me.Onfensavo_get_KPI_C_levelOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_KPI_C_level", New Object() {company_id, company_key}, Me.fensavo_get_KPI_C_levelOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_C_levelOperationCompleted(ByVal arg As Object)
            ' Builds event args only when the C-level Completed event has at least one handler.
            If (Not (Me.fensavo_get_KPI_C_levelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is passed as sender, and the caller's UserState is returned unchanged.
                RaiseEvent fensavo_get_KPI_C_levelCompleted(Me, New fensavo_get_KPI_C_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the stakeholder-level operation. The action URI and the Invoke name below
        ''' must be changed together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_stakeholder_level", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_stakeholder_level(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A blocking call that sends company_id and company_key as the two wrapped child
            ' elements of the request.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_stakeholder_level", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns an IAsyncResult at once. Pass it to Endfensavo_get_KPI_stakeholder_level to get
        ''' the DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_stakeholder_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_stakeholder_level", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the stakeholder-level call and throws any error it met.
        ''' </summary>
        Public Function Endfensavo_get_KPI_stakeholder_level(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_stakeholder_levelAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_stakeholder_levelAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is raised through fensavo_get_KPI_stakeholder_levelCompleted, not returned.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_stakeholder_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_KPI_stakeholder_levelOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_stakeholder_levelOperationCompleted = AddressOf Me.Onfensavo_get_KPI_stakeholder_levelOperationCompleted
            End If
            ' The name and positional array are the same as in the blocking and Begin methods of
            ' this operation.
            Me.InvokeAsync("fensavo_get_KPI_stakeholder_level", New Object() {company_id, company_key}, Me.fensavo_get_KPI_stakeholder_levelOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_stakeholder_levelOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_KPI_stakeholder_levelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base results, error, cancel flag and user state to the
                ' stakeholder-level event args.
                RaiseEvent fensavo_get_KPI_stakeholder_levelCompleted(Me, New fensavo_get_KPI_stakeholder_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The process-level operation, with the same Literal, Wrapped binding as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_process_level", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_process_level(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the process-level response arrives or the proxy's Timeout runs out.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_process_level", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the process-level call. The IAsyncResult ties this start to
        ''' Endfensavo_get_KPI_process_level.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_process_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_process_level", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the process-level DataSet, and a Nothing value passes through as Nothing.
        ''' </summary>
        Public Function Endfensavo_get_KPI_process_level(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_process_levelAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_process_levelAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Subscribe to fensavo_get_KPI_process_levelCompleted before calling, because that event
        ''' is the only route for the result.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_process_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_KPI_process_levelOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_process_levelOperationCompleted = AddressOf Me.Onfensavo_get_KPI_process_levelOperationCompleted
            End If
            ' The array order company_id, company_key must match fensavo_get_KPI_process_level.
            Me.InvokeAsync("fensavo_get_KPI_process_level", New Object() {company_id, company_key}, Me.fensavo_get_KPI_process_levelOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_process_levelOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_KPI_process_levelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is raised for each completion, carrying the raw Results and
                ' the caller's state.
                RaiseEvent fensavo_get_KPI_process_levelCompleted(Me, New fensavo_get_KPI_process_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the KPI types operation. Its action URI must stay in step with the Invoke
        ''' string below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_types", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends the two identifiers and blocks for the reply. results(0) is the returned
            ' DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_types", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Finish it with Endfensavo_get_KPI_types.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_types", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from Beginfensavo_get_KPI_types, and rethrows the call's error if
        ''' there was one.
        ''' </summary>
        Public Function Endfensavo_get_KPI_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_typesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_KPI_typesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through fensavo_get_KPI_typesCompleted on the context that is current at the
        ''' call.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_KPI_typesOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_typesOperationCompleted = AddressOf Me.Onfensavo_get_KPI_typesOperationCompleted
            End If
            ' The name must match fensavo_get_KPI_types exactly.
            Me.InvokeAsync("fensavo_get_KPI_types", New Object() {company_id, company_key}, Me.fensavo_get_KPI_typesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_typesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_KPI_typesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four base values into the types event args.
                RaiseEvent fensavo_get_KPI_typesCompleted(Me, New fensavo_get_KPI_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first operation here that takes a third argument. type_id becomes a third wrapped
        ''' child element after company_id and company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_dates", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_dates(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String) As System.Data.DataSet
            ' The array has three elements, and type_id goes at index 2, matching its place in the
            ' signature.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_dates", New Object() {company_id, company_key, type_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' type_id goes before callback and asyncState. Only the first three parameters are sent to
        ''' the server.
        ''' </summary>
        Public Function Beginfensavo_get_KPI_dates(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_KPI_dates", New Object() {company_id, company_key, type_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the dates DataSet for the call started by Beginfensavo_get_KPI_dates.
        ''' </summary>
        Public Function Endfensavo_get_KPI_dates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_KPI_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String)
            ' For example, fensavo_get_KPI_datesAsync("12", "abc", "5") calls the full overload
            ' with userState Nothing, which sends {"12", "abc", "5"} and puts "5" in the type_id
            ' element.
            Me.fensavo_get_KPI_datesAsync(company_id, company_key, type_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result comes back through fensavo_get_KPI_datesCompleted. userState lets the handler
        ''' match results when several dates calls are pending.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal userState As Object)
            ' The delegate is created once, on the first asynchronous dates call.
            If (Me.fensavo_get_KPI_datesOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_datesOperationCompleted = AddressOf Me.Onfensavo_get_KPI_datesOperationCompleted
            End If
            ' The three-element array must match the one in fensavo_get_KPI_dates, with type_id
            ' last.
            Me.InvokeAsync("fensavo_get_KPI_dates", New Object() {company_id, company_key, type_id}, Me.fensavo_get_KPI_datesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_datesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_KPI_datesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The dates event args get the raw Results, Error, Cancelled and UserState.
                RaiseEvent fensavo_get_KPI_datesCompleted(Me, New fensavo_get_KPI_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is like fensavo_get_KPI_dates, but the third argument is a group_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_group_dates", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_group_dates(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String) As System.Data.DataSet
            ' group_id goes at index 2. For example, ("12", "abc", "9") sends group_id 9 as the
            ' third wrapped element of the request.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_group_dates", New Object() {company_id, company_key, group_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_KPI_group_dates(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A non-blocking start with the same three values. callback and asyncState stay on the
            ' client.
            Return Me.BeginInvoke("fensavo_get_KPI_group_dates", New Object() {company_id, company_key, group_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_KPI_group_dates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks until the group dates response is in and throws if the call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_KPI_group_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String)
            ' Forwards with a Nothing userState, so UserState is Nothing in the Completed args.
            Me.fensavo_get_KPI_group_datesAsync(company_id, company_key, group_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered only through fensavo_get_KPI_group_datesCompleted, so attach the
        ''' handler first.
        ''' </summary>
        Public Overloads Sub fensavo_get_KPI_group_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal userState As Object)
            ' Filled on the first call and reused by both Async overloads of this operation.
            If (Me.fensavo_get_KPI_group_datesOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_group_datesOperationCompleted = AddressOf Me.Onfensavo_get_KPI_group_datesOperationCompleted
            End If
            ' The three-element array must match the one in fensavo_get_KPI_group_dates, with
            ' group_id last.
            Me.InvokeAsync("fensavo_get_KPI_group_dates", New Object() {company_id, company_key, group_id}, Me.fensavo_get_KPI_group_datesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_KPI_group_datesOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to fensavo_get_KPI_group_datesCompleted, the response is
            ' dropped without any further work.
            If (Not (Me.fensavo_get_KPI_group_datesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the group dates event args from the base completion values. Error and
                ' Cancelled tell the handler whether Results can be used.
                RaiseEvent fensavo_get_KPI_group_datesCompleted(Me, New fensavo_get_KPI_group_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
