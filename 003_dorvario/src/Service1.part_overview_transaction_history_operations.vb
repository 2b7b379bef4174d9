' Sends SOAP requests to a remote web service for part details, part overviews, part descriptions,
' a department list, and daily and weekly transaction history. Each request is a wrapped
' document-literal call, and every request and response element sits in one shared namespace. Most
' operations offer three ways to call them. A blocking method uses Invoke and casts the first
' result. A Begin/End pair runs over BeginInvoke and EndInvoke for IAsyncResult callers. A pair of
' Async overloads uses InvokeAsync and reports back through an event, via a completion delegate
' cached in a per-operation field. The base class finds each call's SOAP metadata by matching the
' operation-name string to the method that carries SoapDocumentMethodAttribute, so that name and
' the argument order must agree across all entry points.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Convenience overload without a userState. It forwards all seventeen filter arguments
    ''' unchanged and passes Nothing, so the completion event reports a UserState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        Me.fensavo_get_part_info_3_0_RAsync(company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_part_info_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' The completion delegate is created only on the first asynchronous call on this instance.
        ' Every later call reuses the delegate held in the field instead of allocating a new one.
        If (Me.fensavo_get_part_info_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_ROperationCompleted
        End If
        ' Argument positions must follow the parameter order of the operation's declared method:
        ' company_id goes in slot 0 and setup_type_to in slot 16, seventeen slots in all. Swapping
        ' two strings of the same type, such as part_no_from and part_no_to, would still compile,
        ' but each value would be sent under the other's element. The userState travels unchanged
        ' to the completion event and is also the key that CancelAsync uses to find this call.
        Me.InvokeAsync("fensavo_get_part_info_3_0_R", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_3_0_ROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once when the InvokeAsync call ends, whether it succeeded, failed or was cancelled. The
    ''' base class posts it through the synchronization context captured when the call started, so a
    ''' call begun on a UI thread completes on that thread.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_ROperationCompleted(ByVal arg As Object)
        ' VB exposes the hidden backing delegate of an event named X as XEvent. Testing that field
        ' for Nothing skips building event args when no handler is attached.
        If (Not (Me.fensavo_get_part_info_3_0_RCompletedEvent) Is Nothing) Then
            ' This cast holds because InvokeAsync always passes its callback an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args as they
            ' arrived. A handler should check Error and Cancelled before it relies on the returned
            ' data.
            RaiseEvent fensavo_get_part_info_3_0_RCompleted(Me, New fensavo_get_part_info_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base class reads the SOAP action, the request and response namespaces, and the wrapped
    ''' literal style from this attribute. It does so whenever Invoke, BeginInvoke or InvokeAsync is
    ''' given the operation name fensavo_get_part_info_part_2_3_0_M, so renaming the method alone
    ''' would break all three paths.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_part_info_part_2_3_0_M", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_part_2_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the response arrives. It throws on a SOAP fault
        ' or a transport error, so the method either returns a deserialized DataSet or raises.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_part_2_3_0_M", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' A wrapped response with no ByRef parameters yields a one-element array holding the
        ' return value at index 0. If the service returns a nil DataSet, the cast passes Nothing
        ' through to the caller.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback, if one is given, fires when the
    ''' response is ready, and asyncState comes back as the AsyncState of the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_part_2_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seventeen arguments are packed in the same slot order as in the blocking call, from
        ' company_id at 0 to setup_type_to at 16.
        Return Me.BeginInvoke("fensavo_get_part_info_part_2_3_0_M", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' asyncResult must come from Beginfensavo_get_part_info_part_2_3_0_M on this instance.
    ''' EndInvoke waits if the call has not finished and rethrows any fault or transport error from
    ''' it.
    ''' </summary>
    Public Function Endfensavo_get_part_info_part_2_3_0_M(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is taken from index 0 exactly as in the blocking method, because EndInvoke
        ' returns the same results layout that Invoke does.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without a userState. The completion event for this call reports UserState as
    ''' Nothing, so a handler cannot tell it apart from other such calls by token.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_part_2_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        Me.fensavo_get_part_info_part_2_3_0_MAsync(company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_part_info_part_2_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' The OperationCompleted field is filled lazily, so the first call on an instance pays for
        ' creating the delegate and later calls share it.
        If (Me.fensavo_get_part_info_part_2_3_0_MOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_part_2_3_0_MOperationCompleted = AddressOf Me.Onfensavo_get_part_info_part_2_3_0_MOperationCompleted
        End If
        ' The argument array duplicates the one in the blocking method. Adding or reordering a
        ' parameter means editing the blocking call, BeginInvoke, and this call in step.
        Me.InvokeAsync("fensavo_get_part_info_part_2_3_0_M", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_part_2_3_0_MOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises fensavo_get_part_info_part_2_3_0_MCompleted only when a handler is attached. The
    ''' event args carry the Error and Cancelled state of the call.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_part_2_3_0_MOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is attached to the event's hidden backing field.
        If (Not (Me.fensavo_get_part_info_part_2_3_0_MCompletedEvent) Is Nothing) Then
            ' The completion callback always receives InvokeCompletedEventArgs, so the cast does
            ' not fail.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed as the whole array, and UserState is the token given to the Async
            ' overload, so a handler can match the result to the request that started it.
            RaiseEvent fensavo_get_part_info_part_2_3_0_MCompleted(Me, New fensavo_get_part_info_part_2_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the SOAP action and the wrapped literal style for every entry point named
    ''' fensavo_get_part_overview. The request element carries company_id, company_key and part_no
    ''' in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_part_overview", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_overview(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
        ' Blocks until the service replies. A fault comes back as an exception rather than as an
        ' empty DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_part_overview", New Object() {company_id, company_key, part_no})
        ' Index 0 of the results array holds the return value, and the cast yields Nothing if the
        ' service sends a nil DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_part_overview(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match the parameter order of fensavo_get_part_overview, since
        ' both calls share its SOAP metadata.
        Return Me.BeginInvoke("fensavo_get_part_overview", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke on an IAsyncResult that did not come from Beginfensavo_get_part_overview on this
    ''' instance is not a valid call, since the base class pairs results with the call that produced
    ''' them.
    ''' </summary>
    Public Function Endfensavo_get_part_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking method: one DataSet at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        Me.fensavo_get_part_overviewAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Repeated calls reuse the delegate stored in fensavo_get_part_overviewOperationCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        If (Me.fensavo_get_part_overviewOperationCompleted Is Nothing) Then
            ' The delegate is bound to this instance's handler, so each client instance raises its
            ' own event.
            Me.fensavo_get_part_overviewOperationCompleted = AddressOf Me.Onfensavo_get_part_overviewOperationCompleted
        End If
        ' Three slots, in the same order as the blocking method: company_id at 0, company_key at
        ' 1, part_no at 2.
        Me.InvokeAsync("fensavo_get_part_overview", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_overviewOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When no handler is attached to fensavo_get_part_overviewCompleted, the result is discarded.
    ''' </summary>
    Private Sub Onfensavo_get_part_overviewOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_part_overviewCompletedEvent) Is Nothing) Then
            ' InvokeAsync always supplies InvokeCompletedEventArgs, so this cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded unchanged, so a failed call still raises the
            ' event, with Error set.
            RaiseEvent fensavo_get_part_overviewCompleted(Me, New fensavo_get_part_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base class reads this attribute for every entry point that names
    ''' fensavo_get_parts_info_part_no. This operation takes the same three arguments as
    ''' fensavo_get_part_overview but has its own SOAP action, so the two must not be mixed up.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_parts_info_part_no", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_parts_info_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
        ' Blocks until the response arrives. SOAP faults surface as exceptions thrown from this
        ' line.
        Dim results() As Object = Me.Invoke("fensavo_get_parts_info_part_no", New Object() {company_id, company_key, part_no})
        ' The first element of the wrapped response is the DataSet, and a nil response comes back
        ' as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_parts_info_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Shares the SOAP metadata of fensavo_get_parts_info_part_no through the operation name,
        ' so that name must not change on its own.
        Return Me.BeginInvoke("fensavo_get_parts_info_part_no", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the call if it has not finished, then rethrows any error the call recorded.
    ''' </summary>
    Public Function Endfensavo_get_parts_info_part_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same index-0 cast as the blocking method.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_parts_info_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        Me.fensavo_get_parts_info_part_noAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_parts_info_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        ' The field starts as Nothing, and the first asynchronous call binds it to the handler
        ' below.
        If (Me.fensavo_get_parts_info_part_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_parts_info_part_noOperationCompleted = AddressOf Me.Onfensavo_get_parts_info_part_noOperationCompleted
        End If
        ' The part_no argument sits in slot 2, after company_id and company_key, matching the
        ' declared parameter order.
        Me.InvokeAsync("fensavo_get_parts_info_part_no", New Object() {company_id, company_key, part_no}, Me.fensavo_get_parts_info_part_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the event only when fensavo_get_parts_info_part_noCompleted has a handler.
    ''' </summary>
    Private Sub Onfensavo_get_parts_info_part_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_parts_info_part_noCompletedEvent) Is Nothing) Then
            ' This cast holds because the callback argument always comes from InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw Results array, and reading the DataSet from them is left
            ' to the handler.
            RaiseEvent fensavo_get_parts_info_part_noCompleted(Me, New fensavo_get_parts_info_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The _3_0_R variant adds machine_id as a fourth request element after part_no. Its SOAP
    ''' action differs from fensavo_get_parts_info_part_no, so each name reaches its own service
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_parts_info_part_no_3_0_R", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_parts_info_part_no_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String) As System.Data.DataSet
        ' The four arguments go in declared order, with machine_id at index 3. Passing a part
        ' number in the machine_id slot would still serialize without error.
        Dim results() As Object = Me.Invoke("fensavo_get_parts_info_part_no_3_0_R", New Object() {company_id, company_key, part_no, machine_id})
        ' The return value is the first and only element of the results array.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_parts_info_part_no_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match fensavo_get_parts_info_part_no_3_0_R, whose attribute
        ' supplies the SOAP action for this call.
        Return Me.BeginInvoke("fensavo_get_parts_info_part_no_3_0_R", New Object() {company_id, company_key, part_no, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive an IAsyncResult from Beginfensavo_get_parts_info_part_no_3_0_R on this client,
    ''' and blocks until that call is done.
    ''' </summary>
    Public Function Endfensavo_get_parts_info_part_no_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the synchronous path: the DataSet sits at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without a userState, forwarding with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_parts_info_part_no_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String)
        Me.fensavo_get_parts_info_part_no_3_0_RAsync(company_id, company_key, part_no, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate in fensavo_get_parts_info_part_no_3_0_ROperationCompleted is created once and
    ''' shared by all later calls.
    ''' </summary>
    Public Overloads Sub fensavo_get_parts_info_part_no_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_parts_info_part_no_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_get_parts_info_part_no_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_parts_info_part_no_3_0_ROperationCompleted
        End If
        ' The slot order must match the declared method, so machine_id stays at index 3 here too.
        Me.InvokeAsync("fensavo_get_parts_info_part_no_3_0_R", New Object() {company_id, company_key, part_no, machine_id}, Me.fensavo_get_parts_info_part_no_3_0_ROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this once per completed, failed or cancelled call, through the context
    ''' captured when the call started.
    ''' </summary>
    Private Sub Onfensavo_get_parts_info_part_no_3_0_ROperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_parts_info_part_no_3_0_RCompletedEvent) Is Nothing) Then
            ' The argument is always InvokeCompletedEventArgs when it comes from InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded as-is, for the handler to check.
            RaiseEvent fensavo_get_parts_info_part_no_3_0_RCompleted(Me, New fensavo_get_parts_info_part_no_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation returns a single string rather than a DataSet, so its typed event args and
    ''' End method cast to String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_parts_info_part_description", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_parts_info_part_description(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As String
        ' Blocks until the reply arrives, and throws on a fault.
        Dim results() As Object = Me.Invoke("fensavo_get_parts_info_part_description", New Object() {company_id, company_key, part_no})
        ' Casts the first result to String, so a nil response element gives Nothing rather than an
        ' empty string.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_get_parts_info_part_description(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Shares the SOAP metadata of fensavo_get_parts_info_part_description through the
        ' operation name.
        Return Me.BeginInvoke("fensavo_get_parts_info_part_description", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error recorded for the call, and otherwise returns the string at index 0.
    ''' </summary>
    Public Function Endfensavo_get_parts_info_part_description(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This cast must stay String to agree with the blocking method's return type.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_parts_info_part_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        Me.fensavo_get_parts_info_part_descriptionAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_parts_info_part_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        ' Binds the completion delegate only on the first call, and reuses it afterwards.
        If (Me.fensavo_get_parts_info_part_descriptionOperationCompleted Is Nothing) Then
            Me.fensavo_get_parts_info_part_descriptionOperationCompleted = AddressOf Me.Onfensavo_get_parts_info_part_descriptionOperationCompleted
        End If
        ' Three arguments, in the order company_id, company_key, part_no.
        Me.InvokeAsync("fensavo_get_parts_info_part_description", New Object() {company_id, company_key, part_no}, Me.fensavo_get_parts_info_part_descriptionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without a handler on fensavo_get_parts_info_part_descriptionCompleted, the returned text is
    ''' lost.
    ''' </summary>
    Private Sub Onfensavo_get_parts_info_part_descriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_parts_info_part_descriptionCompletedEvent) Is Nothing) Then
            ' InvokeAsync guarantees this argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string result stays inside Results until a handler reads it from the typed args.
            RaiseEvent fensavo_get_parts_info_part_descriptionCompleted(Me, New fensavo_get_parts_info_part_descriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute is split across continuation lines, but its settings are the same as the other
    ''' operations' apart from the SOAP action. That action must exactly match the service's name
    ''' for the _3_0_R description call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_parts_info_part_description_3_0_R" _
        ,  _
        RequestNamespace:="http://www.parts-service.example/ws/Service1",  _
        ResponseNamespace:="http://www.parts-service.example/ws/Service1",  _
        Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
        ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_parts_info_part_description_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String) As String
        ' The four arguments include machine_id at index 3. The call blocks and throws on a fault.
        Dim results() As Object = Me.Invoke("fensavo_get_parts_info_part_description_3_0_R", New Object() {company_id, company_key, part_no, machine_id})
        ' Returns the string at index 0, or Nothing for a nil reply.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_get_parts_info_part_description_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match fensavo_get_parts_info_part_description_3_0_R.
        Return Me.BeginInvoke("fensavo_get_parts_info_part_description_3_0_R", New Object() {company_id, company_key, part_no, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the matching Begin call finishes, then unpacks its string result.
    ''' </summary>
    Public Function Endfensavo_get_parts_info_part_description_3_0_R(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The String cast agrees with the synchronous variant's return type.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_parts_info_part_description_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String)
        Me.fensavo_get_parts_info_part_description_3_0_RAsync(company_id, company_key, part_no, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_parts_info_part_description_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate field is filled once and then shared by all later calls on this instance.
        If (Me.fensavo_get_parts_info_part_description_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_get_parts_info_part_description_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_parts_info_part_description_3_0_ROperationCompleted
        End If
        ' The argument order must stay identical to the synchronous method, or values would be
        ' sent under the wrong element names.
        Me.InvokeAsync("fensavo_get_parts_info_part_description_3_0_R", New Object() {company_id, company_key, part_no, machine_id}, Me.fensavo_get_parts_info_part_description_3_0_ROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the captured synchronization context when the call ends in any state.
    ''' </summary>
    Private Sub Onfensavo_get_parts_info_part_description_3_0_ROperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_parts_info_part_description_3_0_RCompletedEvent) Is Nothing) Then
            ' The cast is safe here because InvokeAsync always passes this type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results array plus the Error, Cancelled and UserState
            ' fields.
            RaiseEvent fensavo_get_parts_info_part_description_3_0_RCompleted(Me, New fensavo_get_parts_info_part_description_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The choice argument is an Integer that is serialized as its own request element. What each
    ''' value selects is decided by the service, not by this client.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_dep_list", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_dep_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer) As System.Data.DataSet
        ' Packs choice in slot 2, after company_id and company_key, and blocks until the reply
        ' arrives.
        Dim results() As Object = Me.Invoke("fensavo_get_dep_list", New Object() {company_id, company_key, choice})
        ' The department list comes back as the DataSet at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_dep_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match fensavo_get_dep_list, whose attribute supplies the SOAP
        ' action.
        Return Me.BeginInvoke("fensavo_get_dep_list", New Object() {company_id, company_key, choice}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure from the Begin call, and otherwise returns its DataSet.
    ''' </summary>
    Public Function Endfensavo_get_dep_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same index-0 cast as fensavo_get_dep_list.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_dep_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer)
        Me.fensavo_get_dep_listAsync(company_id, company_key, choice, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_dep_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal userState As Object)
        ' Binds the completion delegate lazily, so no delegate is allocated until the first
        ' asynchronous call.
        If (Me.fensavo_get_dep_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_dep_listOperationCompleted = AddressOf Me.Onfensavo_get_dep_listOperationCompleted
        End If
        ' Three slots: company_id, company_key, choice. An Integer choice of 0 is still sent,
        ' since value types cannot be Nothing.
        Me.InvokeAsync("fensavo_get_dep_list", New Object() {company_id, company_key, choice}, Me.fensavo_get_dep_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_dep_listOperationCompleted(ByVal arg As Object)
        ' Uses the hidden XEvent field to skip the work when no handler is attached.
        If (Not (Me.fensavo_get_dep_listCompletedEvent) Is Nothing) Then
            ' The callback argument always has this type when it comes from InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the result data, error state, cancellation flag and user token to
            ' subscribers unchanged.
            RaiseEvent fensavo_get_dep_listCompleted(Me, New fensavo_get_dep_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a date range plus a week_number string for a single machine. Both Date values are
    ''' serialized as XML date-time elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_transaction_history_per_day_3_0", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_transaction_history_per_day_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal week_number As String) As System.Data.DataSet
        ' Six arguments, in the order company_id, company_key, machine_id, start_date, stop_date,
        ' week_number. Swapping the two dates would still serialize without error.
        Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_day_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date, week_number})
        ' The history DataSet is the first result, or Nothing if the reply is nil.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_transaction_history_per_day_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal week_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Shares the SOAP metadata of fensavo_get_transaction_history_per_day_3_0 through the
        ' operation name.
        Return Me.BeginInvoke("fensavo_get_transaction_history_per_day_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date, week_number}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the matching Begin call, then rethrows any error it recorded.
    ''' </summary>
    Public Function Endfensavo_get_transaction_history_per_day_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the same single DataSet that the blocking call returns.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_transaction_history_per_day_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal week_number As String)
        Me.fensavo_get_transaction_history_per_day_3_0Async(company_id, company_key, machine_id, start_date, stop_date, week_number, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_transaction_history_per_day_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal week_number As String, ByVal userState As Object)
        ' The delegate is created on the first call and kept for later ones.
        If (Me.fensavo_get_transaction_history_per_day_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_transaction_history_per_day_3_0OperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_day_3_0OperationCompleted
        End If
        ' week_number stays at index 5 as a String, matching the declared parameter type.
        Me.InvokeAsync("fensavo_get_transaction_history_per_day_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date, week_number}, Me.fensavo_get_transaction_history_per_day_3_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without a handler on fensavo_get_transaction_history_per_day_3_0Completed, the history
    ''' DataSet is dropped.
    ''' </summary>
    Private Sub Onfensavo_get_transaction_history_per_day_3_0OperationCompleted(ByVal arg As Object)
        ' Checks the backing field so that the event args are built only when at least one handler
        ' is attached.
        If (Not (Me.fensavo_get_transaction_history_per_day_3_0CompletedEvent) Is Nothing) Then
            ' This cast is safe because InvokeAsync always supplies InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call still raises the event, with Error set instead of a usable result.
            RaiseEvent fensavo_get_transaction_history_per_day_3_0Completed(Me, New fensavo_get_transaction_history_per_day_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from the per-day variant: the sixth argument is a Boolean manual_machine rather than
    ''' a week_number string, so the two argument lists are not interchangeable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.parts-service.example/ws/Service1/fensavo_get_transaction_history_per_week", RequestNamespace:="http://www.parts-service.example/ws/Service1", ResponseNamespace:="http://www.parts-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_transaction_history_per_week(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal manual_machine As Boolean) As System.Data.DataSet
        ' manual_machine sits at index 5 and is always sent, since a Boolean cannot be Nothing.
        Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_week", New Object() {company_id, company_key, machine_id, start_date, stop_date, manual_machine})
        ' The weekly history arrives as the DataSet at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_transaction_history_per_week(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal manual_machine As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match fensavo_get_transaction_history_per_week, whose attribute
        ' supplies the SOAP action.
        Return Me.BeginInvoke("fensavo_get_transaction_history_per_week", New Object() {company_id, company_key, machine_id, start_date, stop_date, manual_machine}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error from Beginfensavo_get_transaction_history_per_week, and otherwise returns
    ''' its result.
    ''' </summary>
    Public Function Endfensavo_get_transaction_history_per_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same index-0 DataSet cast as the blocking method.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_transaction_history_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal manual_machine As Boolean)
        Me.fensavo_get_transaction_history_per_weekAsync(company_id, company_key, machine_id, start_date, stop_date, manual_machine, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_transaction_history_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal manual_machine As Boolean, ByVal userState As Object)
        ' The lazy delegate creation here follows the same pattern as every other Async overload
        ' in this class.
        If (Me.fensavo_get_transaction_history_per_weekOperationCompleted Is Nothing) Then
            Me.fensavo_get_transaction_history_per_weekOperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_weekOperationCompleted
        End If
        ' Six arguments in declared order, with the Boolean flag last.
        Me.InvokeAsync("fensavo_get_transaction_history_per_week", New Object() {company_id, company_key, machine_id, start_date, stop_date, manual_machine}, Me.fensavo_get_transaction_history_per_weekOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_transaction_history_per_weekOperationCompleted(ByVal arg As Object)
        ' Without a handler on fensavo_get_transaction_history_per_weekCompleted, the finished
        ' call is ignored.
        If (Not (Me.fensavo_get_transaction_history_per_weekCompletedEvent) Is Nothing) Then
            ' The callback argument always comes from InvokeAsync as InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the client itself as sender, so one handler can serve several
            ' client instances.
            RaiseEvent fensavo_get_transaction_history_per_weekCompleted(Me, New fensavo_get_transaction_history_per_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
