' Makes calls to a remote SOAP web service, each returning a System.Data.DataSet read from the
' reply body. An operation is offered as a blocking method over Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and two ...Async overloads that go through InvokeAsync and report
' back by raising a ...Completed event. The name string given to these base-class calls is what
' ties them together: the proxy resolves it to the synchronous method of that name and reads that
' method's SoapDocumentMethodAttribute and parameter list to build the request, so every object
' array must follow that parameter order. The event form keeps one lazily created callback field
' per operation, and a private On...OperationCompleted handler turns the framework's
' InvokeCompletedEventArgs into the operation's own args type. Every request here starts with
' company_id and company_key.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes a fensavo_get_internal_activity_action_list call. arg is
        ''' typed as Object because it comes through a SendOrPostCallback delegate.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_listOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent name is the hidden field Visual Basic creates behind the
            ' Completed event. This test skips building args when no handler is attached, and Not
            ' applies to the whole Is comparison.
            If (Not (Me.fensavo_get_internal_activity_action_listCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds;
                ' any other argument type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized reply values, Error the exception if the call
                ' failed, Cancelled whether CancelAsync stopped it, and UserState the token given
                ' when the call started. All four go into the operation's own args type.
                RaiseEvent fensavo_get_internal_activity_action_listCompleted(Me, New fensavo_get_internal_activity_action_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction is split across two literals joined with &amp; _, so the pieces must join
        ''' exactly; a stray space at the seam would change the action header. With Literal use and
        ''' Wrapped style, the body is one element named after the operation in RequestNamespace,
        ''' with one child per parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_by_" & _ 
            "machine_3_0_T", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_by_machine_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal machine_id As String, ByVal owner As String, ByVal show_types As String) As System.Data.DataSet
            ' Invoke blocks until the reply is read. The array follows the parameter list, so the
            ' body carries six children, with show_finished written as an XML boolean (True is
            ' sent as true). A fault returned by the server surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_by_machine_3_0_T", New Object() {company_id, company_key, show_finished, machine_id, owner, show_types})
            ' results has one entry per return or out value. This operation has only a return
            ' value, so index 0 is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns at once without waiting for the server. When callback is not Nothing, it runs
        ''' once the call completes, and asyncState is available to it through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_by_machine_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal machine_id As String, ByVal owner As String, ByVal show_types As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same name string and argument order as the synchronous method, so the
            ' request on the wire is identical to the blocking form.
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_by_machine_3_0_T", New Object() {company_id, company_key, show_finished, machine_id, owner, show_types}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must be the value returned by
        ''' Beginfensavo_get_internal_activity_action_list_by_machine_3_0_T. EndInvoke waits if the
        ''' reply has not arrived yet, and it throws here any fault that the Begin call deferred.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_by_machine_3_0_T(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke yields the same shape of object array as Invoke, which is why the DataSet
            ' is again taken from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState, so the Completed handler receives
        ''' Nothing in UserState and cannot tell two such calls apart by that token.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_by_machine_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal machine_id As String, ByVal owner As String, ByVal show_types As String)
            Me.fensavo_get_internal_activity_action_list_by_machine_3_0_TAsync(company_id, company_key, show_finished, machine_id, owner, show_types, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the event-based form. The reply arrives through
        ''' fensavo_get_internal_activity_action_list_by_machine_3_0_TCompleted, posted to the
        ''' synchronization context that was current when this call was made, so a handler started
        ''' from a UI thread runs on that thread. userState comes back in the event args and is the
        ''' value CancelAsync takes to cancel this call.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_by_machine_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal machine_id As String, ByVal owner As String, ByVal show_types As String, ByVal userState As Object)
            ' The SendOrPostCallback field is created on the first event-based call and reused
            ' afterwards, so later calls do not build a new delegate.
            If (Me.fensavo_get_internal_activity_action_list_by_machine_3_0_TOperationCompleted Is Nothing) Then
                ' Points the callback at the private handler below, which is the only place the
                ' Completed event is raised for this operation.
                Me.fensavo_get_internal_activity_action_list_by_machine_3_0_TOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_by_machine_3_0_TOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply, the failure or the cancellation is later
            ' delivered to the callback field together with userState.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_by_machine_3_0_T", New Object() {company_id, company_key, show_finished, machine_id, owner, show_types}, Me.fensavo_get_internal_activity_action_list_by_machine_3_0_TOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the by_machine_3_0_T call, following the same check-then-raise
        ''' pattern as the handler above.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_by_machine_3_0_TOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the finished call's result, including any error, is
            ' dropped without notice.
            If (Not (Me.fensavo_get_internal_activity_action_list_by_machine_3_0_TCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_action_list_by_machine_3_0_TCompleted(Me, New fensavo_get_internal_activity_action_list_by_machine_3_0_TCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-literal SOAPAction whose last segment carries the 3_0_B suffix. The server
        ''' distinguishes this operation from other list calls by that suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal object_id As String, ByVal strDefaultGroupBy As String) As System.Data.DataSet
            ' Eight arguments in declaration order, so strDefaultGroupBy becomes the last child
            ' element of the request.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_3_0_B", New Object() {company_id, company_key, machine_id, department, zone, category, object_id, strDefaultGroupBy})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' callback and asyncState are not sent to the service. The IAsyncResult holds them for the
        ''' caller's side only.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal object_id As String, ByVal strDefaultGroupBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke finds fensavo_get_internal_activity_action_list_3_0_B by this string, so
            ' the synchronous method must keep its name and attribute for the asynchronous path to
            ' work.
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_3_0_B", New Object() {company_id, company_key, machine_id, department, zone, category, object_id, strDefaultGroupBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once per IAsyncResult from Beginfensavo_get_internal_activity_action_list_3_0_B.
        ''' The DataSet is read from index 0 of the array that EndInvoke returns.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState. Only the nine-parameter overload actually starts the
        ''' call.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal object_id As String, ByVal strDefaultGroupBy As String)
            Me.fensavo_get_internal_activity_action_list_3_0_BAsync(company_id, company_key, machine_id, department, zone, category, object_id, strDefaultGroupBy, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a distinct userState per call lets the Completed handler and CancelAsync tell
        ''' concurrent 3_0_B calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal object_id As String, ByVal strDefaultGroupBy As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_action_list_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_3_0_BOperationCompleted
            End If
            ' One callback field serves every concurrent 3_0_B call, because the state that
            ' separates them travels in userState, not in the delegate.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_3_0_B", New Object() {company_id, company_key, machine_id, department, zone, category, object_id, strDefaultGroupBy}, Me.fensavo_get_internal_activity_action_list_3_0_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed 3_0_B args only when the Completed event has a subscriber.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_3_0_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_action_list_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_action_list_3_0_BCompleted(Me, New fensavo_get_internal_activity_action_list_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate operation from
        ''' fensavo_get_internal_activity_action_list_by_machine_3_0_T and takes a different set of
        ''' parameters. choice is sent as an integer element between company_key and object_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_by_" & _ 
            "machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal machine_id As String) As System.Data.DataSet
            ' Five arguments, with choice boxed as an Integer; for example, choice = 2 is written
            ' as the number 2 in its element.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_by_machine", New Object() {company_id, company_key, choice, object_id, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shares its name string with the synchronous by_machine method, so the request takes its
        ''' SOAPAction from that method's attribute, the one without the 3_0_T suffix.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_by_machine", New Object() {company_id, company_key, choice, object_id, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke finishes whichever call the given IAsyncResult belongs to, so passing one from
        ''' another Begin method would end that other call instead.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call with userState Nothing, so handlers see Nothing in UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal machine_id As String)
            Me.fensavo_get_internal_activity_action_list_by_machineAsync(company_id, company_key, choice, object_id, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and sends completion through the lazily built callback
        ''' field.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_action_list_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_by_machineOperationCompleted
            End If
            ' choice sits third in the array, matching its place in the declared parameter list.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_by_machine", New Object() {company_id, company_key, choice, object_id, machine_id}, Me.fensavo_get_internal_activity_action_list_by_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_internal_activity_action_list_by_machineCompleted on the context
        ''' InvokeAsync captured when the call began.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_by_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_action_list_by_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_action_list_by_machineCompleted(Me, New fensavo_get_internal_activity_action_list_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request for this operation holds only the two credential elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_schema_lines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_schema_lines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array, company_id then company_key. Swapping them would send each value
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_schema_lines", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the schema_lines call. Finish it with
        ''' Endfensavo_get_internal_activity_schema_lines to get the DataSet or the deferred error.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_schema_lines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_schema_lines", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 of the EndInvoke array carries the DataSet returned for schema lines.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_schema_lines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schema_linesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_schema_linesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call wires the callback field to the schema_lines handler, and later calls
        ''' reuse it.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schema_linesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_schema_linesOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_schema_linesOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_schema_linesOperationCompleted
            End If
            ' Same two-element array as the blocking call, so both forms send an identical
            ' request.
            Me.InvokeAsync("fensavo_get_internal_activity_schema_lines", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_schema_linesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework completion args into the schema_lines args type before raising
        ''' the event.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_schema_linesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_schema_linesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_schema_linesCompleted(Me, New fensavo_get_internal_activity_schema_linesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is its own operation on the service, not a variant of
        ''' fensavo_get_internal_activity_schema_lines. The only difference in the request is the
        ''' extra schema_id element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_schema_lines_sc" & _ 
            "hema_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_schema_lines_schema_id(ByVal company_id As String, ByVal company_key As String, ByVal schema_id As String) As System.Data.DataSet
            ' Three arguments, with schema_id placed after the two credential values, as in the
            ' parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_schema_lines_schema_id", New Object() {company_id, company_key, schema_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The callback receives the IAsyncResult that must later go to
        ''' Endfensavo_get_internal_activity_schema_lines_schema_id.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_schema_lines_schema_id(ByVal company_id As String, ByVal company_key As String, ByVal schema_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_schema_lines_schema_id", New Object() {company_id, company_key, schema_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the first slot of the array that EndInvoke returns.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_schema_lines_schema_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and schema_id through unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schema_lines_schema_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal schema_id As String)
            Me.fensavo_get_internal_activity_schema_lines_schema_idAsync(company_id, company_key, schema_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field for schema_id is separate from the schema_lines field, so each
        ''' operation raises only its own Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schema_lines_schema_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal schema_id As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_schema_lines_schema_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_schema_lines_schema_idOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_schema_lines_schema_idOperationCompleted
            End If
            ' The name string must match the synchronous method exactly, or the proxy cannot find
            ' the attribute used to build the request.
            Me.InvokeAsync("fensavo_get_internal_activity_schema_lines_schema_id", New Object() {company_id, company_key, schema_id}, Me.fensavo_get_internal_activity_schema_lines_schema_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the schema_id Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_schema_lines_schema_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_schema_lines_schema_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_schema_lines_schema_idCompleted(Me, New fensavo_get_internal_activity_schema_lines_schema_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction ends in schema_head. The request has the same two credential children as
        ''' schema_lines but goes to a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_schema_head", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_schema_head(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread for the whole round trip, so it should not be called from
            ' a UI thread that must stay responsive.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_schema_head", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The returned IAsyncResult can be waited on or polled before calling
        ''' the End method.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_schema_head(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_schema_head", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the call failed, the failure is raised here rather than in the Begin method.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_schema_head(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts schema_head with no state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schema_headAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_schema_headAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback delegate once and then hands it to InvokeAsync on every call.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schema_headAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_schema_headOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_schema_headOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_schema_headOperationCompleted
            End If
            ' userState travels with the call and comes back in the Completed args.
            Me.InvokeAsync("fensavo_get_internal_activity_schema_head", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_schema_headOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises fensavo_get_internal_activity_schema_headCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_schema_headOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_schema_headCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_schema_headCompleted(Me, New fensavo_get_internal_activity_schema_headCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_tools and fensavo_get_tools_3_0_C are separate operations with separate
        ''' SOAPAction values, even though both take only the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tools", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tools(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the credentials, and the reply's first value is cast to DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_tools", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of fensavo_get_tools, paired with Endfensavo_get_tools.
        ''' </summary>
        Public Function Beginfensavo_get_tools(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tools", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a fensavo_get_tools call and returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_get_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-parameter overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_toolsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_toolsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The tools callback field is created on first use, so an instance that never calls this
        ''' form never allocates it.
        ''' </summary>
        Public Overloads Sub fensavo_get_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_get_toolsOperationCompleted = AddressOf Me.Onfensavo_get_toolsOperationCompleted
            End If
            ' Same name string and arguments as the synchronous fensavo_get_tools.
            Me.InvokeAsync("fensavo_get_tools", New Object() {company_id, company_key}, Me.fensavo_get_toolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the fensavo_get_tools result to subscribers of fensavo_get_toolsCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_toolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_toolsCompleted(Me, New fensavo_get_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and the name string must both end in _3_0_C. Using the wrong one sends
        ''' the request to fensavo_get_tools instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tools_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tools_3_0_C(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string here selects the 3_0_C method's attribute; the argument array has
            ' the same shape as the one for fensavo_get_tools.
            Dim results() As Object = Me.Invoke("fensavo_get_tools_3_0_C", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The name string must end in _3_0_C for the request to use this method's SOAPAction.
        ''' </summary>
        Public Function Beginfensavo_get_tools_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tools_3_0_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of a 3_0_C call, taken from index 0.
        ''' </summary>
        Public Function Endfensavo_get_tools_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the 3_0_C call with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_tools_3_0_CAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tools_3_0_CAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, so 3_0_C completions never raise
        ''' fensavo_get_toolsCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_tools_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_tools_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_tools_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_tools_3_0_COperationCompleted
            End If
            ' The name string must end in _3_0_C here too, or the call would reach
            ' fensavo_get_tools.
            Me.InvokeAsync("fensavo_get_tools_3_0_C", New Object() {company_id, company_key}, Me.fensavo_get_tools_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_tools_3_0_CCompleted when it has a subscriber.
        ''' </summary>
        Private Sub Onfensavo_get_tools_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tools_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tools_3_0_CCompleted(Me, New fensavo_get_tools_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation, with its own SOAPAction ending in get_used_tools and only the
        ''' credentials as parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_used_tools", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_used_tools(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two credentials are the only inputs, so any narrowing of the returned rows
            ' happens on the server.
            Dim results() As Object = Me.Invoke("fensavo_get_used_tools", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of fensavo_get_used_tools. Keep the returned IAsyncResult for the End call.
        ''' </summary>
        Public Function Beginfensavo_get_used_tools(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_used_tools", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the used-tools reply is in, then returns the DataSet at index 0.
        ''' </summary>
        Public Function Endfensavo_get_used_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts fensavo_get_used_tools with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_used_toolsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_used_toolsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the used-tools callback and then starts the call.
        ''' </summary>
        Public Overloads Sub fensavo_get_used_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_used_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_get_used_toolsOperationCompleted = AddressOf Me.Onfensavo_get_used_toolsOperationCompleted
            End If
            ' The completion is posted back through the callback field together with userState.
            Me.InvokeAsync("fensavo_get_used_tools", New Object() {company_id, company_key}, Me.fensavo_get_used_toolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_used_toolsCompleted only if a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_used_toolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_used_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_used_toolsCompleted(Me, New fensavo_get_used_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction for the work-order variant of used tools. It is a distinct operation, even
        ''' though it takes the same two parameters as fensavo_get_used_tools.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_used_tools_from_object_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_used_tools_from_object_work_order(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string is the full operation name and must match this method's own name for
            ' the attribute lookup.
            Dim results() As Object = Me.Invoke("fensavo_get_used_tools_from_object_work_order", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the work-order used-tools call.
        ''' </summary>
        Public Function Beginfensavo_get_used_tools_from_object_work_order(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_used_tools_from_object_work_order", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the work-order call; any failure of the call is thrown here.
        ''' </summary>
        Public Function Endfensavo_get_used_tools_from_object_work_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as userState for the work-order call.
        ''' </summary>
        Public Overloads Sub fensavo_get_used_tools_from_object_work_orderAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_used_tools_from_object_work_orderAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the work-order callback once, then starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_used_tools_from_object_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_used_tools_from_object_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_used_tools_from_object_work_orderOperationCompleted = AddressOf Me.Onfensavo_get_used_tools_from_object_work_orderOperationCompleted
            End If
            ' Two-element credential array, as in the blocking form.
            Me.InvokeAsync("fensavo_get_used_tools_from_object_work_order", New Object() {company_id, company_key}, Me.fensavo_get_used_tools_from_object_work_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_used_tools_from_object_work_orderCompleted with the results, error,
        ''' cancel flag and state of the finished call.
        ''' </summary>
        Private Sub Onfensavo_get_used_tools_from_object_work_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_used_tools_from_object_work_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_used_tools_from_object_work_orderCompleted(Me, New fensavo_get_used_tools_from_object_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction for the tool-inserts operation, the only tools call in this group that takes
        ''' a tool_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_tool_inserts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' Three arguments, with tool_id last, so the request carries a tool_id element after
            ' the credentials.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_tool_inserts", New Object() {company_id, company_key, tool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' tool_id must stay third in the array to match fensavo_get_work_order_tool_inserts, whose
        ''' attribute and parameter list BeginInvoke looks up by this name string.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same name string and three-element array as the blocking call, so the
            ' synchronous method's attribute decides the SOAPAction.
            Return Me.BeginInvoke("fensavo_get_work_order_tool_inserts", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
