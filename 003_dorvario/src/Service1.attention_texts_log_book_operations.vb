' Exposes a set of remote SOAP operations as proxy methods: a cycle-time reset, a work-order
' start, three work-order stop variants, log book queries and attention-text lookups. An operation
' can be called in up to three ways, and each passes the base protocol class the same operation
' name string and the same positional argument array: a blocking call that returns element 0 of
' the result array, a Begin/End pair that separates sending from collecting, and a pair of Async
' overloads that report through a Completed event. The Async path keeps per-operation state in a
' completion delegate field that is created on first use and reused by later calls on the same
' instance. That delegate's handler wraps the base class's completion object in typed event args
' and raises the event only when a handler is attached. Operations return either a String or a
' DataSet read from the response.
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
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_12Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean)
        ' Convenience form that forwards to the full overload with Nothing as userState, so the
        ' completed event carries no caller state to tell overlapping start calls apart.
        Me.fensavo_start_work_order_16_1_12Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_12Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal userState As Object)
        ' The completion delegate is built on the first Async start call and cached in this field,
        ' so every later start call on this proxy instance reuses it instead of allocating a new
        ' one.
        If (Me.fensavo_start_work_order_16_1_12OperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance's handler, which the base class calls once the
            ' request finishes, whether it succeeded, faulted or was cancelled.
            Me.fensavo_start_work_order_16_1_12OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_12OperationCompleted
        End If
        ' The eight values go in the order of the start operation's declared parameters, and the
        ' base class looks up serialization metadata by the operation name string, so
        ' start_order_by_part must stay sixth and bolCluster_orders eighth. This returns at once;
        ' the outcome arrives later through the cached delegate.
        Me.InvokeAsync("fensavo_start_work_order_16_1_12", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders}, Me.fensavo_start_work_order_16_1_12OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes the completion object as Object because the base class delivers it through a
    ''' SendOrPostCallback delegate, whose single parameter is typed Object.
    ''' </summary>
    Private Sub Onfensavo_start_work_order_16_1_12OperationCompleted(ByVal arg As Object)
        ' Not applies to the whole Is Nothing test, so this means "a handler is attached". It
        ' reads the hidden backing field Visual Basic creates for the Completed event, skipping
        ' the event-args allocation when nobody listens; the result is then dropped without
        ' notice.
        If (Not (Me.fensavo_start_work_order_16_1_12CompletedEvent) Is Nothing) Then
            ' The cast holds for calls started through the start Async overloads, because the base
            ' class hands InvokeCompletedEventArgs to the completion callbacks it was given.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged, so a server
            ' fault on this path reaches the caller only through Error in these args and is not
            ' thrown here.
            RaiseEvent fensavo_start_work_order_16_1_12Completed(Me, New fensavo_start_work_order_16_1_12CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_reset_cycle_time", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_reset_cycle_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' Blocks the calling thread until the server replies; a SOAP fault or a transport failure
        ' is thrown from this line as an exception.
        Dim results() As Object = Me.Invoke("fensavo_reset_cycle_time", New Object() {company_id, company_key, machine_id})
        ' Element 0 of the results array is the operation's return value. If it is Nothing, CType
        ' returns Nothing rather than an empty string, so callers comparing the text should allow
        ' for that.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_reset_cycle_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request is sent before this returns. The callback may run on a thread pool thread
        ' rather than the caller's, and Endfensavo_reset_cycle_time must still be called to get
        ' the result or see the error.
        Return Me.BeginInvoke("fensavo_reset_cycle_time", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_reset_cycle_time(ByVal asyncResult As System.IAsyncResult) As String
        ' Only an IAsyncResult returned by Beginfensavo_reset_cycle_time fits here. A fault raised
        ' during the call is thrown now, not from Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking reset call: element 0 converted to String, with Nothing
        ' passed through as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_reset_cycle_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Starts a reset with no caller state; use the other overload when several resets may be
        ' pending and handlers must match each completion to its request.
        Me.fensavo_reset_cycle_timeAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_reset_cycle_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Lazy one-time setup of the reset completion delegate; later reset calls on this instance
        ' find the field set and skip straight to sending.
        If (Me.fensavo_reset_cycle_timeOperationCompleted Is Nothing) Then
            Me.fensavo_reset_cycle_timeOperationCompleted = AddressOf Me.Onfensavo_reset_cycle_timeOperationCompleted
        End If
        ' machine_id is the only value besides the two company values; the call returns before the
        ' server answers, and the reply comes back through the cached delegate.
        Me.InvokeAsync("fensavo_reset_cycle_time", New Object() {company_id, company_key, machine_id}, Me.fensavo_reset_cycle_timeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished reset request, after the base class has collected the reply or the
    ''' failure.
    ''' </summary>
    Private Sub Onfensavo_reset_cycle_timeOperationCompleted(ByVal arg As Object)
        ' With no handler attached to the reset Completed event, the finished call's result and
        ' any error are discarded.
        If (Not (Me.fensavo_reset_cycle_timeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the synchronization context that was current when the Async call began, so
            ' a Windows Forms caller receives it on its UI thread.
            RaiseEvent fensavo_reset_cycle_timeCompleted(Me, New fensavo_reset_cycle_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_stop_work_order_16_1_14", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_work_order_16_1_14(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String) As String
        ' The four stop operations share one signature and differ only in this name string, so a
        ' wrong name still compiles and calls a different server operation. With wrapped literal
        ' style the parameter names become element names, so renaming wo_jalvonor or status changes the
        ' request the server gets.
        Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_14", New Object() {company_id, company_key, wo_jalvonor, who, app, status})
        ' The String result comes back as the server wrote it; any status or error text inside it
        ' is for the caller to interpret, because only SOAP faults become exceptions.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_stop_work_order_16_1_14(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order matches the 16_1_14 declaration; swapping who and app, both Strings,
        ' still compiles but sends each value under the other's element name.
        Return Me.BeginInvoke("fensavo_stop_work_order_16_1_14", New Object() {company_id, company_key, wo_jalvonor, who, app, status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_stop_work_order_16_1_14(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the 16_1_14 request if it is still running, then returns its reply array or
        ' throws its fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the 16_1_14 reply text; a Nothing element stays Nothing after the
        ' conversion.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_work_order_16_1_14Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String)
        ' No userState: fine for a single pending stop, but overlapping 16_1_14 calls made this
        ' way cannot be told apart in the completed event.
        Me.fensavo_stop_work_order_16_1_14Async(company_id, company_key, wo_jalvonor, who, app, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_work_order_16_1_14Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal userState As Object)
        ' Each stop variant keeps its own delegate field, handler and event, so a 16_1_14
        ' completion is never routed to a 16_1_32 or 16_1_33 subscriber.
        If (Me.fensavo_stop_work_order_16_1_14OperationCompleted Is Nothing) Then
            Me.fensavo_stop_work_order_16_1_14OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_14OperationCompleted
        End If
        ' Same six values in the same order as the synchronous 16_1_14 method; status is sent
        ' sixth.
        Me.InvokeAsync("fensavo_stop_work_order_16_1_14", New Object() {company_id, company_key, wo_jalvonor, who, app, status}, Me.fensavo_stop_work_order_16_1_14OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for 16_1_14 stops only; it shares no state with the other stop handlers.
    ''' </summary>
    Private Sub Onfensavo_stop_work_order_16_1_14OperationCompleted(ByVal arg As Object)
        ' Skips raising when nothing is attached to the 16_1_14 Completed event, so an unobserved
        ' failure goes unreported.
        If (Not (Me.fensavo_stop_work_order_16_1_14CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers on this event see only 16_1_14 completions and must check Error and
            ' Cancelled before using the reply.
            RaiseEvent fensavo_stop_work_order_16_1_14Completed(Me, New fensavo_stop_work_order_16_1_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_stop_work_order_16_1_32", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_work_order_16_1_32(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String) As String
        ' Same message shape as the other stop operations. Only this name string routes the
        ' request to fensavo_stop_work_order_16_1_32.
        Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_32", New Object() {company_id, company_key, wo_jalvonor, who, app, status})
        ' Element 0 holds the 16_1_32 reply text, converted as in the other stop variants.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_stop_work_order_16_1_32(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the 16_1_32 stop; the IAsyncResult it returns pairs only with
        ' Endfensavo_stop_work_order_16_1_32.
        Return Me.BeginInvoke("fensavo_stop_work_order_16_1_32", New Object() {company_id, company_key, wo_jalvonor, who, app, status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_stop_work_order_16_1_32(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the 16_1_32 request completes if it has not yet; a server fault surfaces
        ' here rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts the first reply element to String; Nothing passes through unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_work_order_16_1_32Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String)
        ' Starts the 16_1_32 stop with no caller state attached.
        Me.fensavo_stop_work_order_16_1_32Async(company_id, company_key, wo_jalvonor, who, app, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_work_order_16_1_32Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal userState As Object)
        ' The first 16_1_32 Async call creates this delegate; it then persists for the life of the
        ' proxy instance.
        If (Me.fensavo_stop_work_order_16_1_32OperationCompleted Is Nothing) Then
            Me.fensavo_stop_work_order_16_1_32OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_32OperationCompleted
        End If
        ' Six values in the same order as the synchronous 16_1_32 method, sent under that
        ' operation's name.
        Me.InvokeAsync("fensavo_stop_work_order_16_1_32", New Object() {company_id, company_key, wo_jalvonor, who, app, status}, Me.fensavo_stop_work_order_16_1_32OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when a 16_1_32 request started through the Async overloads
    ''' finishes.
    ''' </summary>
    Private Sub Onfensavo_stop_work_order_16_1_32OperationCompleted(ByVal arg As Object)
        ' A 16_1_32 reply arriving with no subscriber is discarded, including any error it
        ' carries.
        If (Not (Me.fensavo_stop_work_order_16_1_32CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the 16_1_32 event args and notifies subscribers on the captured
            ' context.
            RaiseEvent fensavo_stop_work_order_16_1_32Completed(Me, New fensavo_stop_work_order_16_1_32CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_stop_work_order_16_1_33", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_work_order_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String) As String
        ' Sends to fensavo_stop_work_order_16_1_33. Copying a stop method without changing this
        ' string silently reroutes the call.
        Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_33", New Object() {company_id, company_key, wo_jalvonor, who, app, status})
        ' Returns the 16_1_33 reply text unchanged; interpreting its content is left to the
        ' caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_stop_work_order_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the 16_1_33 stop; its IAsyncResult must go to
        ' Endfensavo_stop_work_order_16_1_33.
        Return Me.BeginInvoke("fensavo_stop_work_order_16_1_33", New Object() {company_id, company_key, wo_jalvonor, who, app, status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_stop_work_order_16_1_33(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the 16_1_33 request if it is still pending, then yields its reply array or
        ' throws its fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_work_order_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String)
        ' Starts the 16_1_33 stop with no caller state.
        Me.fensavo_stop_work_order_16_1_33Async(company_id, company_key, wo_jalvonor, who, app, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_work_order_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal userState As Object)
        ' Creates the 16_1_33 completion delegate on first use and keeps it for later calls.
        If (Me.fensavo_stop_work_order_16_1_33OperationCompleted Is Nothing) Then
            Me.fensavo_stop_work_order_16_1_33OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_33OperationCompleted
        End If
        ' Argument order matches the synchronous 16_1_33 method; only the name string separates
        ' this request from the other two stop variants.
        Me.InvokeAsync("fensavo_stop_work_order_16_1_33", New Object() {company_id, company_key, wo_jalvonor, who, app, status}, Me.fensavo_stop_work_order_16_1_33OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_stop_work_order_16_1_33OperationCompleted(ByVal arg As Object)
        ' Without a subscriber to the 16_1_33 Completed event the reply is lost.
        If (Not (Me.fensavo_stop_work_order_16_1_33CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args expose the raw results together with Error, Cancelled and the
            ' caller's UserState.
            RaiseEvent fensavo_stop_work_order_16_1_33Completed(Me, New fensavo_stop_work_order_16_1_33CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_log_book_list_2_4_G", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_list_2_4_G(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String) As System.Data.DataSet
        ' choice is sent as an Integer and date_time as an XML dateTime. Because Date cannot be
        ' Nothing, an unset date_time still goes out as the year-one default value instead of
        ' being left out. The String filters are sent as given, with no check on the category or
        ' tool ranges.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_list_2_4_G", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to})
        ' The DataSet is rebuilt on the client from the schema and rows in the response; when
        ' element 0 is Nothing the method returns Nothing, so callers should test it before
        ' reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_log_book_list_2_4_G(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Twelve arguments in declaration order; choice (third) and date_time (ninth) are the only
        ' values that are not Strings, so a swap between two String positions goes unnoticed.
        Return Me.BeginInvoke("fensavo_get_log_book_list_2_4_G", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_log_book_list_2_4_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the log book list request if needed, then returns its reply array or throws
        ' its fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts the first reply element to DataSet; a Nothing element yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_log_book_list_2_4_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String)
        ' Starts the log book list query with no caller state; the twelve filter values pass
        ' through unchanged.
        Me.fensavo_get_log_book_list_2_4_GAsync(company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_log_book_list_2_4_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal userState As Object)
        ' Lazily creates the log book list completion delegate, shared by every later Async list
        ' query on this instance.
        If (Me.fensavo_get_log_book_list_2_4_GOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_list_2_4_GOperationCompleted = AddressOf Me.Onfensavo_get_log_book_list_2_4_GOperationCompleted
        End If
        ' Same twelve-value array as the blocking call, so the date_time default and the parameter
        ' order rules apply here too.
        Me.InvokeAsync("fensavo_get_log_book_list_2_4_G", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, Me.fensavo_get_log_book_list_2_4_GOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished log book list query from the base class.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_list_2_4_GOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the log book list Completed event has no handler.
        If (Not (Me.fensavo_get_log_book_list_2_4_GCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the DataSet inside the raw Results array and must check Error
            ' first, since a failed query carries no usable data.
            RaiseEvent fensavo_get_log_book_list_2_4_GCompleted(Me, New fensavo_get_log_book_list_2_4_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_report_log_book_tool_list", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_log_book_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal category_from As String, ByVal category_to As String, ByVal tool_from As String, ByVal tool_to As String) As System.Data.DataSet
        ' Seven String arguments: the department, then from/to pairs for category and tool, in
        ' that order. The proxy sends each pair as two independent strings and does not compare
        ' them.
        Dim results() As Object = Me.Invoke("fensavo_report_log_book_tool_list", New Object() {company_id, company_key, department_id, category_from, category_to, tool_from, tool_to})
        ' The report comes back as a DataSet deserialized from the response; Nothing if the reply
        ' element is absent.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_log_book_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal category_from As String, ByVal category_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the tool list report; pair its IAsyncResult with
        ' Endfensavo_report_log_book_tool_list.
        Return Me.BeginInvoke("fensavo_report_log_book_tool_list", New Object() {company_id, company_key, department_id, category_from, category_to, tool_from, tool_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_log_book_tool_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the tool list report completes, then returns the reply array or throws the
        ' fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_log_book_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal category_from As String, ByVal category_to As String, ByVal tool_from As String, ByVal tool_to As String)
        ' Starts the tool list report with no caller state.
        Me.fensavo_report_log_book_tool_listAsync(company_id, company_key, department_id, category_from, category_to, tool_from, tool_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_log_book_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal category_from As String, ByVal category_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal userState As Object)
        ' First use creates the tool list completion delegate; later calls reuse it.
        If (Me.fensavo_report_log_book_tool_listOperationCompleted Is Nothing) Then
            Me.fensavo_report_log_book_tool_listOperationCompleted = AddressOf Me.Onfensavo_report_log_book_tool_listOperationCompleted
        End If
        ' The seven values keep the order of the synchronous method, so category_from and
        ' tool_from must not trade places.
        Me.InvokeAsync("fensavo_report_log_book_tool_list", New Object() {company_id, company_key, department_id, category_from, category_to, tool_from, tool_to}, Me.fensavo_report_log_book_tool_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_log_book_tool_listOperationCompleted(ByVal arg As Object)
        ' Skips the tool list event when nothing is subscribed.
        If (Not (Me.fensavo_report_log_book_tool_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the tool list outcome, including any error, to subscribers.
            RaiseEvent fensavo_report_log_book_tool_listCompleted(Me, New fensavo_report_log_book_tool_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_log_book_record", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_record(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' record_no is an Integer, so the request always carries a number; zero or a negative
        ' value is sent like any other.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_record", New Object() {company_id, company_key, record_no})
        ' Returns the record as a DataSet, or Nothing when the reply has no element 0 value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_log_book_record(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the single-record lookup; the result is collected by
        ' Endfensavo_get_log_book_record.
        Return Me.BeginInvoke("fensavo_get_log_book_record", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_log_book_record(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the record lookup to finish before unpacking; a fault is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_log_book_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Starts the record lookup with no caller state.
        Me.fensavo_get_log_book_recordAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_log_book_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Lazily creates the record lookup completion delegate.
        If (Me.fensavo_get_log_book_recordOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_recordOperationCompleted = AddressOf Me.Onfensavo_get_log_book_recordOperationCompleted
        End If
        ' record_no travels as the third value, after the two company values.
        Me.InvokeAsync("fensavo_get_log_book_record", New Object() {company_id, company_key, record_no}, Me.fensavo_get_log_book_recordOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_log_book_recordOperationCompleted(ByVal arg As Object)
        ' A record lookup with no subscriber finishes silently.
        If (Not (Me.fensavo_get_log_book_recordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the record lookup results along with its Error, Cancelled and
            ' UserState values.
            RaiseEvent fensavo_get_log_book_recordCompleted(Me, New fensavo_get_log_book_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_attention_text", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_text(ByVal company_id As String, ByVal company_key As String, ByVal slide As String) As System.Data.DataSet
        ' slide is a String here, unlike the Integer slide_id taken by
        ' fensavo_get_attention_webpage.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_text", New Object() {company_id, company_key, slide})
        ' The attention text comes back inside a DataSet, not as a plain string.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_attention_text(ByVal company_id As String, ByVal company_key As String, ByVal slide As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the attention text lookup, keyed by the slide string.
        Return Me.BeginInvoke("fensavo_get_attention_text", New Object() {company_id, company_key, slide}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_attention_text(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the attention text reply arrives, then returns its array or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide As String)
        ' Starts the attention text lookup with no caller state.
        Me.fensavo_get_attention_textAsync(company_id, company_key, slide, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide As String, ByVal userState As Object)
        ' First call creates the attention text completion delegate; later calls reuse it.
        If (Me.fensavo_get_attention_textOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_textOperationCompleted = AddressOf Me.Onfensavo_get_attention_textOperationCompleted
        End If
        ' slide is sent as the third value, after the two company values.
        Me.InvokeAsync("fensavo_get_attention_text", New Object() {company_id, company_key, slide}, Me.fensavo_get_attention_textOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_textOperationCompleted(ByVal arg As Object)
        ' No subscriber means the attention text reply is dropped.
        If (Not (Me.fensavo_get_attention_textCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the attention text outcome to subscribers on the captured context.
            RaiseEvent fensavo_get_attention_textCompleted(Me, New fensavo_get_attention_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_attention_webpage", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_webpage(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer) As System.Data.DataSet
        ' slide_id is serialized as an XML int, so it cannot be omitted; zero is sent as a value.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_webpage", New Object() {company_id, company_key, slide_id})
        ' The web page data also arrives as a DataSet, converted from element 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_attention_webpage(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the web page lookup; collect its result with
        ' Endfensavo_get_attention_webpage.
        Return Me.BeginInvoke("fensavo_get_attention_webpage", New Object() {company_id, company_key, slide_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_attention_webpage(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the web page lookup to finish, then returns the reply array or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_webpageAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer)
        ' Starts the web page lookup with no caller state.
        Me.fensavo_get_attention_webpageAsync(company_id, company_key, slide_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_webpageAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal userState As Object)
        ' Lazily creates the web page completion delegate for this instance.
        If (Me.fensavo_get_attention_webpageOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_webpageOperationCompleted = AddressOf Me.Onfensavo_get_attention_webpageOperationCompleted
        End If
        ' slide_id travels third, as in the synchronous method.
        Me.InvokeAsync("fensavo_get_attention_webpage", New Object() {company_id, company_key, slide_id}, Me.fensavo_get_attention_webpageOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_webpageOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached to the web page Completed event.
        If (Not (Me.fensavo_get_attention_webpageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the web page results along with Error and Cancelled.
            RaiseEvent fensavo_get_attention_webpageCompleted(Me, New fensavo_get_attention_webpageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_attention_text_list", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_text_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Takes only the two company values, so nothing but those values selects which rows the
        ' server returns.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_text_list", New Object() {company_id, company_key})
        ' The list arrives as a DataSet; Nothing if the reply element is empty.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_attention_text_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the attention text list, sending just the two company values.
        Return Me.BeginInvoke("fensavo_get_attention_text_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_attention_text_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the list reply and rethrows any fault it carried.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_text_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Starts the attention text list with no caller state.
        Me.fensavo_get_attention_text_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_text_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the list completion delegate on first use; it is then kept for the life of this
        ' proxy instance.
        If (Me.fensavo_get_attention_text_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_text_listOperationCompleted = AddressOf Me.Onfensavo_get_attention_text_listOperationCompleted
        End If
        ' The two-value array matches the synchronous list method.
        Me.InvokeAsync("fensavo_get_attention_text_list", New Object() {company_id, company_key}, Me.fensavo_get_attention_text_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_text_listOperationCompleted(ByVal arg As Object)
        ' The list reply is discarded when nothing handles the Completed event.
        If (Not (Me.fensavo_get_attention_text_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the list outcome to subscribers, who must check Error before reading results.
            RaiseEvent fensavo_get_attention_text_listCompleted(Me, New fensavo_get_attention_text_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
