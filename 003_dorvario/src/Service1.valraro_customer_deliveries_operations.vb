' Sends SOAP requests for remote web methods and hands back their typed results, offering each
' operation in three calling styles that all go through the SoapHttpClientProtocol base: a
' blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and event-driven
' Async overloads over InvokeAsync. Arguments travel as a positional Object array, which the base
' serializes against the attributed method whose name is passed as a string, and element 0 of the
' returned array is cast to the declared result type. For the event style, each operation keeps a
' completion delegate field on the instance, created on first use, and a private handler turns the
' base's InvokeCompletedEventArgs into an operation-specific Completed event. A Begin call must be
' paired with End on the same IAsyncResult, and a Completed event reaches only handlers attached
' before the response arrives.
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
    ''' Completion target for the language-codes operation; InvokeAsync posts it with an
    ''' InvokeCompletedEventArgs as arg, which is why the cast below cannot fail when the call comes
    ''' from the base.
    ''' </summary>
    Private Sub Onfensavo_server_admin_get_lang_codesOperationCompleted(ByVal arg As Object)
        ' The hidden CompletedEvent backing field is Nothing while no handler is subscribed; Is
        ' binds tighter than Not, so this reads "field is not Nothing", and with no subscriber the
        ' result and any server error are silently dropped.
        If (Not (Me.fensavo_server_admin_get_lang_codesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed through unchanged, so a failed
            ' call raises this event with Error set instead of throwing; subscribers must check
            ' Error before reading the result.
            RaiseEvent fensavo_server_admin_get_lang_codesCompleted(Me, New fensavo_server_admin_get_lang_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The SoapAction and both namespaces must match the service description; Literal use with
    ''' Wrapped style sends the seven arguments as child elements of a single request element named
    ''' after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_status_20_0_12", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machine_status_20_0_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean) As System.Data.DataSet
        ' The base looks up this method by the name string to find its attribute and parameter
        ' list, then pairs array elements with parameters by position, so reordering either the
        ' parameters or this array without the other puts values under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_20_0_12", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset})
        ' Element 0 holds the operation's return value; if the response carried none, it is
        ' Nothing and CType passes Nothing through, so callers should not assume a DataSet is
        ' always returned.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking; callback runs once the response is in, and
    ''' asyncState comes back as the AsyncState of the IAsyncResult that this function returns.
    ''' </summary>
    Public Function Beginfensavo_get_machine_status_20_0_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_20_0_12", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from Beginfensavo_get_machine_status_20_0_12; EndInvoke waits
    ''' if the call has not finished and rethrows any transport or SOAP fault, so errors of the
    ''' Begin path surface here rather than inside the callback.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_20_0_12(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so several calls started through this overload cannot be told
    ''' apart by UserState in the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_status_20_0_12Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean)
        Me.fensavo_get_machine_status_20_0_12Async(company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_machine_status_20_0_12Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean, ByVal userState As Object)
        ' The completion delegate is built on the first Async call and kept in this field, so
        ' later calls on the same instance reuse it instead of allocating a new one.
        If (Me.fensavo_get_machine_status_20_0_12OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_20_0_12OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_20_0_12OperationCompleted
        End If
        ' InvokeAsync returns at once; when the response arrives, the base posts the stored
        ' delegate through the synchronization context captured at this call, so a UI caller gets
        ' its Completed event back on the UI thread.
        Me.InvokeAsync("fensavo_get_machine_status_20_0_12", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset}, Me.fensavo_get_machine_status_20_0_12OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Reached only from InvokeAsync completions of the _12 operation; the Begin/End path never
    ''' passes through here.
    ''' </summary>
    Private Sub Onfensavo_get_machine_status_20_0_12OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_status_20_0_12CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args class is given the raw Results array; its result property is expected
            ' to read element 0, matching what the synchronous form returns.
            RaiseEvent fensavo_get_machine_status_20_0_12Completed(Me, New fensavo_get_machine_status_20_0_12CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same seven parameters and DataSet result as the _12 operation; only the operation name and
    ''' SoapAction differ, so the client sends identical argument lists to two separate server
    ''' operations and the caller chooses which one to use.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_status_20_0_14", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machine_status_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean) As System.Data.DataSet
        ' bolForce_buffer_reset is boxed into the Object array like the strings; as a value type
        ' it can never be Nothing, so False is sent whenever the caller passes nothing else.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_20_0_14", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Unlike the Async overloads, this pair uses no completion delegate field, so it shares no
    ''' state with fensavo_get_machine_status_20_0_14Async and both styles can run at once on one
    ''' instance.
    ''' </summary>
    Public Function Beginfensavo_get_machine_status_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_20_0_14", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_20_0_14(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Calling this twice with the same IAsyncResult, or with one from a different operation,
        ' is not handled here; each Begin should be matched by exactly one End.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_machine_status_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean)
        Me.fensavo_get_machine_status_20_0_14Async(company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_machine_status_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal bolForce_buffer_reset As Boolean, ByVal userState As Object)
        ' Lazy setup, as for the other operations; the check-then-assign is not locked, so two
        ' threads starting their first call at once may each build a delegate, with the same
        ' effect either way.
        If (Me.fensavo_get_machine_status_20_0_14OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_20_0_14OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_20_0_14OperationCompleted
        End If
        ' The arguments are captured into a new array per call, so the caller may change its own
        ' variables right after this returns without affecting the request in flight.
        Me.InvokeAsync("fensavo_get_machine_status_20_0_14", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, bolForce_buffer_reset}, Me.fensavo_get_machine_status_20_0_14OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_20_0_14OperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completion is discarded, so a caller that attaches its handler
        ' only after starting the call can miss the event.
        If (Not (Me.fensavo_get_machine_status_20_0_14CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_status_20_0_14Completed(Me, New fensavo_get_machine_status_20_0_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only a part number and sends no company_id or company_key, unlike the other operations
    ''' here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/export_monitor_valraro_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function export_monitor_valraro_info(ByVal part_no As String) As System.Data.DataSet
        ' A one-element array still has to be passed, because the base always pairs array
        ' positions with the method's declared parameters.
        Dim results() As Object = Me.Invoke("export_monitor_valraro_info", New Object() {part_no})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin form adds callback and asyncState after the service parameters; these two are not
    ''' sent to the server and stay out of the argument array.
    ''' </summary>
    Public Function Beginexport_monitor_valraro_info(ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("export_monitor_valraro_info", New Object() {part_no}, callback, asyncState)
    End Function

    Public Function Endexport_monitor_valraro_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the synchronous form, element 0 is the DataSet; a fault raised by the server is
        ' rethrown from EndInvoke before this cast runs.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub export_monitor_valraro_infoAsync(ByVal part_no As String)
        ' Forwards to the userState overload so the delegate setup and InvokeAsync call live in
        ' one place.
        Me.export_monitor_valraro_infoAsync(part_no, Nothing)
    End Sub

    Public Overloads Sub export_monitor_valraro_infoAsync(ByVal part_no As String, ByVal userState As Object)
        ' This field belongs to export_monitor_valraro_info alone; each operation keeps its own
        ' delegate so completions are routed to the matching handler.
        If (Me.export_monitor_valraro_infoOperationCompleted Is Nothing) Then
            Me.export_monitor_valraro_infoOperationCompleted = AddressOf Me.Onexport_monitor_valraro_infoOperationCompleted
        End If
        Me.InvokeAsync("export_monitor_valraro_info", New Object() {part_no}, Me.export_monitor_valraro_infoOperationCompleted, userState)
    End Sub

    Private Sub Onexport_monitor_valraro_infoOperationCompleted(ByVal arg As Object)
        ' Subscribers to other operations' Completed events never see this call; only
        ' export_monitor_valraro_infoCompleted is raised.
        If (Not (Me.export_monitor_valraro_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent export_monitor_valraro_infoCompleted(Me, New export_monitor_valraro_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends company credentials plus an employee string and machine_id, in that order, and returns
    ''' the server's DataSet unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_verify_employee_generic", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_verify_employee_generic(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal machine_id As String) As System.Data.DataSet
        ' The employee value goes out as given; no trimming or empty check is done on the client,
        ' so an empty string or Nothing reaches the server as it is.
        Dim results() As Object = Me.Invoke("fensavo_verify_employee_generic", New Object() {company_id, company_key, employee, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_verify_employee_generic(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Nothing here restricts how many Begin calls are outstanding at once; each gets its own
        ' IAsyncResult.
        Return Me.BeginInvoke("fensavo_verify_employee_generic", New Object() {company_id, company_key, employee, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_verify_employee_generic(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any faults from the employee check appear as exceptions here on the Begin/End path, but
        ' as the Error property on the Async path.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_verify_employee_genericAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal machine_id As String)
        ' Leaves userState as Nothing; pass a distinct object through the other overload when
        ' several checks may run at once.
        Me.fensavo_verify_employee_genericAsync(company_id, company_key, employee, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_verify_employee_genericAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal machine_id As String, ByVal userState As Object)
        ' Lazy delegate setup; see the note before InvokeAsync below.
        If (Me.fensavo_verify_employee_genericOperationCompleted Is Nothing) Then
            Me.fensavo_verify_employee_genericOperationCompleted = AddressOf Me.Onfensavo_verify_employee_genericOperationCompleted
        End If
        ' The completed event for this call reports through
        ' Onfensavo_verify_employee_genericOperationCompleted, created once and reused for later
        ' calls.
        Me.InvokeAsync("fensavo_verify_employee_generic", New Object() {company_id, company_key, employee, machine_id}, Me.fensavo_verify_employee_genericOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_verify_employee_genericOperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers: with no handler attached, the verification result is
        ' dropped.
        If (Not (Me.fensavo_verify_employee_genericCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_verify_employee_genericCompleted(Me, New fensavo_verify_employee_genericCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Needs only the company credentials; the whole result comes back as one DataSet, so its size
    ''' depends on the server, not on any limit set here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_sys_text_translation_data_v20_0_12", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sys_text_translation_data_v20_0_12(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-element argument array matching the two declared parameters in order.
        Dim results() As Object = Me.Invoke("fensavo_get_sys_text_translation_data_v20_0_12", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_sys_text_translation_data_v20_0_12(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns the base's IAsyncResult directly; its AsyncState is the asyncState argument.
        Return Me.BeginInvoke("fensavo_get_sys_text_translation_data_v20_0_12", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sys_text_translation_data_v20_0_12(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_sys_text_translation_data_v20_0_12Async(ByVal company_id As String, ByVal company_key As String)
        ' Convenience overload with userState Nothing.
        Me.fensavo_get_sys_text_translation_data_v20_0_12Async(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_sys_text_translation_data_v20_0_12Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The first Async call on this instance creates the delegate; later calls reuse it.
        If (Me.fensavo_get_sys_text_translation_data_v20_0_12OperationCompleted Is Nothing) Then
            Me.fensavo_get_sys_text_translation_data_v20_0_12OperationCompleted = AddressOf Me.Onfensavo_get_sys_text_translation_data_v20_0_12OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_sys_text_translation_data_v20_0_12", New Object() {company_id, company_key}, Me.fensavo_get_sys_text_translation_data_v20_0_12OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sys_text_translation_data_v20_0_12OperationCompleted(ByVal arg As Object)
        ' Cancelled comes from the base, so it is True when the call was cancelled through the
        ' base's cancellation for this userState.
        If (Not (Me.fensavo_get_sys_text_translation_data_v20_0_12CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_sys_text_translation_data_v20_0_12Completed(Me, New fensavo_get_sys_text_translation_data_v20_0_12CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' number_of_deliveries is an Integer sent as is; the client does not reject zero or negative
    ''' values, so how those behave is decided by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/get_last_n_deliveries_by_customer_from_monitor", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function get_last_n_deliveries_by_customer_from_monitor(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal number_of_deliveries As Integer) As System.Data.DataSet
        ' The count is boxed as an Integer at position 3, after the three strings, matching the
        ' declared parameter order.
        Dim results() As Object = Me.Invoke("get_last_n_deliveries_by_customer_from_monitor", New Object() {company_id, company_key, customer_no, number_of_deliveries})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginget_last_n_deliveries_by_customer_from_monitor(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal number_of_deliveries As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the delivery query without blocking; asyncState is returned through the
        ' IAsyncResult and is never sent.
        Return Me.BeginInvoke("get_last_n_deliveries_by_customer_from_monitor", New Object() {company_id, company_key, customer_no, number_of_deliveries}, callback, asyncState)
    End Function

    Public Function Endget_last_n_deliveries_by_customer_from_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Expects the IAsyncResult from Beginget_last_n_deliveries_by_customer_from_monitor; a
        ' result from another operation's Begin would be cast to a DataSet from a different
        ' response.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub get_last_n_deliveries_by_customer_from_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal number_of_deliveries As Integer)
        ' Forwards with userState Nothing.
        Me.get_last_n_deliveries_by_customer_from_monitorAsync(company_id, company_key, customer_no, number_of_deliveries, Nothing)
    End Sub

    Public Overloads Sub get_last_n_deliveries_by_customer_from_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal number_of_deliveries As Integer, ByVal userState As Object)
        ' Delegate created once per instance, as for the other operations.
        If (Me.get_last_n_deliveries_by_customer_from_monitorOperationCompleted Is Nothing) Then
            Me.get_last_n_deliveries_by_customer_from_monitorOperationCompleted = AddressOf Me.Onget_last_n_deliveries_by_customer_from_monitorOperationCompleted
        End If
        Me.InvokeAsync("get_last_n_deliveries_by_customer_from_monitor", New Object() {company_id, company_key, customer_no, number_of_deliveries}, Me.get_last_n_deliveries_by_customer_from_monitorOperationCompleted, userState)
    End Sub

    Private Sub Onget_last_n_deliveries_by_customer_from_monitorOperationCompleted(ByVal arg As Object)
        ' Drops the completion when nobody is subscribed to
        ' get_last_n_deliveries_by_customer_from_monitorCompleted.
        If (Not (Me.get_last_n_deliveries_by_customer_from_monitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent get_last_n_deliveries_by_customer_from_monitorCompleted(Me, New get_last_n_deliveries_by_customer_from_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The date range comes before the count here, so a call such as (id, key, cust, from, to, 10)
    ''' sends 10 as number_of_orders; a reversed range is not checked on the client.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/get_last_n_customer_orders_by_customer_from_monitor", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function get_last_n_customer_orders_by_customer_from_monitor(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal dtDate_from As Date, ByVal dtDate_to As Date, ByVal number_of_orders As Integer) As System.Data.DataSet
        ' Date is a value type, so dtDate_from and dtDate_to can never be Nothing; an unset
        ' variable sends Date.MinValue, which the server receives as a real date.
        Dim results() As Object = Me.Invoke("get_last_n_customer_orders_by_customer_from_monitor", New Object() {company_id, company_key, customer_no, dtDate_from, dtDate_to, number_of_orders})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginget_last_n_customer_orders_by_customer_from_monitor(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal dtDate_from As Date, ByVal dtDate_to As Date, ByVal number_of_orders As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six-element array as the synchronous form, with callback and asyncState kept
        ' outside it.
        Return Me.BeginInvoke("get_last_n_customer_orders_by_customer_from_monitor", New Object() {company_id, company_key, customer_no, dtDate_from, dtDate_to, number_of_orders}, callback, asyncState)
    End Function

    Public Function Endget_last_n_customer_orders_by_customer_from_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the order DataSet; server faults arrive as exceptions from EndInvoke.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub get_last_n_customer_orders_by_customer_from_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal dtDate_from As Date, ByVal dtDate_to As Date, ByVal number_of_orders As Integer)
        ' Forwards with userState Nothing.
        Me.get_last_n_customer_orders_by_customer_from_monitorAsync(company_id, company_key, customer_no, dtDate_from, dtDate_to, number_of_orders, Nothing)
    End Sub

    Public Overloads Sub get_last_n_customer_orders_by_customer_from_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_no As String, ByVal dtDate_from As Date, ByVal dtDate_to As Date, ByVal number_of_orders As Integer, ByVal userState As Object)
        ' Lazy delegate setup, shared by every Async call to this operation on the instance.
        If (Me.get_last_n_customer_orders_by_customer_from_monitorOperationCompleted Is Nothing) Then
            Me.get_last_n_customer_orders_by_customer_from_monitorOperationCompleted = AddressOf Me.Onget_last_n_customer_orders_by_customer_from_monitorOperationCompleted
        End If
        Me.InvokeAsync("get_last_n_customer_orders_by_customer_from_monitor", New Object() {company_id, company_key, customer_no, dtDate_from, dtDate_to, number_of_orders}, Me.get_last_n_customer_orders_by_customer_from_monitorOperationCompleted, userState)
    End Sub

    Private Sub Onget_last_n_customer_orders_by_customer_from_monitorOperationCompleted(ByVal arg As Object)
        ' Skips building the typed args when no handler is attached.
        If (Not (Me.get_last_n_customer_orders_by_customer_from_monitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent get_last_n_customer_orders_by_customer_from_monitorCompleted(Me, New get_last_n_customer_orders_by_customer_from_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The only operation here whose result is a Boolean rather than a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/update_planned_setup_and_run_factor", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function update_planned_setup_and_run_factor(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As Boolean
        ' p_order is sent as an Integer at position 2, after the credentials.
        Dim results() As Object = Me.Invoke("update_planned_setup_and_run_factor", New Object() {company_id, company_key, p_order})
        ' If element 0 were Nothing, CType would yield False, so a missing result cannot be told
        ' apart from a false one.
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginupdate_planned_setup_and_run_factor(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the update; the Boolean result is only available from the matching
        ' End call.
        Return Me.BeginInvoke("update_planned_setup_and_run_factor", New Object() {company_id, company_key, p_order}, callback, asyncState)
    End Function

    Public Function Endupdate_planned_setup_and_run_factor(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean cast as the synchronous form, applied after EndInvoke has rethrown any
        ' fault.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub update_planned_setup_and_run_factorAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer)
        ' Forwards with userState Nothing.
        Me.update_planned_setup_and_run_factorAsync(company_id, company_key, p_order, Nothing)
    End Sub

    Public Overloads Sub update_planned_setup_and_run_factorAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal userState As Object)
        ' Delegate created on the first Async update and reused afterwards.
        If (Me.update_planned_setup_and_run_factorOperationCompleted Is Nothing) Then
            Me.update_planned_setup_and_run_factorOperationCompleted = AddressOf Me.Onupdate_planned_setup_and_run_factorOperationCompleted
        End If
        Me.InvokeAsync("update_planned_setup_and_run_factor", New Object() {company_id, company_key, p_order}, Me.update_planned_setup_and_run_factorOperationCompleted, userState)
    End Sub

    Private Sub Onupdate_planned_setup_and_run_factorOperationCompleted(ByVal arg As Object)
        ' A subscriber reads the Boolean through the typed args, after checking Error.
        If (Not (Me.update_planned_setup_and_run_factorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent update_planned_setup_and_run_factorCompleted(Me, New update_planned_setup_and_run_factorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The spelling "cutomer" in the operation name and SoapAction must be kept as it is, because
    ''' the name string is matched exactly when the request is built.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/get_last_deliveries_by_cutomer_no_valraro", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function get_last_deliveries_by_cutomer_no_valraro(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer) As System.Data.DataSet
        ' customer_code and iTop_no are sent without checks; a non-positive iTop_no is passed
        ' through as is.
        Dim results() As Object = Me.Invoke("get_last_deliveries_by_cutomer_no_valraro", New Object() {company_id, company_key, customer_code, iTop_no})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginget_last_deliveries_by_cutomer_no_valraro(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form for the same operation; the misspelled name must match here too.
        Return Me.BeginInvoke("get_last_deliveries_by_cutomer_no_valraro", New Object() {company_id, company_key, customer_code, iTop_no}, callback, asyncState)
    End Function

    Public Function Endget_last_deliveries_by_cutomer_no_valraro(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the DataSet from the End call's response.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub get_last_deliveries_by_cutomer_no_valraroAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer)
        ' Forwards with userState Nothing.
        Me.get_last_deliveries_by_cutomer_no_valraroAsync(company_id, company_key, customer_code, iTop_no, Nothing)
    End Sub

    Public Overloads Sub get_last_deliveries_by_cutomer_no_valraroAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer, ByVal userState As Object)
        ' Per-operation delegate field, created once for this instance.
        If (Me.get_last_deliveries_by_cutomer_no_valraroOperationCompleted Is Nothing) Then
            Me.get_last_deliveries_by_cutomer_no_valraroOperationCompleted = AddressOf Me.Onget_last_deliveries_by_cutomer_no_valraroOperationCompleted
        End If
        Me.InvokeAsync("get_last_deliveries_by_cutomer_no_valraro", New Object() {company_id, company_key, customer_code, iTop_no}, Me.get_last_deliveries_by_cutomer_no_valraroOperationCompleted, userState)
    End Sub

    Private Sub Onget_last_deliveries_by_cutomer_no_valraroOperationCompleted(ByVal arg As Object)
        ' No subscriber means the delivery result is discarded.
        If (Not (Me.get_last_deliveries_by_cutomer_no_valraroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent get_last_deliveries_by_cutomer_no_valraroCompleted(Me, New get_last_deliveries_by_cutomer_no_valraroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Here iTop_no comes before the two dates, the reverse of
    ''' get_last_n_customer_orders_by_customer_from_monitor, so arguments copied between the two
    ''' calls need reordering.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/get_orders_by_customer_valraro", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function get_orders_by_customer_valraro(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer, ByVal dtFrom As Date, ByVal dtTo As Date) As System.Data.DataSet
        ' Six-element array in the declared order: credentials, customer_code, iTop_no, dtFrom,
        ' dtTo.
        Dim results() As Object = Me.Invoke("get_orders_by_customer_valraro", New Object() {company_id, company_key, customer_code, iTop_no, dtFrom, dtTo})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginget_orders_by_customer_valraro(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer, ByVal dtFrom As Date, ByVal dtTo As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState are appended after the six service arguments and are not sent.
        Return Me.BeginInvoke("get_orders_by_customer_valraro", New Object() {company_id, company_key, customer_code, iTop_no, dtFrom, dtTo}, callback, asyncState)
    End Function

    Public Function Endget_orders_by_customer_valraro(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the DataSet; faults surface from EndInvoke.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub get_orders_by_customer_valraroAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer, ByVal dtFrom As Date, ByVal dtTo As Date)
        ' Forwards with userState Nothing.
        Me.get_orders_by_customer_valraroAsync(company_id, company_key, customer_code, iTop_no, dtFrom, dtTo, Nothing)
    End Sub

    Public Overloads Sub get_orders_by_customer_valraroAsync(ByVal company_id As String, ByVal company_key As String, ByVal customer_code As String, ByVal iTop_no As Integer, ByVal dtFrom As Date, ByVal dtTo As Date, ByVal userState As Object)
        ' Delegate built on the first Async call, then reused.
        If (Me.get_orders_by_customer_valraroOperationCompleted Is Nothing) Then
            Me.get_orders_by_customer_valraroOperationCompleted = AddressOf Me.Onget_orders_by_customer_valraroOperationCompleted
        End If
        ' Completion is posted to Onget_orders_by_customer_valraroOperationCompleted with the
        ' caller's userState attached.
        Me.InvokeAsync("get_orders_by_customer_valraro", New Object() {company_id, company_key, customer_code, iTop_no, dtFrom, dtTo}, Me.get_orders_by_customer_valraroOperationCompleted, userState)
    End Sub

End Class
