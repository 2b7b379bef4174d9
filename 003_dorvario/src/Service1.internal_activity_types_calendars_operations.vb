' Wraps remote SOAP operations for calendars, day-type schedules and internal activity types,
' groups and actions, each offered in up to three calling styles that share the inherited
' SoapHttpClientProtocol machinery. A blocking method packs its arguments into an object array in
' signature order, calls Invoke, and casts reply slot 0 to a DataSet or String. A Begin/End pair
' splits that same exchange around an IAsyncResult, and any fault is held until End. The Async
' overloads store a per-operation callback delegate in a field filled on first use, and that
' callback raises the operation's Completed event through a private handler.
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
    ''' Binds the blocking call below to its SOAP action and namespaces. Literal use with the
    ''' Wrapped style sends the five arguments as child elements of one element named after the
    ''' operation, so renaming a parameter changes the element name the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_valid_calendars", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_valid_calendars(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_no As String, ByVal the_date As Date) As System.Data.DataSet
        ' Invoke locates this method by the name string to read its SOAP attribute, so the string
        ' must equal the method's own name. A server fault is thrown as a SoapException rather
        ' than returned.
        Dim results() As Object = Me.Invoke("fensavo_get_valid_calendars", New Object() {company_id, company_key, choice, object_no, the_date})
        ' Slot 0 holds the operation's return value. If the reply carries no value, the cast
        ' yields Nothing rather than an empty DataSet, so callers reading tables must allow for
        ' that.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback can run on a worker thread rather
    ''' than the caller's thread. The returned IAsyncResult must go to
    ''' Endfensavo_get_valid_calendars and not to another End method.
    ''' </summary>
    Public Function Beginfensavo_get_valid_calendars(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_no As String, ByVal the_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is returned as the AsyncState of the IAsyncResult, which lets one shared
        ' callback tell several outstanding calls apart.
        Return Me.BeginInvoke("fensavo_get_valid_calendars", New Object() {company_id, company_key, choice, object_no, the_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply is in if it has not arrived yet. Any fault or transport error from
    ''' the call is thrown here, not from the Begin method.
    ''' </summary>
    Public Function Endfensavo_get_valid_calendars(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rejects an IAsyncResult that this proxy's BeginInvoke did not produce, which
        ' is why the pairing noted on the Begin method matters.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing, so handlers receive Nothing as UserState and cannot match
    ''' the event to one particular request.
    ''' </summary>
    Public Overloads Sub fensavo_get_valid_calendarsAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_no As String, ByVal the_date As Date)
        Me.fensavo_get_valid_calendarsAsync(company_id, company_key, choice, object_no, the_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start that returns once the request is handed off. The DataSet arrives later
    ''' through fensavo_get_valid_calendarsCompleted, not as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_valid_calendarsAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_no As String, ByVal the_date As Date, ByVal userState As Object)
        ' The delegate is created on the first Async call and then reused by every later call, so
        ' all calls for this operation report through one handler.
        If (Me.fensavo_get_valid_calendarsOperationCompleted Is Nothing) Then
            Me.fensavo_get_valid_calendarsOperationCompleted = AddressOf Me.Onfensavo_get_valid_calendarsOperationCompleted
        End If
        ' InvokeAsync runs the callback through the synchronization context that is current when
        ' the call starts, so a call made from a UI thread gets its event back on that thread.
        ' userState travels to the event and is also the token CancelAsync takes.
        Me.InvokeAsync("fensavo_get_valid_calendars", New Object() {company_id, company_key, choice, object_no, the_date}, Me.fensavo_get_valid_calendarsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion from InvokeAsync into the typed event. When no handler is
    ''' subscribed, the outcome is dropped without notice, including any error.
    ''' </summary>
    Private Sub Onfensavo_get_valid_calendarsOperationCompleted(ByVal arg As Object)
        ' fensavo_get_valid_calendarsCompletedEvent is the delegate behind the Completed event in
        ' Visual Basic, and it stays Nothing until a handler is added.
        If (Not (Me.fensavo_get_valid_calendarsCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' calls started by the Async overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. Subscribers should
            ' check Error and Cancelled before reading the result, because a failed or cancelled
            ' call has no usable reply.
            RaiseEvent fensavo_get_valid_calendarsCompleted(Me, New fensavo_get_valid_calendarsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the creation call to its SOAP action. The Date arguments are written as XML dateTime
    ''' text by the serializer, and the reply is one String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_new_calendar", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_new_calendar(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal from_date As Date, ByVal to_date As Date) As String
        ' Array position decides which element a value lands in. For example, listing to_date
        ' before from_date would send the end date inside the from_date element.
        Dim results() As Object = Me.Invoke("fensavo_new_calendar", New Object() {company_id, company_key, who, calendar_id, calendar_template_id, from_date, to_date})
        ' The String is returned as received. This client does not read it as success or failure;
        ' only a thrown exception marks a failed call.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_new_calendar(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal from_date As Date, ByVal to_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven values go into the request in the same order as the blocking call, followed by
        ' the callback and state that BeginInvoke keeps for completion.
        Return Me.BeginInvoke("fensavo_new_calendar", New Object() {company_id, company_key, who, calendar_id, calendar_template_id, from_date, to_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by Beginfensavo_new_calendar and returns its String reply.
    ''' </summary>
    Public Function Endfensavo_new_calendar(ByVal asyncResult As System.IAsyncResult) As String
        ' A creation that failed remotely surfaces here as an exception, so code that only checks
        ' the returned String never sees the failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the creation with userState Nothing, so UserState in the event is Nothing and
    ''' CancelAsync cannot target this call by token.
    ''' </summary>
    Public Overloads Sub fensavo_new_calendarAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal from_date As Date, ByVal to_date As Date)
        Me.fensavo_new_calendarAsync(company_id, company_key, who, calendar_id, calendar_template_id, from_date, to_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking creation. The String reply arrives later through fensavo_new_calendarCompleted,
    ''' raised by the handler below.
    ''' </summary>
    Public Overloads Sub fensavo_new_calendarAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal from_date As Date, ByVal to_date As Date, ByVal userState As Object)
        ' The field is filled only once, so concurrent calls share one delegate; any per-call data
        ' has to travel in userState.
        If (Me.fensavo_new_calendarOperationCompleted Is Nothing) Then
            Me.fensavo_new_calendarOperationCompleted = AddressOf Me.Onfensavo_new_calendarOperationCompleted
        End If
        ' The argument array matches the blocking overload, so both paths send the same wrapped
        ' request.
        Me.InvokeAsync("fensavo_new_calendar", New Object() {company_id, company_key, who, calendar_id, calendar_template_id, from_date, to_date}, Me.fensavo_new_calendarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the creation call. It runs only for requests started through
    ''' fensavo_new_calendarAsync.
    ''' </summary>
    Private Sub Onfensavo_new_calendarOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event leaves this delegate Nothing, and the result is then discarded.
        If (Not (Me.fensavo_new_calendarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results array along with Error, Cancelled and the
            ' caller's UserState.
            RaiseEvent fensavo_new_calendarCompleted(Me, New fensavo_new_calendarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the same creation request as fensavo_new_calendar, except that the dates travel as
    ''' raw strings. The client neither parses nor validates them, so their format must be one the
    ''' server accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_new_calendar_15_2_69", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_new_calendar_15_2_69(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal strfrom_date As String, ByVal strto_date As String) As String
        ' The arguments mirror fensavo_new_calendar position for position, with the two date
        ' strings in the slots where that method sends Date values.
        Dim results() As Object = Me.Invoke("fensavo_new_calendar_15_2_69", New Object() {company_id, company_key, who, calendar_id, calendar_template_id, strfrom_date, strto_date})
        ' Slot 0 is cast to String, giving Nothing when the reply element is absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_new_calendar_15_2_69. Its result cannot be read through
    ''' Endfensavo_new_calendar.
    ''' </summary>
    Public Function Beginfensavo_new_calendar_15_2_69(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal strfrom_date As String, ByVal strto_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same seven-slot array as the blocking call, with the string dates passed
        ' through untouched.
        Return Me.BeginInvoke("fensavo_new_calendar_15_2_69", New Object() {company_id, company_key, who, calendar_id, calendar_template_id, strfrom_date, strto_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the String reply of a call begun with Beginfensavo_new_calendar_15_2_69, blocking if
    ''' that reply has not arrived yet.
    ''' </summary>
    Public Function Endfensavo_new_calendar_15_2_69(ByVal asyncResult As System.IAsyncResult) As String
        ' Faults raised by the server for unaccepted date strings are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing, so the event cannot be tied back to this particular
    ''' request.
    ''' </summary>
    Public Overloads Sub fensavo_new_calendar_15_2_69Async(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal strfrom_date As String, ByVal strto_date As String)
        Me.fensavo_new_calendar_15_2_69Async(company_id, company_key, who, calendar_id, calendar_template_id, strfrom_date, strto_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the string-date creation. The reply arrives through
    ''' fensavo_new_calendar_15_2_69Completed.
    ''' </summary>
    Public Overloads Sub fensavo_new_calendar_15_2_69Async(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal calendar_id As Integer, ByVal calendar_template_id As Integer, ByVal strfrom_date As String, ByVal strto_date As String, ByVal userState As Object)
        ' Created on first use and then reused, kept separate from the fensavo_new_calendar
        ' delegate so the two operations raise different events.
        If (Me.fensavo_new_calendar_15_2_69OperationCompleted Is Nothing) Then
            Me.fensavo_new_calendar_15_2_69OperationCompleted = AddressOf Me.Onfensavo_new_calendar_15_2_69OperationCompleted
        End If
        ' The operation name here selects both the SOAP action and the completion event, so it
        ' must match the blocking method's name.
        Me.InvokeAsync("fensavo_new_calendar_15_2_69", New Object() {company_id, company_key, who, calendar_id, calendar_template_id, strfrom_date, strto_date}, Me.fensavo_new_calendar_15_2_69OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of the string-date creation to its typed event.
    ''' </summary>
    Private Sub Onfensavo_new_calendar_15_2_69OperationCompleted(ByVal arg As Object)
        ' With no subscriber the delegate is Nothing and the outcome is ignored.
        If (Not (Me.fensavo_new_calendar_15_2_69CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded as InvokeAsync reported them.
            RaiseEvent fensavo_new_calendar_15_2_69Completed(Me, New fensavo_new_calendar_15_2_69CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the template check to its SOAP action. It sends company_id, company_key and one
    ''' template id, and returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_check_days_in_calendar_template", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_check_days_in_calendar_template(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer) As String
        ' Three slots in signature order. calendar_template_id is written as an integer element.
        Dim results() As Object = Me.Invoke("fensavo_check_days_in_calendar_template", New Object() {company_id, company_key, calendar_template_id})
        ' The String is returned as received, and the client adds no interpretation of it.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_check_days_in_calendar_template(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the check without blocking, and the same three-value array is sent.
        Return Me.BeginInvoke("fensavo_check_days_in_calendar_template", New Object() {company_id, company_key, calendar_template_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from Beginfensavo_check_days_in_calendar_template. It blocks
    ''' until that call completes.
    ''' </summary>
    Public Function Endfensavo_check_days_in_calendar_template(ByVal asyncResult As System.IAsyncResult) As String
        ' Errors from the call are rethrown here rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing, so the completed event reports no state.
    ''' </summary>
    Public Overloads Sub fensavo_check_days_in_calendar_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer)
        Me.fensavo_check_days_in_calendar_templateAsync(company_id, company_key, calendar_template_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based check whose String result is delivered through
    ''' fensavo_check_days_in_calendar_templateCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_check_days_in_calendar_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer, ByVal userState As Object)
        ' Filled the first time any caller uses this Async form, and then shared by every later
        ' call.
        If (Me.fensavo_check_days_in_calendar_templateOperationCompleted Is Nothing) Then
            Me.fensavo_check_days_in_calendar_templateOperationCompleted = AddressOf Me.Onfensavo_check_days_in_calendar_templateOperationCompleted
        End If
        ' userState goes back unchanged in the event and can be passed to CancelAsync to cancel
        ' this pending call.
        Me.InvokeAsync("fensavo_check_days_in_calendar_template", New Object() {company_id, company_key, calendar_template_id}, Me.fensavo_check_days_in_calendar_templateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relay for the template check. Calls started by the Begin method do not pass through here.
    ''' </summary>
    Private Sub Onfensavo_check_days_in_calendar_templateOperationCompleted(ByVal arg As Object)
        ' Nothing while no handler is subscribed, in which case the result is not delivered
        ' anywhere.
        If (Not (Me.fensavo_check_days_in_calendar_templateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw completion data, and the subscriber checks Error before
            ' using the result.
            RaiseEvent fensavo_check_days_in_calendar_templateCompleted(Me, New fensavo_check_days_in_calendar_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the schedule request to its SOAP action. Only company_id and company_key are sent, and
    ''' a DataSet comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_daytype_schedule", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_daytype_schedule(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A two-slot array. Invoke serializes it into the wrapped request element named after the
        ' operation.
        Dim results() As Object = Me.Invoke("fensavo_get_daytype_schedule", New Object() {company_id, company_key})
        ' Returns Nothing if the reply holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_daytype_schedule(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the schedule request. asyncState is returned through the
        ' IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_daytype_schedule", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the schedule call and returns its DataSet, blocking until the reply arrives.
    ''' </summary>
    Public Function Endfensavo_get_daytype_schedule(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any transport or SOAP fault is thrown from this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_daytype_scheduleAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_daytype_scheduleAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based schedule request, whose DataSet arrives through
    ''' fensavo_get_daytype_scheduleCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_daytype_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' One delegate per operation, created lazily and reused for every later Async call.
        If (Me.fensavo_get_daytype_scheduleOperationCompleted Is Nothing) Then
            Me.fensavo_get_daytype_scheduleOperationCompleted = AddressOf Me.Onfensavo_get_daytype_scheduleOperationCompleted
        End If
        ' The callback is posted to the starting thread's synchronization context when one exists.
        Me.InvokeAsync("fensavo_get_daytype_schedule", New Object() {company_id, company_key}, Me.fensavo_get_daytype_scheduleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relay from InvokeAsync to the typed schedule event.
    ''' </summary>
    Private Sub Onfensavo_get_daytype_scheduleOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completed schedule is dropped.
        If (Not (Me.fensavo_get_daytype_scheduleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards all four completion values unchanged.
            RaiseEvent fensavo_get_daytype_scheduleCompleted(Me, New fensavo_get_daytype_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This returns a DataSet of many rows, unlike fensavo_get_internal_activity_type_user, which
    ''' returns a single String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_internal_activity_types", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Same two-argument shape as the day-type schedule request, sent under a different
        ' operation name.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_types", New Object() {company_id, company_key})
        ' Cast of slot 0 to DataSet, which is Nothing when the reply carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_get_internal_activity_types. EndInvoke must be called once for
    ''' each Begin call.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends company_id and company_key. The callback fires when the reply or an error is
        ' ready.
        Return Me.BeginInvoke("fensavo_get_internal_activity_types", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call behind asyncResult finishes, then returns its DataSet.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Faults from the activity type request are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_typesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_internal_activity_typesAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based activity type request, whose DataSet is delivered via
    ''' fensavo_get_internal_activity_typesCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily created once and reused for each later call of this operation.
        If (Me.fensavo_get_internal_activity_typesOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_typesOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_typesOperationCompleted
        End If
        ' userState must differ between calls meant to be cancelled separately, because
        ' CancelAsync finds the call by it.
        Me.InvokeAsync("fensavo_get_internal_activity_types", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_typesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the activity type list.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_typesOperationCompleted(ByVal arg As Object)
        ' The event's delegate is Nothing until a handler is attached, and results are discarded
        ' in that case.
        If (Not (Me.fensavo_get_internal_activity_typesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState to the typed args.
            RaiseEvent fensavo_get_internal_activity_typesCompleted(Me, New fensavo_get_internal_activity_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the per-user lookup to its SOAP action. username is sent as a third element, and the
    ''' reply is a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_internal_activity_type_user", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_type_user(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As String
        ' Argument order company_id, company_key, username must match the parameter list, because
        ' elements are named by position.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_type_user", New Object() {company_id, company_key, username})
        ' Returns the reply as a String, or Nothing when it is empty.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_get_internal_activity_type_user. Calling End before the reply
    ''' arrives blocks the calling thread.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_type_user(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_internal_activity_type_user", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the String from a call begun with Beginfensavo_get_internal_activity_type_user.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_type_user(ByVal asyncResult As System.IAsyncResult) As String
        ' A remote fault is rethrown at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_type_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        Me.fensavo_get_internal_activity_type_userAsync(company_id, company_key, username, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based per-user lookup, whose String arrives through
    ''' fensavo_get_internal_activity_type_userCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_type_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        ' Created on the first Async call, then shared by all later calls.
        If (Me.fensavo_get_internal_activity_type_userOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_type_userOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_type_userOperationCompleted
        End If
        ' The handler runs through the captured synchronization context, and userState is handed
        ' back in the event.
        Me.InvokeAsync("fensavo_get_internal_activity_type_user", New Object() {company_id, company_key, username}, Me.fensavo_get_internal_activity_type_userOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relay for the per-user lookup.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_type_userOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the lookup result goes nowhere.
        If (Not (Me.fensavo_get_internal_activity_type_userCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded unchanged.
            RaiseEvent fensavo_get_internal_activity_type_userCompleted(Me, New fensavo_get_internal_activity_type_userCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two string pieces join into one action value ending in the full operation name, so the
    ''' split does not change what is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_internal_activity_type_functi"& _ 
        "on", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_type_function(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_type As String) As String
        ' Sends internal_activity_type as a String element, even though elsewhere activity types
        ' come back inside a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_type_function", New Object() {company_id, company_key, internal_activity_type})
        ' The String reply is returned as received.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_get_internal_activity_type_function.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_type_function(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three slots as the blocking call.
        Return Me.BeginInvoke("fensavo_get_internal_activity_type_function", New Object() {company_id, company_key, internal_activity_type}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call and returns its String, blocking if the reply is still pending.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_type_function(ByVal asyncResult As System.IAsyncResult) As String
        ' Errors met by the call surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_type_functionAsync(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_type As String)
        Me.fensavo_get_internal_activity_type_functionAsync(company_id, company_key, internal_activity_type, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form, whose String is delivered through
    ''' fensavo_get_internal_activity_type_functionCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_type_functionAsync(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_type As String, ByVal userState As Object)
        ' Filled on first use, then reused.
        If (Me.fensavo_get_internal_activity_type_functionOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_type_functionOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_type_functionOperationCompleted
        End If
        ' The operation name string must equal the blocking method's name, because InvokeAsync
        ' reads the SOAP binding from that method.
        Me.InvokeAsync("fensavo_get_internal_activity_type_function", New Object() {company_id, company_key, internal_activity_type}, Me.fensavo_get_internal_activity_type_functionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relay for the function lookup.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_type_functionOperationCompleted(ByVal arg As Object)
        ' Nothing while unsubscribed, and the outcome is then dropped.
        If (Not (Me.fensavo_get_internal_activity_type_functionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data unchanged.
            RaiseEvent fensavo_get_internal_activity_type_functionCompleted(Me, New fensavo_get_internal_activity_type_functionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the group list request. It takes the same two identifiers as the activity type list
    ''' and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_internal_activity_groups", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_groups(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two slots in signature order.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_groups", New Object() {company_id, company_key})
        ' Yields Nothing when the reply has no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_get_internal_activity_groups. Its fault, if any, surfaces in that
    ''' End call.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_groups(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the two identifiers and returns at once with an IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_internal_activity_groups", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the group list call finishes and returns its DataSet.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_groups(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' This is where a fault from that call is thrown.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_groupsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_internal_activity_groupsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based group list request, reported via fensavo_get_internal_activity_groupsCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' A single delegate is created lazily and shared by later calls.
        If (Me.fensavo_get_internal_activity_groupsOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_groupsOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_groupsOperationCompleted
        End If
        ' userState comes back in the event and can be used with CancelAsync.
        Me.InvokeAsync("fensavo_get_internal_activity_groups", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_groupsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relay for the group list.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_groupsOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the group list is discarded.
        If (Not (Me.fensavo_get_internal_activity_groupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion values through to the typed args.
            RaiseEvent fensavo_get_internal_activity_groupsCompleted(Me, New fensavo_get_internal_activity_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the action list request. It sends two identifiers and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_internal_activity_actions", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_actions(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-slot array, serialized as the wrapped request.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_actions", New Object() {company_id, company_key})
        ' Nothing when no DataSet came back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_get_internal_activity_actions.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_actions(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the action request without blocking.
        Return Me.BeginInvoke("fensavo_get_internal_activity_actions", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet once the call finishes, and blocks until then.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_actions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_actionsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_internal_activity_actionsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based action request, reported via fensavo_get_internal_activity_actionsCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_actionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily created once and reused.
        If (Me.fensavo_get_internal_activity_actionsOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_actionsOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_actionsOperationCompleted
        End If
        ' The callback runs through the synchronization context captured at this call.
        Me.InvokeAsync("fensavo_get_internal_activity_actions", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_actionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relay for the action list.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_actionsOperationCompleted(ByVal arg As Object)
        ' The event delegate is Nothing when nobody listens, and the result is then dropped.
        If (Not (Me.fensavo_get_internal_activity_actionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged.
            RaiseEvent fensavo_get_internal_activity_actionsCompleted(Me, New fensavo_get_internal_activity_actionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two string pieces concatenate into one action value, so the action still ends in the
    ''' full operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.calendar-service.example/ws/Service1/fensavo_get_internal_activity_action_list"& _ 
        "", RequestNamespace:="http://www.calendar-service.example/ws/Service1", ResponseNamespace:="http://www.calendar-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_action_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal username As String) As System.Data.DataSet
        ' Five slots in signature order. choice goes as an integer, object_id and username as
        ' strings.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list", New Object() {company_id, company_key, choice, object_id, username})
        ' Cast of slot 0 to DataSet, which is Nothing on an empty reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Pair this with Endfensavo_get_internal_activity_action_list. The argument order must match
    ''' the blocking call above.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_action_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same five-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_internal_activity_action_list", New Object() {company_id, company_key, choice, object_id, username}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call, blocking if needed, and returns the DataSet.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_action_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Faults from the action list request are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing, so the event carries no state.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_action_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal username As String)
        Me.fensavo_get_internal_activity_action_listAsync(company_id, company_key, choice, object_id, username, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based action list request. The result arrives later rather than being returned.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_action_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal object_id As String, ByVal username As String, ByVal userState As Object)
        ' The delegate is created on the first call and then shared by every later call.
        If (Me.fensavo_get_internal_activity_action_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_action_listOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_listOperationCompleted
        End If
        ' Hands the five arguments and the shared delegate to InvokeAsync, which returns once the
        ' request is queued.
        Me.InvokeAsync("fensavo_get_internal_activity_action_list", New Object() {company_id, company_key, choice, object_id, username}, Me.fensavo_get_internal_activity_action_listOperationCompleted, userState)
    End Sub
    
End Class
