' Client-side proxy members that call a remote SOAP web service for part-info queries and an
' availability-level description lookup; most operations return a DataSet and one returns an
' Integer. Each operation is reached in up to three calling styles built on the
' SoapHttpClientProtocol base class: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async overload pair over InvokeAsync. The
' event-based pair ends in a private completion handler that raises a Completed event. Every style
' sends the arguments as an object array whose order must match the declared parameter list, and
' reads the service's return value from element 0 of the result array. The event-based style
' shares one lazily created callback delegate per operation across calls, and the R operation
' offers only the blocking and Begin/End styles.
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
    ''' The attribute's first string becomes the SOAPAction header. With Literal use and Wrapped
    ''' style, the parameters are sent as child elements of a single element named after the
    ''' operation in the request namespace, and the response is unwrapped the same way. Editing any
    ''' of these strings changes the wire format the server has to accept.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
        ' Invoke finds this method by the name string to read its SOAP metadata, so the string
        ' must match the method name exactly. The array is matched to the parameters by position,
        ' so company_id, company_key and part_no must stay in declared order. A server fault
        ' surfaces here as a SoapException and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_B", New Object() {company_id, company_key, part_no})
        ' Element 0 holds the service's return value. If the response carries no DataSet, the
        ' caller gets Nothing rather than an empty DataSet, so callers should check before reading
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns an IAsyncResult. The caller must later
    ''' pass that handle to the matching End method to get the DataSet. callback runs when the
    ''' response arrives, and asyncState is available on the handle.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name passed is the synchronous method's name, not this Begin method's, because
        ' BeginInvoke reads the SOAP metadata from the method of that name.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_B", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by the Begin method above. If it is called before the response is
    ''' in, it blocks until the response arrives.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any fault or transport error from the call. Exceptions therefore
        ' appear here, not at the Begin call, and the callback itself only receives the handle.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The unwrapping matches the blocking form, so an absent result again comes back as
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' This overload passes Nothing as user state. Completions of several concurrent calls started
    ''' this way cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        Me.fensavo_get_part_info_3_0_BAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start: the result comes back through the Completed event. The event is raised on
    ''' the synchronization context that was current when this method was called, for example a UI
    ''' thread.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        ' The callback delegate is created on the first call only and is then reused for every
        ' later call of this operation on the same instance.
        If (Me.fensavo_get_part_info_3_0_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_BOperationCompleted
        End If
        ' userState travels with the request and comes back as UserState in the event args. It is
        ' also the key that CancelAsync takes to cancel this particular call.
        Me.InvokeAsync("fensavo_get_part_info_3_0_B", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_info_3_0_BOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. arg is
    ''' the InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_BOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate so the args are built only when someone is listening.
        ' With no subscriber, the result, including any error, is dropped without notice.
        If (Not (Me.fensavo_get_part_info_3_0_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass unchanged into the event args. A
            ' handler therefore receives a failure in Error instead of as a thrown exception.
            RaiseEvent fensavo_get_part_info_3_0_BCompleted(Me, New fensavo_get_part_info_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same binding settings as the B operation. Only the SOAPAction value and the wrapper
    ''' element name differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_E", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As System.Data.DataSet
        ' Sixteen values travel in declared order. Credentials come first, then from/to pairs for
        ' part number, work order, tool, date, machine and operation number, then setup type.
        ' Swapping the two halves of a pair in this array sends each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_E", New Object() {company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' start_date, stop_date, op_number_from and op_number_to are value types. A caller passing
        ' Nothing for them therefore sends Date.MinValue or 0 instead of leaving them out.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same sixteen parameters as the blocking call, plus callback and asyncState. BeginInvoke
    ''' keeps these two out of the SOAP body.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the same values in the same order as the blocking call, or the
        ' request will not match the method's parameter metadata.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_E", New Object() {company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs only with an IAsyncResult returned by the E Begin method. A handle from another
    ''' operation's Begin method does not belong here.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and collects the E response, throwing here if the server faulted or the
        ' connection failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is unwrapped from position 0 exactly as in the blocking E call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as state, so the resulting event cannot be matched to a particular
    ''' call through UserState.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        ' All sixteen arguments are forwarded in their declared order to the overload that takes a
        ' userState.
        Me.fensavo_get_part_info_3_0_EAsync(company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    ''' <summary>
    ''' The full event-based form. The DataSet arrives later through the E Completed event, not as a
    ''' return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' Lazy creation: the E callback field stays Nothing until the first event-based E call on
        ' this instance.
        If (Me.fensavo_get_part_info_3_0_EOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_EOperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_EOperationCompleted
        End If
        ' The E completion handler receives control once this request finishes, and userState
        ' rides along to identify the call.
        Me.InvokeAsync("fensavo_get_part_info_3_0_E", New Object() {company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_3_0_EOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for E, invoked by the base class with the outcome of the request.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_EOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached to the E Completed event, so an unobserved
        ' error is lost.
        If (Not (Me.fensavo_get_part_info_3_0_ECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the E-specific args from the base args, leaving Results, Error, Cancelled and
            ' UserState as they came.
            RaiseEvent fensavo_get_part_info_3_0_ECompleted(Me, New fensavo_get_part_info_3_0_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding style as the part-info operations. The request wrapper carries only the two
    ''' credential elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_availability_level_description", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_availability_level_description(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only company_id and company_key are sent. Element order in this two-value array still
        ' has to match the parameter order.
        Dim results() As Object = Me.Invoke("fensavo_get_availability_level_description", New Object() {company_id, company_key})
        ' The description table comes back as a DataSet in element 0, or as Nothing when the
        ' response holds none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the description lookup. Begin takes the two credentials plus the
    ''' callback and state.
    ''' </summary>
    Public Function Beginfensavo_get_availability_level_description(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the synchronous method's name so BeginInvoke can locate its serialization metadata.
        Return Me.BeginInvoke("fensavo_get_availability_level_description", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the description call started above and must receive that call's IAsyncResult.
    ''' </summary>
    Public Function Endfensavo_get_availability_level_description(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any error from the description request is rethrown at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the description DataSet from the first result slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the event-based description lookup without a user state, by delegating to the
    ''' overload below.
    ''' </summary>
    Public Overloads Sub fensavo_get_availability_level_descriptionAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_availability_level_descriptionAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based description lookup, with the result delivered through its own Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_availability_level_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The description operation keeps its own callback field, separate from every other
        ' operation's field.
        If (Me.fensavo_get_availability_level_descriptionOperationCompleted Is Nothing) Then
            Me.fensavo_get_availability_level_descriptionOperationCompleted = AddressOf Me.Onfensavo_get_availability_level_descriptionOperationCompleted
        End If
        ' Two arguments plus the shared callback and the caller's state are handed to InvokeAsync.
        Me.InvokeAsync("fensavo_get_availability_level_description", New Object() {company_id, company_key}, Me.fensavo_get_availability_level_descriptionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the outcome of the event-based description request.
    ''' </summary>
    Private Sub Onfensavo_get_availability_level_descriptionOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args are built and the outcome is discarded.
        If (Not (Me.fensavo_get_availability_level_descriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base outcome in the description-specific event args type without altering
            ' any field.
            RaiseEvent fensavo_get_availability_level_descriptionCompleted(Me, New fensavo_get_availability_level_descriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding settings again. F differs from E only in the operation name sent to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_F", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_F(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As System.Data.DataSet
        ' The argument list and order are identical to E. Only the operation name changes, so any
        ' difference in the returned data is decided by the server.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_F", New Object() {company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' Position 0 of the response holds the F DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of F. callback and asyncState are not serialized.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_F(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The sixteen-element array here must mirror the blocking F call element for element.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_F", New Object() {company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Accepts only a handle from the F Begin method.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_F(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if the F response has not yet arrived, and rethrows its failure if there was one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the first response value to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' F convenience overload that supplies Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        ' Forwards every F argument unchanged to the overload below.
        Me.fensavo_get_part_info_3_0_FAsync(company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based F call. Completion is reported through the F Completed event on the caller's
    ''' synchronization context.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' F gets its own lazily set callback, so completions of different operations never cross
        ' handlers.
        If (Me.fensavo_get_part_info_3_0_FOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_FOperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_FOperationCompleted
        End If
        ' Hands the F request, its callback and the state to the base class's asynchronous
        ' machinery.
        Me.InvokeAsync("fensavo_get_part_info_3_0_F", New Object() {company_id, company_key, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_3_0_FOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Base-class callback for F completion.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_FOperationCompleted(ByVal arg As Object)
        ' Returns silently when nothing is subscribed to the F Completed event.
        If (Not (Me.fensavo_get_part_info_3_0_FCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four outcome values into the F-specific args and raises the event with
            ' this proxy as sender.
            RaiseEvent fensavo_get_part_info_3_0_FCompleted(Me, New fensavo_get_part_info_3_0_FCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' G adds a username parameter. The operation name and the SOAPAction in this attribute must
    ''' stay in step with it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As System.Data.DataSet
        ' Seventeen values are sent: username sits at index 2, right after the two credentials, so
        ' every range value is one position later than in E and F. For example, part_no_from is at
        ' index 3 here instead of 2.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_G", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' The G response's first value is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking G start with the same seventeen parameters plus callback and state.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' username must stay at index 2 here too, or the request would not line up with the G
        ' parameter list.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_G", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a G call, rethrowing any failure from that call.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Collects the G response values once the call has finished.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The returned DataSet may be Nothing if the server sent no result element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' G overload that starts the event-based call with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        ' Passes username and all range arguments through in declared order, adding Nothing as the
        ' state.
        Me.fensavo_get_part_info_3_0_GAsync(company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based G call. The result arrives through the G Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' Created once and reused for every later G call on this proxy.
        If (Me.fensavo_get_part_info_3_0_GOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_GOperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_GOperationCompleted
        End If
        ' userState lets the caller match this G completion to its request or cancel it through
        ' CancelAsync.
        Me.InvokeAsync("fensavo_get_part_info_3_0_G", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_3_0_GOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished G call from the base class.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_GOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the G event has no handler.
        If (Not (Me.fensavo_get_part_info_3_0_GCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the G Completed event with the base outcome wrapped in its G-specific args.
            RaiseEvent fensavo_get_part_info_3_0_GCompleted(Me, New fensavo_get_part_info_3_0_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' M takes the same parameters as G but its response value is an Integer, not a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_M", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As Integer
        ' Same seventeen-value layout as G, with username at index 2.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_M", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' CType converts Nothing to 0 for Integer, so an absent return value comes back as 0 and
        ' cannot be told apart from a real 0.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of M. The count or code arrives through the End method.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the blocking M array exactly, so the positional mapping holds.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_M", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns an Integer, so an asynchronous M caller also gets 0 when no value came back.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_M(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits for the M response and rethrows any failure from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unlike every other End method here, this one unwraps an Integer rather than a DataSet.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' M convenience overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        ' Forwards every M argument unchanged to the overload that takes a state.
        Me.fensavo_get_part_info_3_0_MAsync(company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based M call. The Integer is delivered inside the M Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' M has its own callback field, set on the first use only.
        If (Me.fensavo_get_part_info_3_0_MOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_MOperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_MOperationCompleted
        End If
        ' Same argument array as the blocking M call, passed with the M callback and the state.
        Me.InvokeAsync("fensavo_get_part_info_3_0_M", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_3_0_MOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the event-based M request.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_MOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler listens, discarding the Integer result.
        If (Not (Me.fensavo_get_part_info_3_0_MCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw Results array on, and the M event args type decides how to expose the
            ' Integer.
            RaiseEvent fensavo_get_part_info_3_0_MCompleted(Me, New fensavo_get_part_info_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' N shares the G parameter list and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As System.Data.DataSet
        ' Seventeen values, username third, as in G and M.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_N", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' The N DataSet is taken from the first slot of the response.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking N start. callback and asyncState stay out of the request body.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must match the blocking N array element for element.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_N", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes an N call started by the Begin method above.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any N fault or transport error is raised here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the N result to DataSet, which may be Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the event-based N call with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String)
        ' Forwards all N arguments and adds Nothing as the state.
        Me.fensavo_get_part_info_3_0_NAsync(company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based N call. The result arrives through the N Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_info_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal userState As Object)
        ' The N callback delegate is built once per proxy instance.
        If (Me.fensavo_get_part_info_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_info_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_part_info_3_0_NOperationCompleted
        End If
        ' Sends N asynchronously, with completion routed to the N handler below.
        Me.InvokeAsync("fensavo_get_part_info_3_0_N", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, Me.fensavo_get_part_info_3_0_NOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the outcome of the asynchronous N request.
    ''' </summary>
    Private Sub Onfensavo_get_part_info_3_0_NOperationCompleted(ByVal arg As Object)
        ' No handler means the N result and any N error are dropped.
        If (Not (Me.fensavo_get_part_info_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps and raises the N outcome with this proxy as the sender.
            RaiseEvent fensavo_get_part_info_3_0_NCompleted(Me, New fensavo_get_part_info_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' R uses the G parameter list and returns a DataSet, but is exposed only as a blocking call
    ''' and a Begin/End pair.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_info_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String) As System.Data.DataSet
        ' Seventeen values, with username at index 2 like the other username-taking operations.
        Dim results() As Object = Me.Invoke("fensavo_get_part_info_3_0_R", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to})
        ' The R DataSet is read from element 0 and is Nothing if the server returned none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The only non-blocking route to R. The caller supplies callback and asyncState and later
    ''' calls the End method.
    ''' </summary>
    Public Function Beginfensavo_get_part_info_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal work_order_from As String, ByVal work_order_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal op_number_from As Integer, ByVal op_number_to As Integer, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order here must stay identical to the blocking R call.
        Return Me.BeginInvoke("fensavo_get_part_info_3_0_R", New Object() {company_id, company_key, username, part_no_from, part_no_to, work_order_from, work_order_to, tool_id_from, tool_id_to, start_date, stop_date, machine_id_from, machine_id_to, op_number_from, op_number_to, setup_type_from, setup_type_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes an R call. It must receive the handle from the R Begin method.
    ''' </summary>
    Public Function Endfensavo_get_part_info_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the R response has arrived and rethrows any failure from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the R DataSet from the first response value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
