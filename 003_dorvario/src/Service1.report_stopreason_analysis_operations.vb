' Calls nine report operations of a remote SOAP web service and returns each answer as a DataSet.
' Each operation comes in three forms: a blocking function, a Begin/End pair for the IAsyncResult
' pattern, and two Async overloads that end by raising a matching Completed event. All of them go
' through the inherited Invoke, BeginInvoke, EndInvoke or InvokeAsync, using the same operation
' name string. That string must equal the name of the attributed blocking function, because the
' base class reads the SOAP action, namespaces and parameter order from that method's metadata.
' Each Async path creates a completion delegate the first time it runs and keeps it in a field
' that later calls of that operation on this instance reuse.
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
    ''' Document/literal wrapped binding. The request body is one element named after the operation
    ''' in the request namespace, with one child element for each parameter of this function, in
    ''' declaration order. The first string becomes the SOAPAction header. Renaming or reordering
    ''' these parameters changes the message the server receives, and the object arrays built by the
    ''' Begin and Async variants must follow the same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_stopreason_analys_3_0_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stopreason_analys_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer) As DataSet
        ' Invoke matches the array to this function's parameters by position, so the 18 values
        ' must stay in signature order. start_date and stop_date go out as xs:dateTime and
        ' type_of_date as an integer. A SOAP fault returned by the server is thrown here as an
        ' exception instead of being returned.
        Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_3_0_C", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date})
        ' Invoke returns the response's out values as an Object array, and element 0 is the
        ' function's return value. A reply carrying one data set gives an array of length 1, and
        ' the cast only narrows that slot to DataSet.
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Sends the same request without blocking and returns at once. callback runs when the response
    ''' has arrived, and asyncState comes back on the IAsyncResult without being sent to the server.
    ''' The returned IAsyncResult must later be passed to the matching End function, because the
    ''' result or error is only available there.
    ''' </summary>
    Public Function Beginfensavo_report_stopreason_analys_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name and argument order must stay identical to the blocking function's,
        ' because BeginInvoke serializes against that function's attribute and parameter list.
        Return Me.BeginInvoke("fensavo_report_stopreason_analys_3_0_C", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes a call started by the matching Begin function. If the response is not in yet,
    ''' EndInvoke waits for it. Any transport error or SOAP fault from the call is thrown here
    ''' rather than inside the callback.
    ''' </summary>
    Public Function Endfensavo_report_stopreason_analys_3_0_C(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same single-element result array as the blocking call, so the DataSet is again at
        ' index 0.
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Starts the event-based call with no user state. Every call made through this overload
    ''' carries Nothing, so Completed handlers cannot tell overlapping calls of this operation apart
    ''' by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer)
        Me.fensavo_report_stopreason_analys_3_0_CAsync(company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based variant that returns immediately and later raises this operation's Completed
    ''' event with the DataSet or the error. userState is passed through unchanged to the event
    ''' arguments. For example, starting two reports tagged "A" and "B" lets the handler branch on
    ''' e.UserState.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal userState As Object)
        ' The completion delegate is created only on the first Async call of this operation. Every
        ' later call reuses it, so all completions pass through the same private handler.
        If (Me.fensavo_report_stopreason_analys_3_0_COperationCompleted Is Nothing) Then
            Me.fensavo_report_stopreason_analys_3_0_COperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_3_0_COperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context for the call and posts the
        ' delegate back through it. In a UI application, the Completed event is therefore raised
        ' on the thread that started the call.
        Me.InvokeAsync("fensavo_report_stopreason_analys_3_0_C", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, Me.fensavo_report_stopreason_analys_3_0_COperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs built by the base class and republishes them as this
    ''' operation's typed event arguments.
    ''' </summary>
    Private Sub Onfensavo_report_stopreason_analys_3_0_COperationCompleted(ByVal arg As Object)
        ' The event is raised only if at least one handler is subscribed. With no subscriber, the
        ' result and any Error object are dropped here and never thrown.
        If (Not (Me.fensavo_report_stopreason_analys_3_0_CCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs, and the cast depends on
            ' that.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the response array, with the DataSet at element 0. Error, Cancelled and
            ' UserState are passed across unchanged, so handlers can check Error and Cancelled
            ' before touching the result.
            RaiseEvent fensavo_report_stopreason_analys_3_0_CCompleted(Me, New fensavo_report_stopreason_analys_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the credential triple and stop_reasons. stop_reasons is a single string, so more
    ''' than one reason must be packed into that one text value in whatever form the server accepts.
    ''' The other members for this operation follow the same blocking, Begin/End and Async layout as
    ''' the first operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_stopreason_analys_selection", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stopreason_analys_selection(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String) As DataSet
        ' Four values in signature order: company_id, company_key, username, stop_reasons.
        Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_selection", New Object() {company_id, company_key, username, stop_reasons})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' asyncState is the caller's own object and is never serialized. It only returns through the
    ''' IAsyncResult handed to the callback.
    ''' </summary>
    Public Function Beginfensavo_report_stopreason_analys_selection(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_stopreason_analys_selection", New Object() {company_id, company_key, username, stop_reasons}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Any failure of the selection call is thrown from EndInvoke here, not from the Begin
    ''' function.
    ''' </summary>
    Public Function Endfensavo_report_stopreason_analys_selection(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the five-argument overload, so the lazy delegate setup exists in only one place.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String)
        Me.fensavo_report_stopreason_analys_selectionAsync(company_id, company_key, username, stop_reasons, Nothing)
    End Sub

    ''' <summary>
    ''' Completion is reported only through this operation's own Completed event, not through the
    ''' event of any other report in this class.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String, ByVal userState As Object)
        ' Each operation keeps its own delegate field. The first Async call of one report
        ' therefore prepares only that report's handler.
        If (Me.fensavo_report_stopreason_analys_selectionOperationCompleted Is Nothing) Then
            Me.fensavo_report_stopreason_analys_selectionOperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_selectionOperationCompleted
        End If
        ' These four values must stay aligned with the blocking selection function's parameters,
        ' in the same order.
        Me.InvokeAsync("fensavo_report_stopreason_analys_selection", New Object() {company_id, company_key, username, stop_reasons}, Me.fensavo_report_stopreason_analys_selectionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_stopreason_analys_selectionOperationCompleted(ByVal arg As Object)
        ' The same subscriber check as the other handlers: with nobody listening, the outcome of
        ' the call is not surfaced anywhere.
        If (Not (Me.fensavo_report_stopreason_analys_selectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments receive the raw Results array. The DataSet therefore still
            ' sits at index 0 when a handler reads it.
            RaiseEvent fensavo_report_stopreason_analys_selectionCompleted(Me, New fensavo_report_stopreason_analys_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Needs no date, range or filter arguments, only company_id, company_key and username. The
    ''' request carries nothing that narrows which totals the server returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_stopreason_analys_total", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stopreason_analys_total(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As DataSet
        ' A three-element array in signature order. Adding a filter parameter would mean changing
        ' this array, the Begin array and the Async array together.
        Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_total", New Object() {company_id, company_key, username})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' callback and asyncState are consumed locally by BeginInvoke and are not part of the three
    ''' values sent.
    ''' </summary>
    Public Function Beginfensavo_report_stopreason_analys_total(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_stopreason_analys_total", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke must receive the IAsyncResult produced by the matching Begin function, because the
    ''' base class uses it to find the pending response.
    ''' </summary>
    Public Function Endfensavo_report_stopreason_analys_total(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as user state, so concurrent totals requests cannot be distinguished in the
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_totalAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        Me.fensavo_report_stopreason_analys_totalAsync(company_id, company_key, username, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_stopreason_analys_totalAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        ' The delegate field is filled once and then reused, as for the other operations.
        If (Me.fensavo_report_stopreason_analys_totalOperationCompleted Is Nothing) Then
            Me.fensavo_report_stopreason_analys_totalOperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_totalOperationCompleted
        End If
        ' The Completed event for totals is raised later through the delegate stored just above,
        ' never from inside this Sub.
        Me.InvokeAsync("fensavo_report_stopreason_analys_total", New Object() {company_id, company_key, username}, Me.fensavo_report_stopreason_analys_totalOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_stopreason_analys_totalOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing until some code adds a handler, and this
        ' test reads that field.
        If (Not (Me.fensavo_report_stopreason_analys_totalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments wrap the raw Results array, so the DataSet is at index 0 when
            ' the handler reads it.
            RaiseEvent fensavo_report_stopreason_analys_totalCompleted(Me, New fensavo_report_stopreason_analys_totalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The SOAP action string is split over two lines with &amp; purely for length. The
    ''' concatenated value is what is sent and must exactly match the action the server expects for
    ''' total_selection.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_stopreason_analys_total_selectio"& _ 
        "n", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stopreason_analys_total_selection(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String) As DataSet
        ' stop_reasons is sent as text, exactly as in the non-total selection call. The two
        ' requests differ only in operation name and SOAP action.
        Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_total_selection", New Object() {company_id, company_key, username, stop_reasons})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking counterpart of total_selection. The returned IAsyncResult must reach the
    ''' matching End function to obtain the DataSet.
    ''' </summary>
    Public Function Beginfensavo_report_stopreason_analys_total_selection(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_stopreason_analys_total_selection", New Object() {company_id, company_key, username, stop_reasons}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Errors from the request, including SOAP faults, are raised here when the result is
    ''' collected.
    ''' </summary>
    Public Function Endfensavo_report_stopreason_analys_total_selection(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_total_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String)
        Me.fensavo_report_stopreason_analys_total_selectionAsync(company_id, company_key, username, stop_reasons, Nothing)
    End Sub

    ''' <summary>
    ''' userState is never sent to the server. It comes back unchanged in the Completed event
    ''' arguments.
    ''' </summary>
    Public Overloads Sub fensavo_report_stopreason_analys_total_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stop_reasons As String, ByVal userState As Object)
        ' Lazy creation of the callback used by every Async call of total_selection on this
        ' instance.
        If (Me.fensavo_report_stopreason_analys_total_selectionOperationCompleted Is Nothing) Then
            Me.fensavo_report_stopreason_analys_total_selectionOperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_total_selectionOperationCompleted
        End If
        ' The four values here must match the order of the blocking total_selection function's
        ' parameters.
        Me.InvokeAsync("fensavo_report_stopreason_analys_total_selection", New Object() {company_id, company_key, username, stop_reasons}, Me.fensavo_report_stopreason_analys_total_selectionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_stopreason_analys_total_selectionOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, a completed or failed total_selection call leaves no trace.
        If (Not (Me.fensavo_report_stopreason_analys_total_selectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was stopped through the base class's CancelAsync
            ' with this call's user state.
            RaiseEvent fensavo_report_stopreason_analys_total_selectionCompleted(Me, New fensavo_report_stopreason_analys_total_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes no username, unlike the report calls above. The scope is given as two strings, choice
    ''' and dep_machine, rather than from/to ranges, and the Date-typed bounds are serialized as
    ''' xs:dateTime.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_run_time", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_run_time(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date) As DataSet
        ' Six values in signature order: company_id, company_key, choice, dep_machine, start_date,
        ' stop_date.
        Dim results() As Object = Me.Invoke("fensavo_report_run_time", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Starts run_time without blocking. The result is collected later by passing the returned
    ''' IAsyncResult to the matching End function.
    ''' </summary>
    Public Function Beginfensavo_report_run_time(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_run_time", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, then returns the DataSet or throws the call's failure.
    ''' </summary>
    Public Function Endfensavo_report_run_time(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state, so overlapping run_time calls look alike to Completed
    ''' handlers.
    ''' </summary>
    Public Overloads Sub fensavo_report_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_run_timeAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The first Async call of run_time stores its completion delegate. Later calls reuse it.
        If (Me.fensavo_report_run_timeOperationCompleted Is Nothing) Then
            Me.fensavo_report_run_timeOperationCompleted = AddressOf Me.Onfensavo_report_run_timeOperationCompleted
        End If
        ' This array must list the same six values in the same order as the blocking run_time
        ' function.
        Me.InvokeAsync("fensavo_report_run_time", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_run_timeOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_run_timeOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event and no exception for this call.
        If (Not (Me.fensavo_report_run_timeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed over, with the DataSet at index 0.
            RaiseEvent fensavo_report_run_timeCompleted(Me, New fensavo_report_run_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' start_date and stop_date are declared as String here, not Date, so the client does no date
    ''' formatting. Whatever text is passed goes out as an xs:string and must be in a form the
    ''' server can read. This differs from the Date-typed operations in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_run_time_15_2_15", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_run_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As DataSet
        ' Fourteen values: the credential pair, then from/to pairs for department, category, zone,
        ' machine and shift in that order, then the two date strings. 2 + 5×2 + 2 = 14.
        Dim results() As Object = Me.Invoke("fensavo_report_run_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Same fourteen values as the blocking call, followed by the locally used callback and
    ''' asyncState.
    ''' </summary>
    Public Function Beginfensavo_report_run_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_run_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the DataSet, or throws the failure, for a call started by the matching Begin
    ''' function.
    ''' </summary>
    Public Function Endfensavo_report_run_time_15_2_15(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as user state to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_report_run_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_report_run_time_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub

    ''' <summary>
    ''' The Completed event for this operation is raised later through the delegate stored below,
    ''' carrying userState unchanged.
    ''' </summary>
    Public Overloads Sub fensavo_report_run_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' One delegate per instance for this operation, created on first use.
        If (Me.fensavo_report_run_time_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_run_time_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_run_time_15_2_15OperationCompleted
        End If
        ' The array order must match the blocking function's parameters, with the two date strings
        ' last.
        Me.InvokeAsync("fensavo_report_run_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_run_time_15_2_15OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_run_time_15_2_15OperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.fensavo_report_run_time_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the result from these arguments.
            RaiseEvent fensavo_report_run_time_15_2_15Completed(Me, New fensavo_report_run_time_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same fourteen inputs in the same order as the String-dated run_time operation, but
    ''' start_date and stop_date are Date values here. Switching between the two operations
    ''' therefore also changes how the dates are encoded on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_run_time_2_6_H", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_run_time_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As DataSet
        ' The Date values are serialized as xs:dateTime, and the remaining twelve strings go out
        ' as plain text.
        Dim results() As Object = Me.Invoke("fensavo_report_run_time_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the same request. Keep its argument array in step with the blocking
    ''' function.
    ''' </summary>
    Public Function Beginfensavo_report_run_time_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_run_time_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Any error from the call is thrown here when the result is collected.
    ''' </summary>
    Public Function Endfensavo_report_run_time_2_6_H(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_run_time_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_run_time_2_6_HAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_run_time_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' First-use creation of this operation's completion delegate, which is kept for later
        ' calls.
        If (Me.fensavo_report_run_time_2_6_HOperationCompleted Is Nothing) Then
            Me.fensavo_report_run_time_2_6_HOperationCompleted = AddressOf Me.Onfensavo_report_run_time_2_6_HOperationCompleted
        End If
        ' Fourteen values, ordered exactly as in the blocking function.
        Me.InvokeAsync("fensavo_report_run_time_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_run_time_2_6_HOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_run_time_2_6_HOperationCompleted(ByVal arg As Object)
        ' The call's outcome is surfaced only to subscribed handlers.
        If (Not (Me.fensavo_report_run_time_2_6_HCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments receive the Results array, with the DataSet at index 0.
            RaiseEvent fensavo_report_run_time_2_6_HCompleted(Me, New fensavo_report_run_time_2_6_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Selects by one work order and one operation. op_number is a String here, while the
    ''' setup-instruction operation takes it as an Integer, so the same operation number is passed
    ''' in a different type to each call. The action string is again split over two lines and
    ''' concatenated.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_consumption_tool_analysis_3_0_"& _ 
        "A", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_consumption_tool_analysis_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_number As String) As DataSet
        ' Four values in order: company_id, company_key, work_order_no, op_number.
        Dim results() As Object = Me.Invoke("fensavo_report_consumption_tool_analysis_3_0_A", New Object() {company_id, company_key, work_order_no, op_number})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Returns immediately. The DataSet is obtained by passing the result to the matching End
    ''' function.
    ''' </summary>
    Public Function Beginfensavo_report_consumption_tool_analysis_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_consumption_tool_analysis_3_0_A", New Object() {company_id, company_key, work_order_no, op_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Throws the call's failure here if the request did not succeed.
    ''' </summary>
    Public Function Endfensavo_report_consumption_tool_analysis_3_0_A(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_consumption_tool_analysis_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_number As String)
        Me.fensavo_report_consumption_tool_analysis_3_0_AAsync(company_id, company_key, work_order_no, op_number, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_consumption_tool_analysis_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_number As String, ByVal userState As Object)
        ' The completion delegate for this operation is created once and reused.
        If (Me.fensavo_report_consumption_tool_analysis_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_report_consumption_tool_analysis_3_0_AOperationCompleted = AddressOf Me.Onfensavo_report_consumption_tool_analysis_3_0_AOperationCompleted
        End If
        ' This array must stay aligned with the blocking function's four parameters.
        Me.InvokeAsync("fensavo_report_consumption_tool_analysis_3_0_A", New Object() {company_id, company_key, work_order_no, op_number}, Me.fensavo_report_consumption_tool_analysis_3_0_AOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_consumption_tool_analysis_3_0_AOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished call is ignored.
        If (Not (Me.fensavo_report_consumption_tool_analysis_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through alongside the raw Results array.
            RaiseEvent fensavo_report_consumption_tool_analysis_3_0_ACompleted(Me, New fensavo_report_consumption_tool_analysis_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes a machine range, a part number and an Integer op_number. The two-line action string is
    ''' concatenated before use and must match the server's action exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_consumption_tool_setup_instru"& _ 
        "ction", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_consumption_tool_setup_instruction(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal part_no As String, ByVal op_number As Integer) As DataSet
        ' op_number is boxed into the Object array and serialized as an integer, while the other
        ' values go out as strings.
        Dim results() As Object = Me.Invoke("fensavo_report_consumption_tool_setup_instruction", New Object() {company_id, company_key, machine_from, machine_to, part_no, op_number})
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Same six values as the blocking call, plus callback and asyncState, which stay on the
    ''' client.
    ''' </summary>
    Public Function Beginfensavo_report_consumption_tool_setup_instruction(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_consumption_tool_setup_instruction", New Object() {company_id, company_key, machine_from, machine_to, part_no, op_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if necessary, then returns the DataSet or throws the call's error.
    ''' </summary>
    Public Function Endfensavo_report_consumption_tool_setup_instruction(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_report_consumption_tool_setup_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal part_no As String, ByVal op_number As Integer)
        Me.fensavo_report_consumption_tool_setup_instructionAsync(company_id, company_key, machine_from, machine_to, part_no, op_number, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based setup-instruction request. userState returns unchanged in the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_report_consumption_tool_setup_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's completion delegate.
        If (Me.fensavo_report_consumption_tool_setup_instructionOperationCompleted Is Nothing) Then
            Me.fensavo_report_consumption_tool_setup_instructionOperationCompleted = AddressOf Me.Onfensavo_report_consumption_tool_setup_instructionOperationCompleted
        End If
        ' Six values in the same order as the blocking setup-instruction function.
        Me.InvokeAsync("fensavo_report_consumption_tool_setup_instruction", New Object() {company_id, company_key, machine_from, machine_to, part_no, op_number}, Me.fensavo_report_consumption_tool_setup_instructionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_consumption_tool_setup_instructionOperationCompleted(ByVal arg As Object)
        ' The event is raised only when this operation has a subscriber.
        If (Not (Me.fensavo_report_consumption_tool_setup_instructionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw Results array together with the call's Error, Cancelled and
            ' UserState.
            RaiseEvent fensavo_report_consumption_tool_setup_instructionCompleted(Me, New fensavo_report_consumption_tool_setup_instructionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
