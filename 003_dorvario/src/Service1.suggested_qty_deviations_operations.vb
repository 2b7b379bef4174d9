' Extends the SOAP client class with operations that fetch suggested scrap and pallet quantities,
' consumed quantity per order, batch figures, machine deviation lists and user or function
' settings, and that save deviations with or without a quantity. Most operations come as a
' blocking call, a Begin/End pair and an event-based Async call. The Async call finishes through a
' private On...OperationCompleted method that raises a public ...Completed event. Each operation
' keeps one cached callback delegate field and one event. Callers must pass each Begin result to
' its matching End, and must attach a handler before an Async call to get its result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the sign-in query without blocking. userState travels unchanged to the completion
    ''' event, and CancelAsync(userState) uses it to find this call.
    ''' </summary>
    Public Overloads Sub fensavo_get_signed_in_at_FensavoAsync(ByVal company_id As String, ByVal userState As Object)
        ' The callback delegate is built on the first Async call only, and every later call of
        ' this operation reuses it, so no new delegate is made per request.
        If (Me.fensavo_get_signed_in_at_FensavoOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions of this client's calls only reach
            ' this client's event.
            Me.fensavo_get_signed_in_at_FensavoOperationCompleted = AddressOf Me.Onfensavo_get_signed_in_at_FensavoOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the
        ' cached delegate is posted through the synchronization context captured for the call. In
        ' a Windows Forms or WPF caller the handler therefore runs on the UI thread.
        Me.InvokeAsync("fensavo_get_signed_in_at_Fensavo", New Object() {company_id}, Me.fensavo_get_signed_in_at_FensavoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Takes the outcome as a plain Object because the delegate type is SendOrPostCallback; the
    ''' base class passes an InvokeCompletedEventArgs here.
    ''' </summary>
    Private Sub Onfensavo_get_signed_in_at_FensavoOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome is dropped silently, including any error. The
        ' check runs at completion time, so a handler attached after the call started but before
        ' it finished still gets the outcome.
        If (Not (Me.fensavo_get_signed_in_at_FensavoCompletedEvent) Is Nothing) Then
            ' The cast is needed because the parameter is Object; after it, the four parts of the
            ' outcome can be read by name.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed on unchanged. When the call succeeded,
            ' Results holds the server's return value at index 0.
            RaiseEvent fensavo_get_signed_in_at_FensavoCompleted(Me, New fensavo_get_signed_in_at_FensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Maps the method to the SOAP action sent in the request header. Literal use with Wrapped
    ''' style puts each argument, as an element named after its parameter, inside one wrapper
    ''' element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_suggested_scrap", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_suggested_scrap(ByVal company_id As String, ByVal card_no As String) As Double
        ' Invoke finds this method through the name string to read its attribute, so the string
        ' must match the method's own name. The array must list the arguments in declared
        ' parameter order. The call blocks until the reply arrives, and a SOAP fault surfaces as a
        ' SoapException. No company_key is sent with this request.
        Dim results() As Object = Me.Invoke("fensavo_get_suggested_scrap", New Object() {company_id, card_no})
        ' The wrapped reply yields one value, the return element, at index 0. For a reply of 12.5
        ' the array is {12.5} and the method returns 12.5.
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Starts the same request and returns at once. The callback, if given, runs when the reply
    ''' arrives, and asyncState comes back on the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_suggested_scrap(ByVal company_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState stay on the client; only company_id and card_no go to the
        ' server.
        Return Me.BeginInvoke("fensavo_get_suggested_scrap", New Object() {company_id, card_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Needs the IAsyncResult returned by Beginfensavo_get_suggested_scrap. It blocks while the
    ''' request is still running, and any fault the request raised is thrown from here.
    ''' </summary>
    Public Function Endfensavo_get_suggested_scrap(ByVal asyncResult As System.IAsyncResult) As Double
        ' EndInvoke returns the same kind of Object array that Invoke does, so index 0 again holds
        ' the Double.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. A caller who uses only this overload cannot tell overlapping
    ''' calls apart in the completion event, because each one reports a null UserState.
    ''' </summary>
    Public Overloads Sub fensavo_get_suggested_scrapAsync(ByVal company_id As String, ByVal card_no As String)
        Me.fensavo_get_suggested_scrapAsync(company_id, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' Uses the same lazy delegate setup as the sign-in call but with its own field, so each
    ''' operation has its own completion route.
    ''' </summary>
    Public Overloads Sub fensavo_get_suggested_scrapAsync(ByVal company_id As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_suggested_scrapOperationCompleted Is Nothing) Then
            Me.fensavo_get_suggested_scrapOperationCompleted = AddressOf Me.Onfensavo_get_suggested_scrapOperationCompleted
        End If
        ' company_id and card_no are sent in this order, and the outcome arrives through
        ' fensavo_get_suggested_scrapCompleted.
        Me.InvokeAsync("fensavo_get_suggested_scrap", New Object() {company_id, card_no}, Me.fensavo_get_suggested_scrapOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_suggested_scrapOperationCompleted(ByVal arg As Object)
        ' Error is not checked here; it travels on the event args to the handler together with any
        ' result.
        If (Not (Me.fensavo_get_suggested_scrapCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event args object is built for each completion, so handlers of separate calls
            ' never share one.
            RaiseEvent fensavo_get_suggested_scrapCompleted(Me, New fensavo_get_suggested_scrapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The binding settings match the other operations; only the action string and the wrapper
    ''' element name differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumed_qty_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_consumed_qty_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String) As Double
        ' Four strings go out in declared order: company_id, company_key, card_no, p_order. All
        ' are String, so swapping two in the array would still compile but would put each value
        ' under the other's element.
        Dim results() As Object = Me.Invoke("fensavo_get_consumed_qty_by_p_order", New Object() {company_id, company_key, card_no, p_order})
        ' The quantity comes back as a Double, so a whole-number reply such as 40 arrives as 40.0.
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Begin form with the same four arguments. The callback and asyncState are not sent to the
    ''' server.
    ''' </summary>
    Public Function Beginfensavo_get_consumed_qty_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_consumed_qty_by_p_order", New Object() {company_id, company_key, card_no, p_order}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the request started by the matching Begin call has ended, then reads the Double
    ''' from index 0.
    ''' </summary>
    Public Function Endfensavo_get_consumed_qty_by_p_order(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Forwards to the five-argument overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumed_qty_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String)
        Me.fensavo_get_consumed_qty_by_p_orderAsync(company_id, company_key, card_no, p_order, Nothing)
    End Sub

    ''' <summary>
    ''' The cached delegate and the event belong to this operation alone, so completions of other
    ''' operations never reach its handlers.
    ''' </summary>
    Public Overloads Sub fensavo_get_consumed_qty_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As String, ByVal userState As Object)
        If (Me.fensavo_get_consumed_qty_by_p_orderOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumed_qty_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_get_consumed_qty_by_p_orderOperationCompleted
        End If
        ' The four arguments are copied into a new array on each call, so the caller reassigning
        ' its variables afterwards does not change a request already in flight.
        Me.InvokeAsync("fensavo_get_consumed_qty_by_p_order", New Object() {company_id, company_key, card_no, p_order}, Me.fensavo_get_consumed_qty_by_p_orderOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each finished request, including failed and cancelled ones.
    ''' </summary>
    Private Sub Onfensavo_get_consumed_qty_by_p_orderOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_consumed_qty_by_p_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On success, the consumed quantity sits at Results(0).
            RaiseEvent fensavo_get_consumed_qty_by_p_orderCompleted(Me, New fensavo_get_consumed_qty_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for the batch query, whose reply holds several numbers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_batch_info_pre_scrap_reporting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_batch_info_pre_scrap_reporting(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String) As Double()
        ' Sends company_id, company_key and batch_unit_id. The reply is read as a Double array
        ' rather than a single value.
        Dim results() As Object = Me.Invoke("fensavo_get_batch_info_pre_scrap_reporting", New Object() {company_id, company_key, batch_unit_id})
        ' The whole array is the first result. For a reply of three numbers, results(0) is a
        ' three-element Double array and the caller gets that array; the server decides what each
        ' position means.
        Return CType(results(0), Double())
    End Function

    ''' <summary>
    ''' Begin form. The array reply is collected later by
    ''' Endfensavo_get_batch_info_pre_scrap_reporting.
    ''' </summary>
    Public Function Beginfensavo_get_batch_info_pre_scrap_reporting(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_batch_info_pre_scrap_reporting", New Object() {company_id, company_key, batch_unit_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks if the request is still running, then casts the first result to Double().
    ''' </summary>
    Public Function Endfensavo_get_batch_info_pre_scrap_reporting(ByVal asyncResult As System.IAsyncResult) As Double()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double())
    End Function

    ''' <summary>
    ''' Overload without userState, for callers that start one batch query at a time.
    ''' </summary>
    Public Overloads Sub fensavo_get_batch_info_pre_scrap_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String)
        Me.fensavo_get_batch_info_pre_scrap_reportingAsync(company_id, company_key, batch_unit_id, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the batch query without blocking. A distinct userState for each overlapping call lets
    ''' the handler tell the replies apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_batch_info_pre_scrap_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal userState As Object)
        If (Me.fensavo_get_batch_info_pre_scrap_reportingOperationCompleted Is Nothing) Then
            Me.fensavo_get_batch_info_pre_scrap_reportingOperationCompleted = AddressOf Me.Onfensavo_get_batch_info_pre_scrap_reportingOperationCompleted
        End If
        ' The array holds the same three values, in the same order, as the blocking call sends.
        Me.InvokeAsync("fensavo_get_batch_info_pre_scrap_reporting", New Object() {company_id, company_key, batch_unit_id}, Me.fensavo_get_batch_info_pre_scrap_reportingOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Passes the outcome on only if a handler is attached to
    ''' fensavo_get_batch_info_pre_scrap_reportingCompleted.
    ''' </summary>
    Private Sub Onfensavo_get_batch_info_pre_scrap_reportingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_batch_info_pre_scrap_reportingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On success, Results(0) holds the Double array.
            RaiseEvent fensavo_get_batch_info_pre_scrap_reportingCompleted(Me, New fensavo_get_batch_info_pre_scrap_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for the pallet quantity query, which takes a single argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_suggested_pallet_qty_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_suggested_pallet_qty_Monitor(ByVal strArtNo As String) As Double
        ' Only strArtNo is sent; no company_id or company_key goes with this request.
        Dim results() As Object = Me.Invoke("fensavo_get_suggested_pallet_qty_Monitor", New Object() {strArtNo})
        ' The reply is a single Double at index 0.
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Begin form with just strArtNo ahead of the callback and the state.
    ''' </summary>
    Public Function Beginfensavo_get_suggested_pallet_qty_Monitor(ByVal strArtNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_suggested_pallet_qty_Monitor", New Object() {strArtNo}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form; any failure of the request is thrown when this is called.
    ''' </summary>
    Public Function Endfensavo_get_suggested_pallet_qty_Monitor(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Double)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_suggested_pallet_qty_MonitorAsync(ByVal strArtNo As String)
        Me.fensavo_get_suggested_pallet_qty_MonitorAsync(strArtNo, Nothing)
    End Sub

    ''' <summary>
    ''' Lazy delegate setup for the pallet query, using its own field.
    ''' </summary>
    Public Overloads Sub fensavo_get_suggested_pallet_qty_MonitorAsync(ByVal strArtNo As String, ByVal userState As Object)
        If (Me.fensavo_get_suggested_pallet_qty_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_suggested_pallet_qty_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_suggested_pallet_qty_MonitorOperationCompleted
        End If
        ' The argument array has one element, {strArtNo}.
        Me.InvokeAsync("fensavo_get_suggested_pallet_qty_Monitor", New Object() {strArtNo}, Me.fensavo_get_suggested_pallet_qty_MonitorOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The event is raised only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_suggested_pallet_qty_MonitorOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_suggested_pallet_qty_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_suggested_pallet_qty_MonitorCompleted(Me, New fensavo_get_suggested_pallet_qty_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for the machine deviation list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviations_list_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_deviations_list_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Sends the company, the key and machine_id. The reply is a DataSet, whose schema travels
        ' with its data in the response.
        Dim results() As Object = Me.Invoke("fensavo_get_deviations_list_by_machine", New Object() {company_id, company_key, machine_id})
        ' The tables and columns of the returned DataSet are whatever the server put in it.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form with the three strings.
    ''' </summary>
    Public Function Beginfensavo_get_deviations_list_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_deviations_list_by_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form; the first result is cast to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_deviations_list_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_deviations_list_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_deviations_list_by_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the deviation list query.
    ''' </summary>
    Public Overloads Sub fensavo_get_deviations_list_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_deviations_list_by_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_deviations_list_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_deviations_list_by_machineOperationCompleted
        End If
        ' The array keeps the same order as the blocking call.
        Me.InvokeAsync("fensavo_get_deviations_list_by_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_deviations_list_by_machineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_deviations_list_by_machineOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_get_deviations_list_by_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviations_list_by_machineCompleted(Me, New fensavo_get_deviations_list_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for saving a deviation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_deviation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_deviation(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String) As String
        ' Six strings go out in a fixed order, with shift last. The reply is a String whose
        ' content the server decides.
        Dim results() As Object = Me.Invoke("fensavo_save_deviation", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift})
        ' The returned string sits at index 0 of the wrapped reply.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form with the six strings, followed by callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_save_deviation(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_deviation", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form; a server fault during the save is thrown here rather than from Begin.
    ''' </summary>
    Public Function Endfensavo_save_deviation(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_deviationAsync(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String)
        Me.fensavo_save_deviationAsync(company_id, company_key, deviation_id, machine_id, p_order, shift, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the save.
    ''' </summary>
    Public Overloads Sub fensavo_save_deviationAsync(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal userState As Object)
        If (Me.fensavo_save_deviationOperationCompleted Is Nothing) Then
            Me.fensavo_save_deviationOperationCompleted = AddressOf Me.Onfensavo_save_deviationOperationCompleted
        End If
        ' The six values go in the same order as in the blocking save.
        Me.InvokeAsync("fensavo_save_deviation", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift}, Me.fensavo_save_deviationOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_deviationOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_save_deviationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_deviationCompleted(Me, New fensavo_save_deviationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This has the same parameters as fensavo_save_deviation plus intQty, which travels as a
    ''' 32-bit integer. Values are limited to the Integer range.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_deviation_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_deviation_qty(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer) As String
        ' intQty is boxed into the seventh slot, index 6. For intQty = 5 the array ends with shift
        ' followed by 5, and the serializer writes that value as an integer element.
        Dim results() As Object = Me.Invoke("fensavo_save_deviation_qty", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift, intQty})
        Return CType(results(0), String)
    End Function

    Public Function Beginfensavo_save_deviation_qty(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; intQty stays in the seventh slot, ahead of callback and asyncState.
        Return Me.BeginInvoke("fensavo_save_deviation_qty", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift, intQty}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form, returning the server's string.
    ''' </summary>
    Public Function Endfensavo_save_deviation_qty(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_deviation_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer)
        Me.fensavo_save_deviation_qtyAsync(company_id, company_key, deviation_id, machine_id, p_order, shift, intQty, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form that carries intQty.
    ''' </summary>
    Public Overloads Sub fensavo_save_deviation_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer, ByVal userState As Object)
        If (Me.fensavo_save_deviation_qtyOperationCompleted Is Nothing) Then
            Me.fensavo_save_deviation_qtyOperationCompleted = AddressOf Me.Onfensavo_save_deviation_qtyOperationCompleted
        End If
        ' Seven values, with intQty last.
        Me.InvokeAsync("fensavo_save_deviation_qty", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift, intQty}, Me.fensavo_save_deviation_qtyOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_deviation_qtyOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_save_deviation_qtyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_deviation_qtyCompleted(Me, New fensavo_save_deviation_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameter list matches fensavo_save_deviation_qty exactly, but the name and action
    ''' string select a different server operation. Switching a caller between the two changes which
    ''' service routine runs, with no compile-time sign of it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_deviation_qty_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_deviation_qty_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer) As String
        ' Invoke looks up this method by this exact name, including the _3_0_S ending. A typo here
        ' would still compile but would fail at run time when the method is not found.
        Dim results() As Object = Me.Invoke("fensavo_save_deviation_qty_3_0_S", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift, intQty})
        Return CType(results(0), String)
    End Function

    Public Function Beginfensavo_save_deviation_qty_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same seven arguments.
        Return Me.BeginInvoke("fensavo_save_deviation_qty_3_0_S", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift, intQty}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form, returning the server's string.
    ''' </summary>
    Public Function Endfensavo_save_deviation_qty_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    Public Overloads Sub fensavo_save_deviation_qty_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer)
        ' Passes Nothing as userState.
        Me.fensavo_save_deviation_qty_3_0_SAsync(company_id, company_key, deviation_id, machine_id, p_order, shift, intQty, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_deviation_qty_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal deviation_id As String, ByVal machine_id As String, ByVal p_order As String, ByVal shift As String, ByVal intQty As Integer, ByVal userState As Object)
        If (Me.fensavo_save_deviation_qty_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_save_deviation_qty_3_0_SOperationCompleted = AddressOf Me.Onfensavo_save_deviation_qty_3_0_SOperationCompleted
        End If
        ' On completion, the seven values are routed to the _3_0_S callback and event, which are
        ' separate from those of fensavo_save_deviation_qty.
        Me.InvokeAsync("fensavo_save_deviation_qty_3_0_S", New Object() {company_id, company_key, deviation_id, machine_id, p_order, shift, intQty}, Me.fensavo_save_deviation_qty_3_0_SOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The event is raised only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_save_deviation_qty_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_deviation_qty_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_deviation_qty_3_0_SCompleted(Me, New fensavo_save_deviation_qty_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for the lookup of settings by user and system function.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_users_with_specific_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_users_with_specific_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String) As System.Data.DataSet
        ' Four strings in order: company_id, company_key, username, system_function.
        Dim results() As Object = Me.Invoke("fensavo_get_users_with_specific_settings", New Object() {company_id, company_key, username, system_function})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form with the four strings.
    ''' </summary>
    Public Function Beginfensavo_get_users_with_specific_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_users_with_specific_settings", New Object() {company_id, company_key, username, system_function}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form; the first result is cast to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_users_with_specific_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_users_with_specific_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String)
        ' Passes Nothing as userState.
        Me.fensavo_get_users_with_specific_settingsAsync(company_id, company_key, username, system_function, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the settings lookup.
    ''' </summary>
    Public Overloads Sub fensavo_get_users_with_specific_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal userState As Object)
        If (Me.fensavo_get_users_with_specific_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_users_with_specific_settingsOperationCompleted = AddressOf Me.Onfensavo_get_users_with_specific_settingsOperationCompleted
        End If
        ' The array keeps the same four values in the same order.
        Me.InvokeAsync("fensavo_get_users_with_specific_settings", New Object() {company_id, company_key, username, system_function}, Me.fensavo_get_users_with_specific_settingsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_users_with_specific_settingsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_get_users_with_specific_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_users_with_specific_settingsCompleted(Me, New fensavo_get_users_with_specific_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This has one more string than fensavo_get_users_with_specific_settings: function_variable
    ''' comes last. The array below must keep it in fifth place.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_function_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_function_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String) As System.Data.DataSet
        ' Like the lookup above, this returns a DataSet; on the wire it differs by the extra
        ' element and the action.
        Dim results() As Object = Me.Invoke("fensavo_get_function_settings", New Object() {company_id, company_key, username, system_function, function_variable})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_function_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the five strings.
        Return Me.BeginInvoke("fensavo_get_function_settings", New Object() {company_id, company_key, username, system_function, function_variable}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_function_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' End form; the first result is cast to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_function_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String)
        ' Passes Nothing as userState.
        Me.fensavo_get_function_settingsAsync(company_id, company_key, username, system_function, function_variable, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form, with its own cached delegate field.
    ''' </summary>
    Public Overloads Sub fensavo_get_function_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String, ByVal userState As Object)
        If (Me.fensavo_get_function_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_function_settingsOperationCompleted = AddressOf Me.Onfensavo_get_function_settingsOperationCompleted
        End If
        ' The five values go in the same order as in the blocking call.
        Me.InvokeAsync("fensavo_get_function_settings", New Object() {company_id, company_key, username, system_function, function_variable}, Me.fensavo_get_function_settingsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_function_settingsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached; otherwise the settings reply is
        ' discarded.
        If (Not (Me.fensavo_get_function_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_function_settingsCompleted(Me, New fensavo_get_function_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
