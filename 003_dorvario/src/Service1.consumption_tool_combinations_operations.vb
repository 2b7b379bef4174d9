' Client-side proxy calls for a SOAP web service's consumption-tool operations, each returning a
' DataSet. Each operation is exposed in several forms that share one operation name string and one
' argument array: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke,
' and an event-based Async overload that calls InvokeAsync and later raises a typed Completed
' event through a private On...OperationCompleted handler. Each Async form keeps its callback
' delegate in a per-operation field that is filled on first use. Every call sends company_id and
' company_key first, then the operation-specific arguments in the order the service declares them.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the group-list query without blocking and returns the IAsyncResult that the matching
    ''' End method must later receive; callback runs when the call finishes, whether it succeeded or
    ''' failed, and asyncState is handed back to it unchanged.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_group_list_searchable_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name must exactly match the name of a SOAP-attributed method on this
        ' class, because the protocol reads the action URI and namespaces from that method; only
        ' the two credentials are sent, in this order.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_group_list_searchable_3_0_A", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Call once for each Begin call, passing the IAsyncResult it returned; EndInvoke blocks until
    ''' the reply is in and rethrows any transport error or SOAP fault from the call.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_group_list_searchable_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' results holds the return value first, followed by any out parameters; none are declared
        ' here, so only index 0 is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A null response comes back as Nothing, while a return value of another type throws
        ' InvalidCastException here.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so the Completed event carries no state that could tell
    ''' overlapping calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_group_list_searchable_3_0_AAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_consumption_tool_group_list_searchable_3_0_AAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once; the DataSet arrives later through the matching Completed event instead of a
    ''' return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_group_list_searchable_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created only on the first call and kept in the field, so later calls
        ' reuse the same instance.
        If (Me.fensavo_get_consumption_tool_group_list_searchable_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_group_list_searchable_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_group_list_searchable_3_0_AOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so when one exists the
        ' callback and the Completed event run there, for example on a forms UI thread. userState
        ' identifies this call to the event handler and to CancelAsync.
        Me.InvokeAsync("fensavo_get_consumption_tool_group_list_searchable_3_0_A", New Object() {company_id, company_key}, Me.fensavo_get_consumption_tool_group_list_searchable_3_0_AOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when InvokeAsync finishes and turns the general completion data into the operation's
    ''' typed event.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_group_list_searchable_3_0_AOperationCompleted(ByVal arg As Object)
        ' VB gives each event a hidden backing field named after it with an Event suffix; testing
        ' it for Nothing skips building the args when no handler is attached.
        If (Not (Me.fensavo_get_consumption_tool_group_list_searchable_3_0_ACompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its callback an InvokeCompletedEventArgs, which holds the results
            ' array together with the error, cancellation flag and user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure or cancellation is carried in the args rather than thrown, so a handler
            ' must check Error and Cancelled before it reads the result.
            RaiseEvent fensavo_get_consumption_tool_group_list_searchable_3_0_ACompleted(Me, New fensavo_get_consumption_tool_group_list_searchable_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped binding: the request is a single element named after the operation
    ''' in the request namespace, with one child element per parameter, and the first string is sent
    ''' as the SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions(ByVal company_id As String, ByVal company_key As String, ByVal strExceptions As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the reply arrives or the protocol's Timeout runs
        ' out, and throws on a SOAP fault; strExceptions goes as the third part, after the
        ' credentials.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions", New Object() {company_id, company_key, strExceptions})
        ' Index 0 is the DataSet returned by the service; a null reply gives Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same three arguments as the blocking form, in the same order, plus the callback and the
    ''' state handed back to it.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions(ByVal company_id As String, ByVal company_key As String, ByVal strExceptions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string and the argument order must stay in step with the attributed synchronous
        ' method, or the request is built for the wrong operation.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions", New Object() {company_id, company_key, strExceptions}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call; any fault from the request is
    ''' thrown here, not in Begin.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Only the first slot is used because the operation has no out parameters.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strExceptions As String)
        Me.fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsAsync(company_id, company_key, strExceptions, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the call that takes an exception string; the result arrives through the
    ''' matching Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strExceptions As String, ByVal userState As Object)
        ' The delegate is cached so each call does not allocate a new one.
        If (Me.fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsOperationCompleted
        End If
        ' The array sent here must list its elements in the same order as in the blocking and
        ' Begin forms: {company_id, company_key, strExceptions}.
        Me.InvokeAsync("fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptions", New Object() {company_id, company_key, strExceptions}, Me.fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the InvokeAsync completion data into this operation's typed event args.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsOperationCompleted(ByVal arg As Object)
        ' No handler attached means the completion is dropped without building args.
        If (Not (Me.fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as they are; nothing is
            ' thrown on this path.
            RaiseEvent fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompleted(Me, New fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Action URI and namespaces for the combination lookup by machine and part; changing the URI
    ''' changes which service operation the server dispatches to.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_combination", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_combination(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String) As System.Data.DataSet
        ' Sends four strings in the order company_id, company_key, machine_id, part_no; the
        ' service binds them by element name in the wrapped request, which this array order must
        ' match.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_combination", New Object() {company_id, company_key, machine_id, part_no})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the four-argument combination lookup.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_combination(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same name and argument order as the blocking call, so both reach the same SOAP
        ' operation.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_combination", New Object() {company_id, company_key, machine_id, part_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the reply arrives and rethrows any fault; pass the IAsyncResult from the
    ''' matching Begin call only.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_combination(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_combinationAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String)
        Me.fensavo_get_consumption_tool_combinationAsync(company_id, company_key, machine_id, part_no, Nothing)
    End Sub

    ''' <summary>
    ''' The result is delivered through the Completed event, not returned.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_combinationAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_combinationOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_combinationOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_combinationOperationCompleted
        End If
        ' Each concurrent call needs its own userState so its completion and any CancelAsync can
        ' be matched to it.
        Me.InvokeAsync("fensavo_get_consumption_tool_combination", New Object() {company_id, company_key, machine_id, part_no}, Me.fensavo_get_consumption_tool_combinationOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Re-raises the completion as the typed combination event.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_combinationOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_combinationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call still raises the event, with Error set.
            RaiseEvent fensavo_get_consumption_tool_combinationCompleted(Me, New fensavo_get_consumption_tool_combinationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same machine and part lookup with an added op_number; its own action URI keeps it a separate
    ''' service operation from the four-argument one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_combination_2_6_G", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_combination_2_6_G(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As System.Data.DataSet
        ' op_number is boxed into the Object array and sent as an integer element; for example
        ' op_number 3 gives {company_id, company_key, machine_id, part_no, 3}, five elements at
        ' indexes 0 to 4.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_combination_2_6_G", New Object() {company_id, company_key, machine_id, part_no, op_number})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Integer op_number comes after part_no, as in the blocking form.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_combination_2_6_G(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumption_tool_combination_2_6_G", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Faults from the request surface here when the result is collected.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_combination_2_6_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_combination_2_6_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
        Me.fensavo_get_consumption_tool_combination_2_6_GAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the five-argument combination lookup.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_combination_2_6_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_combination_2_6_GOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_combination_2_6_GOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_combination_2_6_GOperationCompleted
        End If
        ' The delegate field set just above is passed as the completion callback.
        Me.InvokeAsync("fensavo_get_consumption_tool_combination_2_6_G", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_get_consumption_tool_combination_2_6_GOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the InvokeAsync completion into this operation's typed event.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_combination_2_6_GOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_combination_2_6_GCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded so the handler can tell failure from success.
            RaiseEvent fensavo_get_consumption_tool_combination_2_6_GCompleted(Me, New fensavo_get_consumption_tool_combination_2_6_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same parameters as the 2_6_G lookup; only the operation name and action URI
    ''' differ, so the two must not be swapped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_eTouch_get_consumption_tool_combination_3_0_A", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_eTouch_get_consumption_tool_combination_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As System.Data.DataSet
        ' Five elements, with the boxed op_number last.
        Dim results() As Object = Me.Invoke("fensavo_eTouch_get_consumption_tool_combination_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form; asyncState is returned to callback untouched.
    ''' </summary>
    Public Function Beginfensavo_eTouch_get_consumption_tool_combination_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_eTouch_get_consumption_tool_combination_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pair it only with an IAsyncResult from the matching Begin call.
    ''' </summary>
    Public Function Endfensavo_eTouch_get_consumption_tool_combination_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_eTouch_get_consumption_tool_combination_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
        Me.fensavo_eTouch_get_consumption_tool_combination_3_0_AAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
    End Sub

    ''' <summary>
    ''' The result comes through the matching Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_eTouch_get_consumption_tool_combination_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
        If (Me.fensavo_eTouch_get_consumption_tool_combination_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_eTouch_get_consumption_tool_combination_3_0_AOperationCompleted = AddressOf Me.Onfensavo_eTouch_get_consumption_tool_combination_3_0_AOperationCompleted
        End If
        ' InvokeAsync raises the completion on the captured synchronization context when there is
        ' one.
        Me.InvokeAsync("fensavo_eTouch_get_consumption_tool_combination_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_eTouch_get_consumption_tool_combination_3_0_AOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the completion data in this operation's typed args.
    ''' </summary>
    Private Sub Onfensavo_eTouch_get_consumption_tool_combination_3_0_AOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_eTouch_get_consumption_tool_combination_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are passed on unread; the handler reads the DataSet from the event args.
            RaiseEvent fensavo_eTouch_get_consumption_tool_combination_3_0_ACompleted(Me, New fensavo_eTouch_get_consumption_tool_combination_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Machine and part lookup, again with op_number; its parameter list matches the combination
    ''' lookups but it calls a distinct operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_machine_part", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_machine_part(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As System.Data.DataSet
        ' The five arguments are boxed in declaration order; op_number goes as an integer element.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_machine_part", New Object() {company_id, company_key, machine_id, part_no, op_number})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form with the same five arguments.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_machine_part(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumption_tool_machine_part", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the result and rethrows any fault from the request.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_machine_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_machine_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
        Me.fensavo_get_consumption_tool_machine_partAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form; returns before the service replies.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_machine_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_machine_partOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_machine_partOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_machine_partOperationCompleted
        End If
        ' Reuses the cached delegate on every call after the first.
        Me.InvokeAsync("fensavo_get_consumption_tool_machine_part", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_get_consumption_tool_machine_partOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Re-raises the completion as this operation's typed event.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_machine_partOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_machine_partCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A cancelled call still raises the event, with Cancelled set.
            RaiseEvent fensavo_get_consumption_tool_machine_partCompleted(Me, New fensavo_get_consumption_tool_machine_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same parameters as fensavo_get_consumption_tool_machine_part, sent to its own action URI.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_machine_part_3_0_A", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_machine_part_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As System.Data.DataSet
        ' Argument order must match the parameter order declared above.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_machine_part_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the same request.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_machine_part_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumption_tool_machine_part_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the reply is in; a fault is thrown here.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_machine_part_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_machine_part_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
        Me.fensavo_get_consumption_tool_machine_part_3_0_AAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
    End Sub

    ''' <summary>
    ''' The result is delivered through the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_machine_part_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_machine_part_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_machine_part_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_machine_part_3_0_AOperationCompleted
        End If
        ' The name string ties this call to the attributed method of the same name.
        Me.InvokeAsync("fensavo_get_consumption_tool_machine_part_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_get_consumption_tool_machine_part_3_0_AOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the completion data into the typed event args.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_machine_part_3_0_AOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_machine_part_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Nothing is thrown here; errors travel in the args.
            RaiseEvent fensavo_get_consumption_tool_machine_part_3_0_ACompleted(Me, New fensavo_get_consumption_tool_machine_part_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Looks up by a single tool_id after the credentials, three string parts in all.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_other", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_other(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
        ' The array is {company_id, company_key, tool_id}, in that order.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_other", New Object() {company_id, company_key, tool_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form; callback fires on success and on failure.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_other(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumption_tool_other", New Object() {company_id, company_key, tool_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any fault raised by the request.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_other(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_otherAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
        Me.fensavo_get_consumption_tool_otherAsync(company_id, company_key, tool_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the tool_id lookup.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_otherAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_otherOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_otherOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_otherOperationCompleted
        End If
        ' userState is returned in the event args, so the handler can match the reply to this
        ' call.
        Me.InvokeAsync("fensavo_get_consumption_tool_other", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_consumption_tool_otherOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed event for the tool_id lookup.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_otherOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_otherCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler must check Error before reading the DataSet.
            RaiseEvent fensavo_get_consumption_tool_otherCompleted(Me, New fensavo_get_consumption_tool_otherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Lookup by tool_group, sent as the third string part.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_in_group", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_in_group(ByVal company_id As String, ByVal company_key As String, ByVal tool_group As String) As System.Data.DataSet
        ' Three elements: the two credentials, then tool_group.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_in_group", New Object() {company_id, company_key, tool_group})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the group lookup.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_in_group(ByVal company_id As String, ByVal company_key As String, ByVal tool_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumption_tool_in_group", New Object() {company_id, company_key, tool_group}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pair it with the IAsyncResult from the matching Begin call only.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_in_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_in_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_group As String)
        Me.fensavo_get_consumption_tool_in_groupAsync(company_id, company_key, tool_group, Nothing)
    End Sub

    ''' <summary>
    ''' The result arrives through the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_in_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_group As String, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_in_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_in_groupOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_in_groupOperationCompleted
        End If
        ' Uses the cached delegate as the completion callback.
        Me.InvokeAsync("fensavo_get_consumption_tool_in_group", New Object() {company_id, company_key, tool_group}, Me.fensavo_get_consumption_tool_in_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the completion into the typed event for the group lookup.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_in_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_in_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged.
            RaiseEvent fensavo_get_consumption_tool_in_groupCompleted(Me, New fensavo_get_consumption_tool_in_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes machine_id, card_no and position, all as strings, so position is sent as text and not
    ''' as a number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.toolservice.example/ws/Service1/fensavo_get_consumption_tool_10_2_6", RequestNamespace:="http://www.toolservice.example/ws/Service1", ResponseNamespace:="http://www.toolservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumption_tool_10_2_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal position As String) As System.Data.DataSet
        ' Five string parts in the order company_id, company_key, machine_id, card_no, position.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_10_2_6", New Object() {company_id, company_key, machine_id, card_no, position})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form with the same five arguments.
    ''' </summary>
    Public Function Beginfensavo_get_consumption_tool_10_2_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal position As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumption_tool_10_2_6", New Object() {company_id, company_key, machine_id, card_no, position}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any fault from the request when the result is collected.
    ''' </summary>
    Public Function Endfensavo_get_consumption_tool_10_2_6(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_10_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal position As String)
        Me.fensavo_get_consumption_tool_10_2_6Async(company_id, company_key, machine_id, card_no, position, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form; returns before the reply.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumption_tool_10_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal position As String, ByVal userState As Object)
        If (Me.fensavo_get_consumption_tool_10_2_6OperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_10_2_6OperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_10_2_6OperationCompleted
        End If
        ' Each overlapping call should pass its own userState so its completion can be told apart.
        Me.InvokeAsync("fensavo_get_consumption_tool_10_2_6", New Object() {company_id, company_key, machine_id, card_no, position}, Me.fensavo_get_consumption_tool_10_2_6OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Re-raises the completion as the typed event for this lookup.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_10_2_6OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumption_tool_10_2_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises the event, with the matching flag or error
            ' set.
            RaiseEvent fensavo_get_consumption_tool_10_2_6Completed(Me, New fensavo_get_consumption_tool_10_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
