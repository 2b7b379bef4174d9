' Client-side SOAP proxy members that send requests to a remote web service: stop-list and
' employee reports, work order info reads and updates, good-quantity transaction reads and planned
' work order updates and saves. Each operation is offered through up to three calling styles. The
' blocking method sends its arguments in parameter order and waits for the reply. The Begin/End
' pair splits that same call across an IAsyncResult, and the ...Async overloads start it without
' blocking and report back through a typed Completed event. Every style passes the same operation
' name string, so one SOAP mapping per name drives them all. Each operation keeps a completion
' delegate field that is created on first async use and then reused, and a private handler turns
' the library's completion arguments into that operation's own event arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function Beginfensavo_report_stop_list_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the stop-list report call without blocking and returns at once with an
        ' IAsyncResult. The 16 values must stay in the declared parameter order, because the
        ' request body is built by position. For example, exclude_stops goes in slot 13,
        ' delete_previous_records in slot 14 and return_results in slot 15. The callback, if
        ' given, fires when the reply arrives, and the caller must then pass the IAsyncResult to
        ' the matching End method to collect the data.
        Return Me.BeginInvoke("fensavo_report_stop_list_16_1_44", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_stop_list_16_1_44(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call has not finished yet. Any SOAP fault or transport error from
        ' the request is thrown here, not in the Begin method, so a Begin without its End never
        ' surfaces a failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 of the reply array holds the operation's return value. If the service sends no
        ' DataSet, CType of Nothing yields Nothing rather than throwing, so callers must handle a
        ' null result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short)
        ' Convenience overload that passes Nothing as userState. Calls started this way all share
        ' the same token, so they cannot be told apart in the Completed event or cancelled one by
        ' one.
        Me.fensavo_report_stop_list_16_1_44Async(company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal userState As Object)
        ' The completion delegate is built only the first time an async call is made on this
        ' instance and is reused by every later call of this operation.
        If (Me.fensavo_report_stop_list_16_1_44OperationCompleted Is Nothing) Then
            ' Routes completion to the private handler below, which is the only place the typed
            ' Completed event for this operation is raised.
            Me.fensavo_report_stop_list_16_1_44OperationCompleted = AddressOf Me.Onfensavo_report_stop_list_16_1_44OperationCompleted
        End If
        ' InvokeAsync queues the request and returns immediately. Faults are not thrown to this
        ' caller; they arrive later in the Error property of the completion arguments. userState
        ' is handed back unchanged with the result and is also the token CancelAsync accepts.
        Me.InvokeAsync("fensavo_report_stop_list_16_1_44", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results}, Me.fensavo_report_stop_list_16_1_44OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished async stop-list call, through the synchronization context captured
    ''' when InvokeAsync started. A UI caller therefore receives the event on its own thread.
    ''' </summary>
    Private Sub Onfensavo_report_stop_list_16_1_44OperationCompleted(ByVal arg As Object)
        ' Tests the hidden backing field of the event, so no event arguments are built when nobody
        ' has subscribed. In that case the reply, including any error, is silently dropped.
        If (Not (Me.fensavo_report_stop_list_16_1_44CompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its completion delegate an InvokeCompletedEventArgs, so
            ' this cast does not fail for calls started by the method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw Results array, Error, Cancelled flag and UserState into the typed
            ' arguments unchanged. Subscribers must check Error and Cancelled before reading any
            ' result.
            RaiseEvent fensavo_report_stop_list_16_1_44Completed(Me, New fensavo_report_stop_list_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_stop_list_20_0_14", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stop_list_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal card_no_from As String, ByVal card_no_to As String) As System.Data.DataSet
        ' Blocks the calling thread until the reply arrives or a fault is thrown. The library
        ' looks up the SOAP mapping by the name string, so the string must match this method's
        ' name exactly. The array has 18 items, the same 16 used by the stop-list call above, with
        ' card_no_from and card_no_to appended at indices 16 and 17.
        Dim results() As Object = Me.Invoke("fensavo_report_stop_list_20_0_14", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results, card_no_from, card_no_to})
        ' Returns the DataSet from the first reply slot, or Nothing when the service sends none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_stop_list_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal card_no_from As String, ByVal card_no_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the card-number-aware stop-list report. It sends the same 18
        ' positional values as the blocking method, so a reordered parameter must be changed in
        ' both arrays and in the Async overload.
        Return Me.BeginInvoke("fensavo_report_stop_list_20_0_14", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results, card_no_from, card_no_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_stop_list_20_0_14(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must receive the IAsyncResult produced by this operation's own Begin method. This is
        ' where the outcome of the call, success or fault, is finally observed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same null behavior as the blocking call: no DataSet in the reply gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal card_no_from As String, ByVal card_no_to As String)
        ' Delegates to the full overload with a Nothing userState, keeping a single code path for
        ' starting the call.
        Me.fensavo_report_stop_list_20_0_14Async(company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results, card_no_from, card_no_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, ByVal card_no_from As String, ByVal card_no_to As String, ByVal userState As Object)
        ' Created on first use and kept in the field, so repeated async calls do not allocate a
        ' new delegate each time.
        If (Me.fensavo_report_stop_list_20_0_14OperationCompleted Is Nothing) Then
            Me.fensavo_report_stop_list_20_0_14OperationCompleted = AddressOf Me.Onfensavo_report_stop_list_20_0_14OperationCompleted
        End If
        ' Non-blocking send of the 18 values in the same order as the blocking method. The result
        ' comes back only through the Completed event raised by the handler below.
        Me.InvokeAsync("fensavo_report_stop_list_20_0_14", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results, card_no_from, card_no_to}, Me.fensavo_report_stop_list_20_0_14OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_stop_list_20_0_14OperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached to the Completed event for this operation.
        If (Not (Me.fensavo_report_stop_list_20_0_14CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library arguments in the operation-specific event arguments without
            ' inspecting them, so a fault is delivered, not thrown.
            RaiseEvent fensavo_report_stop_list_20_0_14Completed(Me, New fensavo_report_stop_list_20_0_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_employee_insert_16_1_44"& _ 
        "", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_employee_insert_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String) As String
        ' Sends 21 values in parameter order. Here shift_from and shift_to travel as strings,
        ' unlike the Integer shifts in the stop-list calls, while the availability level range
        ' travels as two Integers. None of the ranges are checked on the client; empty or reversed
        ' bounds go to the service as given.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_employee_insert_16_1_44", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, intFrom_availability_level, intTo_availability_level, part_from, part_to})
        ' The service answers with a single String, returned as is. Any status or error text
        ' inside it is for the caller to interpret, since only SOAP faults become exceptions.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_TAK_data_employee_insert_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same 21 positional values as the blocking call. A mismatch in order between the two
        ' arrays would send department, zone or tool bounds into the wrong request fields.
        Return Me.BeginInvoke("fensavo_report_TAK_data_employee_insert_16_1_44", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_TAK_data_employee_insert_16_1_44(ByVal asyncResult As System.IAsyncResult) As String
        ' Collects the employee report reply and rethrows any fault raised while the request was
        ' in flight.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A missing reply value becomes Nothing through CType, not an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_employee_insert_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
        ' Passes Nothing as userState, so concurrent calls of this operation cannot be
        ' distinguished when they complete.
        Me.fensavo_report_TAK_data_employee_insert_16_1_44Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_employee_insert_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
        ' The completion delegate field is shared by every async call of this operation on this
        ' proxy instance.
        If (Me.fensavo_report_TAK_data_employee_insert_16_1_44OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_employee_insert_16_1_44OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_employee_insert_16_1_44OperationCompleted
        End If
        ' Starts the 21-value request without waiting. The String answer reaches callers only
        ' through the Completed event.
        Me.InvokeAsync("fensavo_report_TAK_data_employee_insert_16_1_44", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_employee_insert_16_1_44OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_TAK_data_employee_insert_16_1_44OperationCompleted(ByVal arg As Object)
        ' With no subscribers the returned string is discarded.
        If (Not (Me.fensavo_report_TAK_data_employee_insert_16_1_44CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState exactly as the library reported
            ' them.
            RaiseEvent fensavo_report_TAK_data_employee_insert_16_1_44Completed(Me, New fensavo_report_TAK_data_employee_insert_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_work_order_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_work_order_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal order_priority As Integer, ByVal order_info As String) As String
        ' Sends five values: the two credentials, the card number identifying the order, the
        ' Integer priority and the info text. Priority and text are passed through unchecked, so
        ' any range rules live on the service side.
        Dim results() As Object = Me.Invoke("fensavo_update_work_order_info", New Object() {company_id, company_key, card_no, order_priority, order_info})
        ' Returns the service's String answer. A fault raised by the service surfaces as an
        ' exception from Invoke above instead.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_work_order_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal order_priority As Integer, ByVal order_info As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the work order info update, using the same five positional values.
        Return Me.BeginInvoke("fensavo_update_work_order_info", New Object() {company_id, company_key, card_no, order_priority, order_info}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_work_order_info(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the update reply is available, or returns at once if it already is.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_work_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal order_priority As Integer, ByVal order_info As String)
        ' Shorthand that starts the update with no userState.
        Me.fensavo_update_work_order_infoAsync(company_id, company_key, card_no, order_priority, order_info, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_work_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal order_priority As Integer, ByVal order_info As String, ByVal userState As Object)
        ' First async update on this proxy creates the delegate; later updates reuse it.
        If (Me.fensavo_update_work_order_infoOperationCompleted Is Nothing) Then
            Me.fensavo_update_work_order_infoOperationCompleted = AddressOf Me.Onfensavo_update_work_order_infoOperationCompleted
        End If
        ' Queues the five-value update. The outcome, including failure, is reported only via the
        ' Completed event.
        Me.InvokeAsync("fensavo_update_work_order_info", New Object() {company_id, company_key, card_no, order_priority, order_info}, Me.fensavo_update_work_order_infoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_work_order_infoOperationCompleted(ByVal arg As Object)
        ' No arguments object is created unless at least one handler is attached.
        If (Not (Me.fensavo_update_work_order_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event carries the library's Results array as is; reading the result is
            ' left to the event-arguments type.
            RaiseEvent fensavo_update_work_order_infoCompleted(Me, New fensavo_update_work_order_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_info_text", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_work_order_info_text(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' Reads work order info text for one card number, sending three values. An unknown card
        ' number is not detected here; what comes back for it is decided by the service.
        Dim results() As Object = Me.Invoke("fensavo_get_work_order_info_text", New Object() {company_id, company_key, card_no})
        ' Casts the first reply slot to DataSet; Nothing passes through as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_work_order_info_text(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the single-card info text read, with the same three positional
        ' values.
        Return Me.BeginInvoke("fensavo_get_work_order_info_text", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_work_order_info_text(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Finishes the read, throwing any fault the request produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_work_order_info_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        ' Forwards to the userState overload with Nothing.
        Me.fensavo_get_work_order_info_textAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_work_order_info_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' Lazily wires the completion delegate for this operation on first use.
        If (Me.fensavo_get_work_order_info_textOperationCompleted Is Nothing) Then
            Me.fensavo_get_work_order_info_textOperationCompleted = AddressOf Me.Onfensavo_get_work_order_info_textOperationCompleted
        End If
        ' Sends the three values without blocking; the DataSet arrives in the Completed event.
        Me.InvokeAsync("fensavo_get_work_order_info_text", New Object() {company_id, company_key, card_no}, Me.fensavo_get_work_order_info_textOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_work_order_info_textOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when there are no listeners, dropping the result.
        If (Not (Me.fensavo_get_work_order_info_textCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw completion data to subscribers unchanged.
            RaiseEvent fensavo_get_work_order_info_textCompleted(Me, New fensavo_get_work_order_info_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_info_text_by_company", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_work_order_info_text_by_company(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the two credentials, so the service decides which work orders' info text to
        ' return for that company.
        Dim results() As Object = Me.Invoke("fensavo_get_work_order_info_text_by_company", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_work_order_info_text_by_company(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the company-wide info text read.
        Return Me.BeginInvoke("fensavo_get_work_order_info_text_by_company", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_work_order_info_text_by_company(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the company-wide read completes and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_work_order_info_text_by_companyAsync(ByVal company_id As String, ByVal company_key As String)
        ' Starts the company-wide read with a Nothing userState.
        Me.fensavo_get_work_order_info_text_by_companyAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_work_order_info_text_by_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is assigned once and then reused for every later call of this operation.
        If (Me.fensavo_get_work_order_info_text_by_companyOperationCompleted Is Nothing) Then
            Me.fensavo_get_work_order_info_text_by_companyOperationCompleted = AddressOf Me.Onfensavo_get_work_order_info_text_by_companyOperationCompleted
        End If
        ' Queues the two-value request; the DataSet is delivered later through the Completed
        ' event.
        Me.InvokeAsync("fensavo_get_work_order_info_text_by_company", New Object() {company_id, company_key}, Me.fensavo_get_work_order_info_text_by_companyOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_work_order_info_text_by_companyOperationCompleted(ByVal arg As Object)
        ' Without subscribers the DataSet is discarded.
        If (Not (Me.fensavo_get_work_order_info_text_by_companyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the operation's own event arguments.
            RaiseEvent fensavo_get_work_order_info_text_by_companyCompleted(Me, New fensavo_get_work_order_info_text_by_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_good_qty_transactions_16_1_44", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_good_qty_transactions_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As String) As System.Data.DataSet
        ' Sends the machine id and a date as plain strings. The date is not parsed or formatted on
        ' the client, so its format must match what the service expects.
        Dim results() As Object = Me.Invoke("fensavo_get_good_qty_transactions_16_1_44", New Object() {company_id, company_key, machine_id, dtDate})
        ' Returns the transactions DataSet from slot 0, or Nothing if none came back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_good_qty_transactions_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the good-quantity read with the same four positional values.
        Return Me.BeginInvoke("fensavo_get_good_qty_transactions_16_1_44", New Object() {company_id, company_key, machine_id, dtDate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_good_qty_transactions_16_1_44(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the read and raises any fault from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_good_qty_transactions_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As String)
        ' Convenience overload with Nothing as userState.
        Me.fensavo_get_good_qty_transactions_16_1_44Async(company_id, company_key, machine_id, dtDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_good_qty_transactions_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As String, ByVal userState As Object)
        ' First async call of this operation creates and stores the completion delegate.
        If (Me.fensavo_get_good_qty_transactions_16_1_44OperationCompleted Is Nothing) Then
            Me.fensavo_get_good_qty_transactions_16_1_44OperationCompleted = AddressOf Me.Onfensavo_get_good_qty_transactions_16_1_44OperationCompleted
        End If
        ' Non-blocking send of the four values; the result comes back via the event.
        Me.InvokeAsync("fensavo_get_good_qty_transactions_16_1_44", New Object() {company_id, company_key, machine_id, dtDate}, Me.fensavo_get_good_qty_transactions_16_1_44OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_good_qty_transactions_16_1_44OperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and the reply is lost, when no handler is attached.
        If (Not (Me.fensavo_get_good_qty_transactions_16_1_44CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through untouched.
            RaiseEvent fensavo_get_good_qty_transactions_16_1_44Completed(Me, New fensavo_get_good_qty_transactions_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_planned_work_order_16_1_44", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_planned_work_order_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet) As String
        ' The planned_order DataSet is serialized into the SOAP body alongside the Integer choice.
        ' The proxy does not interpret choice, so its meaning and valid values rest entirely with
        ' the service.
        Dim results() As Object = Me.Invoke("fensavo_update_planned_work_order_16_1_44", New Object() {company_id, company_key, choice, planned_order})
        ' Returns the service's String reply from slot 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_planned_work_order_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the planned work order update. The DataSet is serialized when the
        ' request is sent, so it should not be modified before the call completes.
        Return Me.BeginInvoke("fensavo_update_planned_work_order_16_1_44", New Object() {company_id, company_key, choice, planned_order}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_planned_work_order_16_1_44(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the update reply and rethrows any fault raised during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_planned_work_order_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet)
        ' Starts the planned order update without a userState.
        Me.fensavo_update_planned_work_order_16_1_44Async(company_id, company_key, choice, planned_order, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_planned_work_order_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate is created once per proxy instance for this operation.
        If (Me.fensavo_update_planned_work_order_16_1_44OperationCompleted Is Nothing) Then
            Me.fensavo_update_planned_work_order_16_1_44OperationCompleted = AddressOf Me.Onfensavo_update_planned_work_order_16_1_44OperationCompleted
        End If
        ' Queues the four-value update; the String reply arrives only through the Completed event.
        Me.InvokeAsync("fensavo_update_planned_work_order_16_1_44", New Object() {company_id, company_key, choice, planned_order}, Me.fensavo_update_planned_work_order_16_1_44OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_planned_work_order_16_1_44OperationCompleted(ByVal arg As Object)
        ' Drops the reply when no one listens for completion.
        If (Not (Me.fensavo_update_planned_work_order_16_1_44CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data unchanged into the typed event.
            RaiseEvent fensavo_update_planned_work_order_16_1_44Completed(Me, New fensavo_update_planned_work_order_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_planned_workorder_16_1_44", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_planned_workorder_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String) As String
        ' Sends the planned order DataSet followed by strWorkorder_no. The order of these two
        ' differs from the update call, where the Integer choice comes before the DataSet, so the
        ' arrays are not interchangeable.
        Dim results() As Object = Me.Invoke("fensavo_save_planned_workorder_16_1_44", New Object() {company_id, company_key, planned_order, strWorkorder_no})
        ' Returns the save reply as a String; Nothing if the service returns none.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_planned_workorder_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the save, sending the DataSet and work order number in the same
        ' positions as the blocking method.
        Return Me.BeginInvoke("fensavo_save_planned_workorder_16_1_44", New Object() {company_id, company_key, planned_order, strWorkorder_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_planned_workorder_16_1_44(ByVal asyncResult As System.IAsyncResult) As String
        ' Completes the save and surfaces any fault from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_planned_workorder_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String)
        ' Shorthand start of the save with a Nothing userState.
        Me.fensavo_save_planned_workorder_16_1_44Async(company_id, company_key, planned_order, strWorkorder_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_planned_workorder_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String, ByVal userState As Object)
        ' First async save on this proxy wires the completion delegate, which is reused
        ' afterwards.
        If (Me.fensavo_save_planned_workorder_16_1_44OperationCompleted Is Nothing) Then
            Me.fensavo_save_planned_workorder_16_1_44OperationCompleted = AddressOf Me.Onfensavo_save_planned_workorder_16_1_44OperationCompleted
        End If
        ' Sends the four values without waiting; success or failure is reported through the
        ' Completed event.
        Me.InvokeAsync("fensavo_save_planned_workorder_16_1_44", New Object() {company_id, company_key, planned_order, strWorkorder_no}, Me.fensavo_save_planned_workorder_16_1_44OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_planned_workorder_16_1_44OperationCompleted(ByVal arg As Object)
        ' The save result is discarded if the Completed event has no subscribers.
        If (Not (Me.fensavo_save_planned_workorder_16_1_44CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library's completion data for subscribers without checking Error or
            ' Cancelled first.
            RaiseEvent fensavo_save_planned_workorder_16_1_44Completed(Me, New fensavo_save_planned_workorder_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
