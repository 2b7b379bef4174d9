' Client-side proxy members that send SOAP requests for operations covering stop-reason graph
' reports, order approval signing, latest-activity lookup, print job polling and status updates,
' machine stop reporting, tool status by card number, and calendar recreation and adjustments. An
' operation can be called three ways: blocking through Invoke, as a Begin/End pair over
' BeginInvoke and EndInvoke that hands back an IAsyncResult, or event-based through an XxxAsync
' overload pair that calls InvokeAsync and later raises a matching Completed event. Every call
' packs its arguments into an Object array in the service's parameter order, with company_id and
' company_key always first, and reads the single return value from slot 0 of the results array. On
' the event-based path, each operation has two pieces of state: a completion delegate that is
' created once and cached in a field, and the event's backing field, which is checked before the
' event is raised.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Data

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Overload for callers that need no correlation token; it forwards every argument unchanged
    ''' and passes Nothing as userState, so handlers of the Completed event see Nothing in UserState
    ''' and cannot use it to tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_graph_16_1_30Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
        Me.fensavo_report_time_per_stopreason_graph_16_1_30Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the 16_1_30 graph report without blocking; the DataSet arrives later through the
    ''' 16_1_30 Completed event instead of a return value, and userState comes back unchanged in the
    ''' event args and is also the token CancelAsync uses to find this call.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_graph_16_1_30Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in this field, so every later
        ' call reuses the same delegate instead of building a new one.
        If (Me.fensavo_report_time_per_stopreason_graph_16_1_30OperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_graph_16_1_30OperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_graph_16_1_30OperationCompleted
        End If
        ' Seventeen values go over in the service's parameter order, with the two availability
        ' levels as Integers at the end; InvokeAsync captures the caller's synchronization
        ' context, so the completion handler below runs there, for example on the UI thread that
        ' started the call.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_graph_16_1_30", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level}, Me.fensavo_report_time_per_stopreason_graph_16_1_30OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the raw completion that InvokeAsync reports and turns it into the typed 16_1_30
    ''' Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_graph_16_1_30OperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached; in that case
        ' the finished call's results are dropped and nothing is raised.
        If (Not (Me.fensavo_report_time_per_stopreason_graph_16_1_30CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs as a plain Object; the
            ' cast exposes the results array and the status flags.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed along with Results, so a handler must check them
            ' before using the results; a failure on this path reaches the handler through Error
            ' rather than being thrown to whoever called the Async method.
            RaiseEvent fensavo_report_time_per_stopreason_graph_16_1_30Completed(Me, New fensavo_report_time_per_stopreason_graph_16_1_30CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' With the wrapped document/literal style, the request is a single element in the request
    ''' namespace whose children are named after the VB parameters, so renaming a parameter here
    ''' changes the XML the server receives; this operation takes include_run_time after the two
    ''' availability levels.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_graph_16_1_31", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_time_per_stopreason_graph_16_1_31(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal include_run_time As Boolean) As System.Data.DataSet
        ' Invoke finds this method's attribute by the name string, serializes the eighteen values
        ' in array order, blocks until the response arrives or the client Timeout passes, and
        ' throws on a SOAP fault or a transport error instead of returning.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_graph_16_1_31", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level, include_run_time})
        ' The wrapped response carries one return value, so the results array has a single slot;
        ' if the response holds no DataSet, this cast yields Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends the same eighteen-value request as the blocking call but returns at once; callback
    ''' runs when the response is in, and asyncState is exposed as the AsyncState of the returned
    ''' IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_graph_16_1_31(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal include_run_time As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string and argument order must match the synchronous call, because both look up
        ' the same attributed method to build the request.
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_graph_16_1_31", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level, include_run_time}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Takes the IAsyncResult from the matching Begin call; EndInvoke waits if the response has not
    ''' yet arrived and rethrows any exception raised during the call.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_graph_16_1_31(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the same single result slot as the synchronous version, so both paths yield the
        ' same DataSet for the same reply.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState, leaving this call without a distinct token in the Completed
    ''' event args.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_graph_16_1_31Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal include_run_time As Boolean)
        Me.fensavo_report_time_per_stopreason_graph_16_1_31Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level, include_run_time, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the 16_1_31 graph report; the DataSet reaches subscribers of the 16_1_31
    ''' Completed event, which runs on the context captured when this method was called.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_graph_16_1_31Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal include_run_time As Boolean, ByVal userState As Object)
        ' Each operation has its own cached delegate field, so this one only ever routes
        ' completions to the 16_1_31 handler.
        If (Me.fensavo_report_time_per_stopreason_graph_16_1_31OperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_graph_16_1_31OperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_graph_16_1_31OperationCompleted
        End If
        ' include_run_time travels as the eighteenth and last element, the same position the
        ' synchronous and Begin calls use.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_graph_16_1_31", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level, include_run_time}, Me.fensavo_report_time_per_stopreason_graph_16_1_31OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Translates the raw InvokeAsync completion into the typed 16_1_31 event.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_graph_16_1_31OperationCompleted(ByVal arg As Object)
        ' Without a subscriber there is nobody to notify, so the completion is ignored.
        If (Not (Me.fensavo_report_time_per_stopreason_graph_16_1_31CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the whole results array along with the error, the cancel flag
            ' and the caller's token; a successful reply still has its DataSet in slot 0, as the
            ' blocking call reads it.
            RaiseEvent fensavo_report_time_per_stopreason_graph_16_1_31Completed(Me, New fensavo_report_time_per_stopreason_graph_16_1_31CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends an Integer order number, a Boolean flag and an employee string, and returns the
    ''' server's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_approved_sign_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_approved_sign_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal bolSet_value As Boolean, ByVal strEmployee As String) As String
        ' Because the parameter style is wrapped, p_order goes out as an int element and
        ' bolSet_value as a boolean element, each named after its VB parameter.
        Dim results() As Object = Me.Invoke("fensavo_approved_sign_by_p_order", New Object() {company_id, company_key, p_order, bolSet_value, strEmployee})
        ' If the reply holds no string, this cast yields Nothing rather than an empty string, so
        ' callers that compare the reply should allow for Nothing.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin half of the approval call; the five values keep the synchronous order, and the caller
    ''' must later pass the returned IAsyncResult to the matching End method.
    ''' </summary>
    Public Function Beginfensavo_approved_sign_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal bolSet_value As Boolean, ByVal strEmployee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_approved_sign_by_p_order", New Object() {company_id, company_key, p_order, bolSet_value, strEmployee}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke blocks until the approval reply is in and rethrows the call's exception if it
    ''' failed.
    ''' </summary>
    Public Function Endfensavo_approved_sign_by_p_order(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState for callers that start only one approval call at a time.
    ''' </summary>
    Public Overloads Sub fensavo_approved_sign_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal bolSet_value As Boolean, ByVal strEmployee As String)
        Me.fensavo_approved_sign_by_p_orderAsync(company_id, company_key, p_order, bolSet_value, strEmployee, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based approval call; the string reply reaches handlers of the approval Completed event
    ''' instead of being returned here.
    ''' </summary>
    Public Overloads Sub fensavo_approved_sign_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal bolSet_value As Boolean, ByVal strEmployee As String, ByVal userState As Object)
        ' The completion delegate is built once, on the first event-based approval call, and
        ' reused after that.
        If (Me.fensavo_approved_sign_by_p_orderOperationCompleted Is Nothing) Then
            Me.fensavo_approved_sign_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_approved_sign_by_p_orderOperationCompleted
        End If
        ' The five values keep the same order as the Invoke and BeginInvoke calls for this
        ' operation.
        Me.InvokeAsync("fensavo_approved_sign_by_p_order", New Object() {company_id, company_key, p_order, bolSet_value, strEmployee}, Me.fensavo_approved_sign_by_p_orderOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the captured context and raises the approval event only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_approved_sign_by_p_orderOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_approved_sign_by_p_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and the caller's token are copied over unchanged, so handlers can
            ' tell a failed or cancelled call from a reply.
            RaiseEvent fensavo_approved_sign_by_p_orderCompleted(Me, New fensavo_approved_sign_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends an Integer activity_id and a machine_id string and returns the server's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_latest_started_activity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_latest_started_activity(ByVal company_id As String, ByVal company_key As String, ByVal activity_id As Integer, ByVal machine_id As String) As String
        ' Blocks the calling thread for the whole round trip; the Begin or Async forms keep a UI
        ' thread responsive.
        Dim results() As Object = Me.Invoke("fensavo_get_latest_started_activity", New Object() {company_id, company_key, activity_id, machine_id})
        ' A reply with no string value comes back as Nothing from this cast.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Starts the activity lookup in the background; asyncState rides along on the returned
    ''' IAsyncResult for the callback to read.
    ''' </summary>
    Public Function Beginfensavo_get_latest_started_activity(ByVal company_id As String, ByVal company_key As String, ByVal activity_id As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_latest_started_activity", New Object() {company_id, company_key, activity_id, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits on the given IAsyncResult and rethrows any failure from the lookup.
    ''' </summary>
    Public Function Endfensavo_get_latest_started_activity(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Overload without a correlation token; userState is Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_latest_started_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal activity_id As Integer, ByVal machine_id As String)
        Me.fensavo_get_latest_started_activityAsync(company_id, company_key, activity_id, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' The activity lookup's string reply arrives through its own Completed event, raised on the
    ''' context captured here.
    ''' </summary>
    Public Overloads Sub fensavo_get_latest_started_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal activity_id As Integer, ByVal machine_id As String, ByVal userState As Object)
        ' Lazy one-time setup of this operation's completion delegate.
        If (Me.fensavo_get_latest_started_activityOperationCompleted Is Nothing) Then
            Me.fensavo_get_latest_started_activityOperationCompleted = AddressOf Me.Onfensavo_get_latest_started_activityOperationCompleted
        End If
        ' Four values: the two credentials, then activity_id as an Integer and machine_id as text,
        ' in the service's order.
        Me.InvokeAsync("fensavo_get_latest_started_activity", New Object() {company_id, company_key, activity_id, machine_id}, Me.fensavo_get_latest_started_activityOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the InvokeAsync completion into the typed activity lookup event.
    ''' </summary>
    Private Sub Onfensavo_get_latest_started_activityOperationCompleted(ByVal arg As Object)
        ' No handler attached means the reply is dropped.
        If (Not (Me.fensavo_get_latest_started_activityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_latest_started_activityCompleted(Me, New fensavo_get_latest_started_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the company credentials and returns a DataSet; the name string given to Invoke
    ''' must equal this method's name exactly, because the client finds this attribute by that name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_new_generic_print_jobs", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_new_generic_print_jobs(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only two values are sent, so nothing beyond the credentials selects which print jobs
        ' come back.
        Dim results() As Object = Me.Invoke("fensavo_get_new_generic_print_jobs", New Object() {company_id, company_key})
        ' Callers should allow for Nothing as well as a DataSet with no rows.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Background form of the print job poll; the callback receives the IAsyncResult, which must be
    ''' passed to the matching End method.
    ''' </summary>
    Public Function Beginfensavo_get_new_generic_print_jobs(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_new_generic_print_jobs", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke waits for the poll reply and rethrows any exception from the call.
    ''' </summary>
    Public Function Endfensavo_get_new_generic_print_jobs(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_new_generic_print_jobsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_new_generic_print_jobsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based print job poll; overlapping polls can be told apart only through distinct
    ''' userState values.
    ''' </summary>
    Public Overloads Sub fensavo_get_new_generic_print_jobsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The cached delegate is shared by all event-based polls on this instance.
        If (Me.fensavo_get_new_generic_print_jobsOperationCompleted Is Nothing) Then
            Me.fensavo_get_new_generic_print_jobsOperationCompleted = AddressOf Me.Onfensavo_get_new_generic_print_jobsOperationCompleted
        End If
        ' The same two-value array as the blocking and Begin forms.
        Me.InvokeAsync("fensavo_get_new_generic_print_jobs", New Object() {company_id, company_key}, Me.fensavo_get_new_generic_print_jobsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the print job poll event on the captured context when a handler exists.
    ''' </summary>
    Private Sub Onfensavo_get_new_generic_print_jobsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_new_generic_print_jobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the DataSet slot; Error and Cancelled tell the handler whether it is
            ' valid.
            RaiseEvent fensavo_get_new_generic_print_jobsCompleted(Me, New fensavo_get_new_generic_print_jobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a record number as an Integer and a status as free text, and returns a DataSet rather
    ''' than a simple success flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_generic_print_job_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_generic_print_job_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String) As System.Data.DataSet
        ' record_no and status follow the credentials in that order; swapping them would fail,
        ' since the service expects an int element first.
        Dim results() As Object = Me.Invoke("fensavo_update_generic_print_job_status", New Object() {company_id, company_key, record_no, status})
        ' As with the other DataSet operations, a reply with no DataSet yields Nothing here.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Background status update; asyncState is returned on the IAsyncResult for the callback.
    ''' </summary>
    Public Function Beginfensavo_update_generic_print_job_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_generic_print_job_status", New Object() {company_id, company_key, record_no, status}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the status update and rethrows its failure, if any.
    ''' </summary>
    Public Function Endfensavo_update_generic_print_job_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the correlation token.
    ''' </summary>
    Public Overloads Sub fensavo_update_generic_print_job_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String)
        Me.fensavo_update_generic_print_job_statusAsync(company_id, company_key, record_no, status, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based status update; the resulting DataSet reaches handlers of the status update
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_update_generic_print_job_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal userState As Object)
        ' One delegate per operation, created on the first event-based call.
        If (Me.fensavo_update_generic_print_job_statusOperationCompleted Is Nothing) Then
            Me.fensavo_update_generic_print_job_statusOperationCompleted = AddressOf Me.Onfensavo_update_generic_print_job_statusOperationCompleted
        End If
        ' Same four-value order as the synchronous call.
        Me.InvokeAsync("fensavo_update_generic_print_job_status", New Object() {company_id, company_key, record_no, status}, Me.fensavo_update_generic_print_job_statusOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the raw completion into the typed status update event.
    ''' </summary>
    Private Sub Onfensavo_update_generic_print_job_statusOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_generic_print_job_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The caller's userState is passed back so a handler can match the reply to the update
            ' it started.
            RaiseEvent fensavo_update_generic_print_job_statusCompleted(Me, New fensavo_update_generic_print_job_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Here shift_from and shift_to are Integers, unlike the string shift range of the graph
    ''' reports, and the department, category and zone ranges come in a different order under
    ''' shortened names; argument lists cannot be copied between these operations without
    ''' reordering.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_stop", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_machine_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal cat_from As String, ByVal cat_to As String, ByVal dep_from As String, ByVal dep_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal delete_previous_records As Short, ByVal return_results As Short) As System.Data.DataSet
        ' Eighteen values; delete_previous_records and return_results are Short values sent as
        ' short elements, placed after the zone range.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_stop", New Object() {company_id, company_key, machine_from, machine_to, start_date, stop_date, stop_reason, username, shift_from, shift_to, cat_from, cat_to, dep_from, dep_to, zone_from, zone_to, delete_previous_records, return_results})
        ' The reply's DataSet, or Nothing when the response holds none.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Background machine stop report with the same eighteen values in the same order as the
    ''' synchronous call.
    ''' </summary>
    Public Function Beginfensavo_report_machine_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal cat_from As String, ByVal cat_to As String, ByVal dep_from As String, ByVal dep_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_machine_stop", New Object() {company_id, company_key, machine_from, machine_to, start_date, stop_date, stop_reason, username, shift_from, shift_to, cat_from, cat_to, dep_from, dep_to, zone_from, zone_to, delete_previous_records, return_results}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the machine stop reply and rethrows any exception from it.
    ''' </summary>
    Public Function Endfensavo_report_machine_stop(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal cat_from As String, ByVal cat_to As String, ByVal dep_from As String, ByVal dep_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal delete_previous_records As Short, ByVal return_results As Short)
        Me.fensavo_report_machine_stopAsync(company_id, company_key, machine_from, machine_to, start_date, stop_date, stop_reason, username, shift_from, shift_to, cat_from, cat_to, dep_from, dep_to, zone_from, zone_to, delete_previous_records, return_results, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based machine stop report; the DataSet reaches handlers of its Completed event on the
    ''' captured context.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal cat_from As String, ByVal cat_to As String, ByVal dep_from As String, ByVal dep_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal userState As Object)
        ' The delegate is cached on first use and reused for every later machine stop call.
        If (Me.fensavo_report_machine_stopOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_stopOperationCompleted = AddressOf Me.Onfensavo_report_machine_stopOperationCompleted
        End If
        ' The stop_reason and username strings sit between the date range and the Integer shift
        ' range.
        Me.InvokeAsync("fensavo_report_machine_stop", New Object() {company_id, company_key, machine_from, machine_to, start_date, stop_date, stop_reason, username, shift_from, shift_to, cat_from, cat_to, dep_from, dep_to, zone_from, zone_to, delete_previous_records, return_results}, Me.fensavo_report_machine_stopOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the machine stop event only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_report_machine_stopOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_machine_stopCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_machine_stopCompleted(Me, New fensavo_report_machine_stopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a card number string and returns an Integer rather than a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_status_from_Monitor_by_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_tool_status_from_Monitor_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As Integer
        ' Three values: the credentials, then the card number.
        Dim results() As Object = Me.Invoke("fensavo_get_tool_status_from_Monitor_by_card_no", New Object() {company_id, company_key, strCard_no})
        ' CType unboxes the Integer; if the slot were Nothing, VB would convert it to 0, so a zero
        ' result looks the same as a missing value.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Background form of the tool status lookup by card number.
    ''' </summary>
    Public Function Beginfensavo_get_tool_status_from_Monitor_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_tool_status_from_Monitor_by_card_no", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the lookup; the same unboxing to Integer applies as in the blocking call.
    ''' </summary>
    Public Function Endfensavo_get_tool_status_from_Monitor_by_card_no(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_tool_status_from_Monitor_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
        Me.fensavo_get_tool_status_from_Monitor_by_card_noAsync(company_id, company_key, strCard_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based tool status lookup; the Integer arrives boxed in the Completed event's results.
    ''' </summary>
    Public Overloads Sub fensavo_get_tool_status_from_Monitor_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
        ' The completion delegate is created only once.
        If (Me.fensavo_get_tool_status_from_Monitor_by_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_tool_status_from_Monitor_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_tool_status_from_Monitor_by_card_noOperationCompleted
        End If
        ' Same three-value order as the blocking call.
        Me.InvokeAsync("fensavo_get_tool_status_from_Monitor_by_card_no", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_tool_status_from_Monitor_by_card_noOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the tool status event when a handler exists; otherwise the reply is discarded.
    ''' </summary>
    Private Sub Onfensavo_get_tool_status_from_Monitor_by_card_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_tool_status_from_Monitor_by_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_tool_status_from_Monitor_by_card_noCompleted(Me, New fensavo_get_tool_status_from_Monitor_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a machine range as strings, a calendar range as Integers, a time range as strings, a
    ''' signature and bolAsynch, and returns a string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_recreate_calendar", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_recreate_calendar(ByVal company_id As String, ByVal company_key As String, ByVal strFrom_machine As String, ByVal strTo_machine As String, ByVal iFrom_calendar As Integer, ByVal iTo_calendar As Integer, ByVal strFrom_time As String, ByVal strTo_time As String, ByVal strSignature As String, ByVal bolAsynch As Boolean) As String
        ' bolAsynch is just one more value sent to the server; Invoke still blocks until the
        ' string reply arrives, whatever its value.
        Dim results() As Object = Me.Invoke("fensavo_recreate_calendar", New Object() {company_id, company_key, strFrom_machine, strTo_machine, iFrom_calendar, iTo_calendar, strFrom_time, strTo_time, strSignature, bolAsynch})
        ' A reply with no string comes back as Nothing.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Runs the call in the background regardless of bolAsynch. Pair it with
    ''' Endfensavo_recreate_calendar.
    ''' </summary>
    Public Function Beginfensavo_recreate_calendar(ByVal company_id As String, ByVal company_key As String, ByVal strFrom_machine As String, ByVal strTo_machine As String, ByVal iFrom_calendar As Integer, ByVal iTo_calendar As Integer, ByVal strFrom_time As String, ByVal strTo_time As String, ByVal strSignature As String, ByVal bolAsynch As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The ten values keep the synchronous order; callback and asyncState pass straight through
        ' to BeginInvoke.
        Return Me.BeginInvoke("fensavo_recreate_calendar", New Object() {company_id, company_key, strFrom_machine, strTo_machine, iFrom_calendar, iTo_calendar, strFrom_time, strTo_time, strSignature, bolAsynch}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits on the IAsyncResult and rethrows any failure of the calendar recreation call.
    ''' </summary>
    Public Function Endfensavo_recreate_calendar(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the correlation token.
    ''' </summary>
    Public Overloads Sub fensavo_recreate_calendarAsync(ByVal company_id As String, ByVal company_key As String, ByVal strFrom_machine As String, ByVal strTo_machine As String, ByVal iFrom_calendar As Integer, ByVal iTo_calendar As Integer, ByVal strFrom_time As String, ByVal strTo_time As String, ByVal strSignature As String, ByVal bolAsynch As Boolean)
        Me.fensavo_recreate_calendarAsync(company_id, company_key, strFrom_machine, strTo_machine, iFrom_calendar, iTo_calendar, strFrom_time, strTo_time, strSignature, bolAsynch, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based calendar recreation; the string reply reaches handlers of its Completed event on
    ''' the context captured here.
    ''' </summary>
    Public Overloads Sub fensavo_recreate_calendarAsync(ByVal company_id As String, ByVal company_key As String, ByVal strFrom_machine As String, ByVal strTo_machine As String, ByVal iFrom_calendar As Integer, ByVal iTo_calendar As Integer, ByVal strFrom_time As String, ByVal strTo_time As String, ByVal strSignature As String, ByVal bolAsynch As Boolean, ByVal userState As Object)
        ' One cached delegate per operation, created on first use.
        If (Me.fensavo_recreate_calendarOperationCompleted Is Nothing) Then
            Me.fensavo_recreate_calendarOperationCompleted = AddressOf Me.Onfensavo_recreate_calendarOperationCompleted
        End If
        ' bolAsynch is still sent as a value; how this client waits is set by the choice of
        ' method, not by that flag.
        Me.InvokeAsync("fensavo_recreate_calendar", New Object() {company_id, company_key, strFrom_machine, strTo_machine, iFrom_calendar, iTo_calendar, strFrom_time, strTo_time, strSignature, bolAsynch}, Me.fensavo_recreate_calendarOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Translates the raw completion into the typed calendar recreation event.
    ''' </summary>
    Private Sub Onfensavo_recreate_calendarOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_recreate_calendarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so handlers can tell a failed recreation
            ' from a reply.
            RaiseEvent fensavo_recreate_calendarCompleted(Me, New fensavo_recreate_calendarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the company credentials and returns a DataSet of calendar adjustments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_calendar_adjustments", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_calendar_adjustments(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks until the reply arrives; a SOAP fault or transport error is thrown from here.
        Dim results() As Object = Me.Invoke("fensavo_get_calendar_adjustments", New Object() {company_id, company_key})
        ' Nothing when the response holds no DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Must be matched by Endfensavo_get_calendar_adjustments with the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_calendar_adjustments(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same two-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_calendar_adjustments", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke waits for the adjustments reply if needed and rethrows any exception from the
    ''' call.
    ''' </summary>
    Public Function Endfensavo_get_calendar_adjustments(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads slot 0, the single wrapped return value.
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class
