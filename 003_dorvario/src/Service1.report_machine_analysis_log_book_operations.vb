' Calls report operations on a remote SOAP web service and returns each report as a DataSet. Apart
' from the first operation, which has only its userState Async overload and handler here, each
' operation comes as a blocking call, a Begin/End pair and two event-based Async overloads. All of
' them pass their arguments, in declared order, to the inherited Invoke, BeginInvoke/EndInvoke or
' InvokeAsync under the operation's name. The event-based path caches a completion delegate on
' first use. The private handler then turns InvokeCompletedEventArgs into the operation's typed
' Completed event, but only when a handler is subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the run/stop-time analysis request without blocking. The method returns at once, and
    ''' the DataSet arrives later through the matching Completed event. userState comes back
    ''' unchanged as UserState in that event. It is also the key CancelAsync uses to identify the
    ''' call, so give each pending call its own object if calls overlap.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_analysis_run_stop_time_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String, ByVal bolOrder_by_description As Boolean, ByVal userState As Object)
        ' The callback delegate is built only on the first call and kept in the field. Later calls
        ' reuse the same delegate instead of creating a new one per request.
        If (Me.fensavo_report_machine_analysis_run_stop_time_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_analysis_run_stop_time_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_machine_analysis_run_stop_time_3_0_NOperationCompleted
        End If
        ' The sixteen values must stay in the operation's parameter order, because the proxy maps
        ' array positions to parameters. Reordering them would send values under the wrong element
        ' names. Here status sits where the other analysis report has stop_reason, and the final
        ' flag is bolOrder_by_description.
        Me.InvokeAsync("fensavo_report_machine_analysis_run_stop_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description}, Me.fensavo_report_machine_analysis_run_stop_time_3_0_NOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' InvokeAsync calls this once the request ends. It runs on the synchronization context
    ''' captured when the call started, for example a forms UI thread, so subscribers can update
    ''' that context's objects directly.
    ''' </summary>
    Private Sub Onfensavo_report_machine_analysis_run_stop_time_3_0_NOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field. With no subscriber nothing is raised, and the
        ' outcome, including any Error, is discarded.
        If (Not (Me.fensavo_report_machine_analysis_run_stop_time_3_0_NCompletedEvent) Is Nothing) Then
            ' The argument is the InvokeCompletedEventArgs posted by the base class. It carries
            ' the results array together with the error, cancellation and state of this one call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A subscriber
            ' should read the result only when Error is Nothing and Cancelled is False.
            RaiseEvent fensavo_report_machine_analysis_run_stop_time_3_0_NCompleted(Me, New fensavo_report_machine_analysis_run_stop_time_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document style with wrapped parameters sends one request element named after the operation,
    ''' with the sixteen arguments as its children. Literal use serializes them by plain XML schema
    ''' rules. The SOAPAction and both namespaces must agree with the service description.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_analysis_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_machine_analysis_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal bolOrder_by_machine_id As Boolean) As System.Data.DataSet
        ' Blocks the calling thread until the response arrives. A SOAP fault from the service is
        ' thrown here as SoapException, and a transport failure as WebException.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_analysis_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, stop_reason, bolOrder_by_machine_id})
        ' Slot 0 of the results array holds the operation's return value. The cast gives Nothing
        ' if the response carried no DataSet, so check before touching Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request on the IAsyncResult pattern. callback may run on a worker thread
    ''' rather than the caller's thread, and asyncState is exposed as AsyncState on the returned
    ''' result.
    ''' </summary>
    Public Function Beginfensavo_report_machine_analysis_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal bolOrder_by_machine_id As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name selects the SOAP metadata declared on the synchronous method. The
        ' array must therefore keep that method's parameter order exactly.
        Return Me.BeginInvoke("fensavo_report_machine_analysis_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, stop_reason, bolOrder_by_machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Call once for each Begin, passing the IAsyncResult that Begin returned. It waits if the
    ''' request is still running and rethrows any fault or transport error from the call.
    ''' </summary>
    Public Function Endfensavo_report_machine_analysis_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload that forwards with userState Nothing, so subscribers see Nothing as
    ''' UserState for calls started this way.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_analysis_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal bolOrder_by_machine_id As Boolean)
        Me.fensavo_report_machine_analysis_3_0_NAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, stop_reason, bolOrder_by_machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Same event-based flow as the run/stop-time report: the callback is cached once, the request
    ''' is handed to InvokeAsync, and the DataSet is delivered through the machine-analysis
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_report_machine_analysis_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal bolOrder_by_machine_id As Boolean, ByVal userState As Object)
        If (Me.fensavo_report_machine_analysis_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_analysis_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_machine_analysis_3_0_NOperationCompleted
        End If
        ' stop_reason and bolOrder_by_machine_id occupy the last two positions. This list must
        ' match the synchronous method's parameters exactly.
        Me.InvokeAsync("fensavo_report_machine_analysis_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, stop_reason, bolOrder_by_machine_id}, Me.fensavo_report_machine_analysis_3_0_NOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Reached only by calls started through InvokeAsync. Requests started with Begin report
    ''' through their own callback and End instead.
    ''' </summary>
    Private Sub Onfensavo_report_machine_analysis_3_0_NOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_machine_analysis_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments are built from the base-class result without inspecting it, so a
            ' failed call still raises the event with Error set.
            RaiseEvent fensavo_report_machine_analysis_3_0_NCompleted(Me, New fensavo_report_machine_analysis_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Log-book location report with fifteen arguments. It takes a single department value rather
    ''' than a range, and the location range comes last.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_log_book_location_2_3_K", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_log_book_location_2_3_K(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal machine_from As String, ByVal machine_to As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal zone_from As String, ByVal zone_to As String, ByVal category_from As String, ByVal category_to As String, ByVal location_from As String, ByVal location_to As String) As System.Data.DataSet
        ' The two dates sit between the log-book category range and the zone range, unlike in the
        ' analysis reports. Moving them would send values under the wrong parameter names.
        Dim results() As Object = Me.Invoke("fensavo_report_log_book_location_2_3_K", New Object() {company_id, company_key, department, machine_from, machine_to, log_book_category_from, log_book_category_to, start_date, stop_date, zone_from, zone_to, category_from, category_to, location_from, location_to})
        ' Nothing is returned when the response holds no DataSet, and callers must allow for that.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The proxy checks no range. For example, machine_from "B" with machine_to "A", or a stop_date
    ''' before start_date, is sent exactly as given, and the service alone decides the outcome.
    ''' </summary>
    Public Function Beginfensavo_report_log_book_location_2_3_K(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal machine_from As String, ByVal machine_to As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal zone_from As String, ByVal zone_to As String, ByVal category_from As String, ByVal category_to As String, ByVal location_from As String, ByVal location_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_log_book_location_2_3_K", New Object() {company_id, company_key, department, machine_from, machine_to, log_book_category_from, log_book_category_to, start_date, stop_date, zone_from, zone_to, category_from, category_to, location_from, location_to}, callback, asyncState)
    End Function

    ''' <summary>
    ''' If the log-book location request has not finished yet, this blocks until it does. It then
    ''' returns the DataSet or rethrows the call's exception.
    ''' </summary>
    Public Function Endfensavo_report_log_book_location_2_3_K(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so the Completed event cannot tell this call apart from others
    ''' started the same way.
    ''' </summary>
    Public Overloads Sub fensavo_report_log_book_location_2_3_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal machine_from As String, ByVal machine_to As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal zone_from As String, ByVal zone_to As String, ByVal category_from As String, ByVal category_to As String, ByVal location_from As String, ByVal location_to As String)
        Me.fensavo_report_log_book_location_2_3_KAsync(company_id, company_key, department, machine_from, machine_to, log_book_category_from, log_book_category_to, start_date, stop_date, zone_from, zone_to, category_from, category_to, location_from, location_to, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the log-book location report. It needs a Completed subscriber to see
    ''' either the DataSet or an error.
    ''' </summary>
    Public Overloads Sub fensavo_report_log_book_location_2_3_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal machine_from As String, ByVal machine_to As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal zone_from As String, ByVal zone_to As String, ByVal category_from As String, ByVal category_to As String, ByVal location_from As String, ByVal location_to As String, ByVal userState As Object)
        If (Me.fensavo_report_log_book_location_2_3_KOperationCompleted Is Nothing) Then
            Me.fensavo_report_log_book_location_2_3_KOperationCompleted = AddressOf Me.Onfensavo_report_log_book_location_2_3_KOperationCompleted
        End If
        ' Uses the same fifteen-value order as the blocking and Begin variants. All three arrays
        ' must be changed together if a parameter is added.
        Me.InvokeAsync("fensavo_report_log_book_location_2_3_K", New Object() {company_id, company_key, department, machine_from, machine_to, log_book_category_from, log_book_category_to, start_date, stop_date, zone_from, zone_to, category_from, category_to, location_from, location_to}, Me.fensavo_report_log_book_location_2_3_KOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the base-class completion into the log-book location Completed event, and only when
    ''' someone listens.
    ''' </summary>
    Private Sub Onfensavo_report_log_book_location_2_3_KOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_log_book_location_2_3_KCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_log_book_location_2_3_KCompleted(Me, New fensavo_report_log_book_location_2_3_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' First log-book list variant. It takes twelve arguments, with the date range third and fourth
    ''' and three separate status strings instead of a status range.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_log_book_list_2_4_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_log_book_list_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String) As System.Data.DataSet
        ' status1, status2 and status3 are sent as three independent elements. The proxy neither
        ' checks nor defaults them, so each goes out exactly as supplied.
        Dim results() As Object = Me.Invoke("fensavo_report_log_book_list_2_4_A", New Object() {company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the first list variant. Keep its twelve-value order in step with the blocking
    ''' method above.
    ''' </summary>
    Public Function Beginfensavo_report_log_book_list_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_log_book_list_2_4_A", New Object() {company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pair with the IAsyncResult from the matching Begin. A call without End leaves its result and
    ''' any error unobserved.
    ''' </summary>
    Public Function Endfensavo_report_log_book_list_2_4_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the userState overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_report_log_book_list_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String)
        Me.fensavo_report_log_book_list_2_4_AAsync(company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily caches the callback, then starts the first list variant through InvokeAsync.
    ''' </summary>
    Public Overloads Sub fensavo_report_log_book_list_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String, ByVal userState As Object)
        If (Me.fensavo_report_log_book_list_2_4_AOperationCompleted Is Nothing) Then
            Me.fensavo_report_log_book_list_2_4_AOperationCompleted = AddressOf Me.Onfensavo_report_log_book_list_2_4_AOperationCompleted
        End If
        ' The array order matches the synchronous signature, with dates before the machine range.
        Me.InvokeAsync("fensavo_report_log_book_list_2_4_A", New Object() {company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3}, Me.fensavo_report_log_book_list_2_4_AOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the first list variant's Completed event with the base-class results, error,
    ''' cancellation flag and state.
    ''' </summary>
    Private Sub Onfensavo_report_log_book_list_2_4_AOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_log_book_list_2_4_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_log_book_list_2_4_ACompleted(Me, New fensavo_report_log_book_list_2_4_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Second list variant: the first variant's argument list plus an order-type range at the end,
    ''' fourteen values in all. It is a separate SOAP operation with its own SOAPAction, not an
    ''' overload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_log_book_list_2_4_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_log_book_list_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String, ByVal order_type_from As String, ByVal order_type_to As String) As System.Data.DataSet
        ' order_type_from and order_type_to must stay last, after the three status values, to
        ' match the declared parameters.
        Dim results() As Object = Me.Invoke("fensavo_report_log_book_list_2_4_B", New Object() {company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3, order_type_from, order_type_to})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the second list variant. callback and asyncState follow the fourteen report
    ''' arguments.
    ''' </summary>
    Public Function Beginfensavo_report_log_book_list_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String, ByVal order_type_from As String, ByVal order_type_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_log_book_list_2_4_B", New Object() {company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3, order_type_from, order_type_to}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the second list variant if needed, then returns its DataSet or rethrows the call's
    ''' exception.
    ''' </summary>
    Public Function Endfensavo_report_log_book_list_2_4_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_log_book_list_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String, ByVal order_type_from As String, ByVal order_type_to As String)
        Me.fensavo_report_log_book_list_2_4_BAsync(company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3, order_type_from, order_type_to, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the second list variant, reusing the cached callback after the first
    ''' call.
    ''' </summary>
    Public Overloads Sub fensavo_report_log_book_list_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal machine_from As String, ByVal machine_to As String, ByVal department As String, ByVal log_book_category_from As String, ByVal log_book_category_to As String, ByVal status1 As String, ByVal status2 As String, ByVal status3 As String, ByVal order_type_from As String, ByVal order_type_to As String, ByVal userState As Object)
        If (Me.fensavo_report_log_book_list_2_4_BOperationCompleted Is Nothing) Then
            Me.fensavo_report_log_book_list_2_4_BOperationCompleted = AddressOf Me.Onfensavo_report_log_book_list_2_4_BOperationCompleted
        End If
        ' Same fourteen-value order as the blocking and Begin forms above.
        Me.InvokeAsync("fensavo_report_log_book_list_2_4_B", New Object() {company_id, company_key, start_date, stop_date, machine_from, machine_to, department, log_book_category_from, log_book_category_to, status1, status2, status3, order_type_from, order_type_to}, Me.fensavo_report_log_book_list_2_4_BOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Ignored when no handler is attached to the second list variant's Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_log_book_list_2_4_BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_log_book_list_2_4_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_log_book_list_2_4_BCompleted(Me, New fensavo_report_log_book_list_2_4_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' OEE data report. It takes no dates or ranges; the selection comes from choice, dep_machine
    ''' and username, five values in total.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_oee_data(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal username As String) As System.Data.DataSet
        ' choice and dep_machine are free strings passed to the service unparsed, so any
        ' interpretation happens on the server side.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_data", New Object() {company_id, company_key, choice, dep_machine, username})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the OEE data report, carrying the same five values in the same order.
    ''' </summary>
    Public Function Beginfensavo_report_oee_data(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_oee_data", New Object() {company_id, company_key, choice, dep_machine, username}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the OEE DataSet, or rethrows what went wrong, once the Begin call has completed.
    ''' </summary>
    Public Function Endfensavo_report_oee_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal username As String)
        Me.fensavo_report_oee_dataAsync(company_id, company_key, choice, dep_machine, username, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the OEE data report, with the callback cached on first use.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal username As String, ByVal userState As Object)
        If (Me.fensavo_report_oee_dataOperationCompleted Is Nothing) Then
            Me.fensavo_report_oee_dataOperationCompleted = AddressOf Me.Onfensavo_report_oee_dataOperationCompleted
        End If
        ' The five values keep the synchronous parameter order.
        Me.InvokeAsync("fensavo_report_oee_data", New Object() {company_id, company_key, choice, dep_machine, username}, Me.fensavo_report_oee_dataOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the OEE data Completed event only if it has a subscriber.
    ''' </summary>
    Private Sub Onfensavo_report_oee_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_oee_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_oee_dataCompleted(Me, New fensavo_report_oee_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Shorter OEE data operation that sends only the two company values and username. It is a
    ''' distinct SOAP operation from the five-argument one above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_data_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_oee_data_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
        ' Three values: company_id, company_key and username, in that order.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_data_2_6_I", New Object() {company_id, company_key, username})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the three-argument OEE operation.
    ''' </summary>
    Public Function Beginfensavo_report_oee_data_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_oee_data_2_6_I", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the three-argument OEE call and returns slot 0 of the results as a DataSet.
    ''' </summary>
    Public Function Endfensavo_report_oee_data_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_data_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        Me.fensavo_report_oee_data_2_6_IAsync(company_id, company_key, username, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the three-argument OEE operation.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_data_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        If (Me.fensavo_report_oee_data_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_oee_data_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_oee_data_2_6_IOperationCompleted
        End If
        ' Same three-value order as the blocking form.
        Me.InvokeAsync("fensavo_report_oee_data_2_6_I", New Object() {company_id, company_key, username}, Me.fensavo_report_oee_data_2_6_IOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the three-argument OEE Completed event when a handler is present.
    ''' </summary>
    Private Sub Onfensavo_report_oee_data_2_6_IOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_oee_data_2_6_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_oee_data_2_6_ICompleted(Me, New fensavo_report_oee_data_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' TAK data report for a shift range. strFom_shift and strTom_shift are plain strings that the
    ''' proxy sends without parsing or ordering checks.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_3_0_M", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_TAK_data_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String) As System.Data.DataSet
        ' username sits third, before the shift pair, five values in total.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_3_0_M", New Object() {company_id, company_key, username, strFom_shift, strTom_shift})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the TAK data report, carrying the same five values.
    ''' </summary>
    Public Function Beginfensavo_report_TAK_data_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_TAK_data_3_0_M", New Object() {company_id, company_key, username, strFom_shift, strTom_shift}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the TAK call and returns its DataSet, or rethrows the call's error.
    ''' </summary>
    Public Function Endfensavo_report_TAK_data_3_0_M(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_TAK_data_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String)
        Me.fensavo_report_TAK_data_3_0_MAsync(company_id, company_key, username, strFom_shift, strTom_shift, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the TAK data report, with the callback cached on first use.
    ''' </summary>
    Public Overloads Sub fensavo_report_TAK_data_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal userState As Object)
        If (Me.fensavo_report_TAK_data_3_0_MOperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_3_0_MOperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_3_0_MOperationCompleted
        End If
        ' The five values keep the synchronous parameter order.
        Me.InvokeAsync("fensavo_report_TAK_data_3_0_M", New Object() {company_id, company_key, username, strFom_shift, strTom_shift}, Me.fensavo_report_TAK_data_3_0_MOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the TAK data Completed event with the base-class result fields.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_3_0_MOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_TAK_data_3_0_MCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_TAK_data_3_0_MCompleted(Me, New fensavo_report_TAK_data_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The SOAPAction string is split across two lines with &amp;. The joined constant must still
    ''' read as the full operation path, so edit both halves together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_different_u" & _
        "nits", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_production_report_different_units(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String) As System.Data.DataSet
        ' strOrder_by_criteria is a free-form sorting string passed through untouched, unlike the
        ' Boolean order-by flags of the analysis reports. It is the sixth and last value.
        Dim results() As Object = Me.Invoke("fensavo_report_production_report_different_units", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the production report in different units. callback and asyncState follow the
    ''' six report arguments.
    ''' </summary>
    Public Function Beginfensavo_report_production_report_different_units(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_production_report_different_units", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the production report finishes if needed, then returns its DataSet or rethrows
    ''' the call's exception.
    ''' </summary>
    Public Function Endfensavo_report_production_report_different_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_production_report_different_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String)
        Me.fensavo_report_production_report_different_unitsAsync(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start of the production report, with the callback cached on first use.
    ''' </summary>
    Public Overloads Sub fensavo_report_production_report_different_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal userState As Object)
        If (Me.fensavo_report_production_report_different_unitsOperationCompleted Is Nothing) Then
            Me.fensavo_report_production_report_different_unitsOperationCompleted = AddressOf Me.Onfensavo_report_production_report_different_unitsOperationCompleted
        End If
        ' The six values keep the synchronous parameter order, with the sort criteria last.
        Me.InvokeAsync("fensavo_report_production_report_different_units", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria}, Me.fensavo_report_production_report_different_unitsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the captured synchronization context once the production report call ends.
    ''' </summary>
    Private Sub Onfensavo_report_production_report_different_unitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_production_report_different_unitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers should check Error and Cancelled before using the result of the
            ' production report.
            RaiseEvent fensavo_report_production_report_different_unitsCompleted(Me, New fensavo_report_production_report_different_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
