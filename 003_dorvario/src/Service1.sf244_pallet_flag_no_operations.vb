' Client-side SOAP proxy that offers each remote operation in up to three forms: a blocking call,
' a Begin/End pair built on IAsyncResult, and an event-based Async call that reports back through
' a Completed event. Every form packs its arguments into an Object array in declaration order and
' passes it, with the operation name, to the base class's Invoke, BeginInvoke or InvokeAsync. The
' base class serializes the request, sends it over HTTP and returns the unwrapped response values,
' and the typed result is always taken from element 0 of that array. The event-based path keeps
' state per operation: a completion delegate field created on first use, and an event whose
' handler list is checked before it is raised. An End method must receive the IAsyncResult that
' its matching Begin method returned.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the request without blocking the caller. The five arguments go into the array in
    ''' signature order, which is also the order of the child elements in the wrapped request.
    ''' userState is carried unchanged to the completed event, so a caller with several requests in
    ''' flight can tell the replies apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_graphical_history_data_for_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_string As String, ByVal strStart_time As String, ByVal strEnd_time As String, ByVal userState As Object)
        ' The completion delegate is created only on the first call and stored in the field. Later
        ' calls reuse that same callback object instead of allocating a new one for each request.
        If (Me.fensavo_get_graphical_history_data_for_machinesOperationCompleted Is Nothing) Then
            Me.fensavo_get_graphical_history_data_for_machinesOperationCompleted = AddressOf Me.Onfensavo_get_graphical_history_data_for_machinesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class posts the stored
        ' callback through the synchronization context that was current when this call was made,
        ' so in a WinForms or WPF client the handler runs on the thread that started the request.
        Me.InvokeAsync("fensavo_get_graphical_history_data_for_machines", New Object() {company_id, company_key, machine_string, strStart_time, strEnd_time}, Me.fensavo_get_graphical_history_data_for_machinesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the base class's completion argument as a plain Object. It is cast to
    ''' InvokeCompletedEventArgs and repackaged in this operation's own typed args class.
    ''' </summary>
    Private Sub Onfensavo_get_graphical_history_data_for_machinesOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate. If no handler is subscribed, the reply is dropped
        ' silently, including any error it carries, so handlers must be attached before the Async
        ' method is called.
        If (Not (Me.fensavo_get_graphical_history_data_for_machinesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded exactly as received. A server
            ' fault or transport failure arrives in Error instead of being thrown, so a handler
            ' should check Error and Cancelled before reading the result.
            RaiseEvent fensavo_get_graphical_history_data_for_machinesCompleted(Me, New fensavo_get_graphical_history_data_for_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute sets the SOAPAction header value and the namespaces of the request and
    ''' response wrappers. With Literal use and the Wrapped style, the body is one element named
    ''' after the method, with one child per parameter named after that parameter. Renaming the
    ''' method or any parameter therefore changes the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_increment_wo_pallet_flag_no", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_increment_wo_pallet_flag_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal p_order As Integer, ByVal bolAuto_increment As Boolean) As Integer
        ' Blocks the calling thread until the response arrives or the proxy's Timeout expires. A
        ' SOAP fault from the service is thrown here as a SoapException, so callers of the
        ' blocking form need their own exception handling.
        Dim results() As Object = Me.Invoke("fensavo_increment_wo_pallet_flag_no", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no, p_order, bolAuto_increment})
        ' The return value is the first unwrapped response value. CType unboxes it to Integer, and
        ' a Nothing in that slot would come back as 0 rather than raising an error.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' The Begin/End pair does not use the completion delegate field or the event. The callback and
    ''' asyncState given here travel inside the returned IAsyncResult, and the callback may run on a
    ''' worker thread rather than the caller's thread.
    ''' </summary>
    Public Function Beginfensavo_increment_wo_pallet_flag_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal p_order As Integer, ByVal bolAuto_increment As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_increment_wo_pallet_flag_no", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no, p_order, bolAuto_increment}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke waits if the call is still running and rethrows any failure. Errors from a Begin
    ''' call therefore surface here, not when the request was started.
    ''' </summary>
    Public Function Endfensavo_increment_wo_pallet_flag_no(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. Replies to calls made this way reach
    ''' handlers with no caller-specific state attached.
    ''' </summary>
    Public Overloads Sub fensavo_increment_wo_pallet_flag_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal p_order As Integer, ByVal bolAuto_increment As Boolean)
        Me.fensavo_increment_wo_pallet_flag_noAsync(company_id, company_key, machine_id, card_no, pallet_flag_no, p_order, bolAuto_increment, Nothing)
    End Sub

    ''' <summary>
    ''' Same argument list and order as the blocking form: p_order comes before bolAuto_increment.
    ''' Keeping this order is what lets the base class map each array slot to the right parameter.
    ''' </summary>
    Public Overloads Sub fensavo_increment_wo_pallet_flag_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal p_order As Integer, ByVal bolAuto_increment As Boolean, ByVal userState As Object)
        If (Me.fensavo_increment_wo_pallet_flag_noOperationCompleted Is Nothing) Then
            Me.fensavo_increment_wo_pallet_flag_noOperationCompleted = AddressOf Me.Onfensavo_increment_wo_pallet_flag_noOperationCompleted
        End If
        ' Shares the stored completion delegate with every other Async call of this operation, so
        ' concurrent calls are told apart only by their userState.
        Me.InvokeAsync("fensavo_increment_wo_pallet_flag_no", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no, p_order, bolAuto_increment}, Me.fensavo_increment_wo_pallet_flag_noOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_increment_wo_pallet_flag_noOperationCompleted(ByVal arg As Object)
        ' As with the other operations, a missing handler means the integer result and any fault
        ' are both discarded.
        If (Not (Me.fensavo_increment_wo_pallet_flag_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_increment_wo_pallet_flag_noCompleted(Me, New fensavo_increment_wo_pallet_flag_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Differs from the non-batch operation in its parameter list: work_order_no is added after
    ''' pallet_flag_no, and p_order moves to the end, after bolAuto_increment. Because the wrapped
    ''' request takes element names and positions from this signature, each operation's argument
    ''' array must follow its own order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_increment_wo_pallet_flag_no_batch", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_increment_wo_pallet_flag_no_batch(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal work_order_no As String, ByVal bolAuto_increment As Boolean, ByVal p_order As Integer) As Integer
        ' The Object array is not type-checked at compile time. A Boolean put in an Integer slot
        ' fails only at run time, during serialization. Swapping card_no and work_order_no, which
        ' are both strings, would not fail at all and would send the values under each other's
        ' element names.
        Dim results() As Object = Me.Invoke("fensavo_increment_wo_pallet_flag_no_batch", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no, work_order_no, bolAuto_increment, p_order})
        ' As in the non-batch form, element 0 is unboxed as Integer.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Builds the same eight-value array as the blocking form. callback and asyncState are handed
    ''' to the base class untouched, so any state the caller needs back must be placed in
    ''' asyncState.
    ''' </summary>
    Public Function Beginfensavo_increment_wo_pallet_flag_no_batch(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal work_order_no As String, ByVal bolAuto_increment As Boolean, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_increment_wo_pallet_flag_no_batch", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no, work_order_no, bolAuto_increment, p_order}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be given the IAsyncResult from Beginfensavo_increment_wo_pallet_flag_no_batch. One from
    ''' the non-batch Begin method would not yield this operation's response.
    ''' </summary>
    Public Function Endfensavo_increment_wo_pallet_flag_no_batch(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Forwards to the userState overload with Nothing, keeping the batch argument order:
    ''' bolAuto_increment before p_order.
    ''' </summary>
    Public Overloads Sub fensavo_increment_wo_pallet_flag_no_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal work_order_no As String, ByVal bolAuto_increment As Boolean, ByVal p_order As Integer)
        Me.fensavo_increment_wo_pallet_flag_no_batchAsync(company_id, company_key, machine_id, card_no, pallet_flag_no, work_order_no, bolAuto_increment, p_order, Nothing)
    End Sub

    Public Overloads Sub fensavo_increment_wo_pallet_flag_no_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal work_order_no As String, ByVal bolAuto_increment As Boolean, ByVal p_order As Integer, ByVal userState As Object)
        ' The batch operation keeps its own delegate field, separate from the non-batch one. Each
        ' operation's replies are therefore routed only to its own Completed event.
        If (Me.fensavo_increment_wo_pallet_flag_no_batchOperationCompleted Is Nothing) Then
            Me.fensavo_increment_wo_pallet_flag_no_batchOperationCompleted = AddressOf Me.Onfensavo_increment_wo_pallet_flag_no_batchOperationCompleted
        End If
        ' Sends the same array layout as the blocking batch call. Any change to the signature must
        ' be mirrored in the blocking, Begin and Async forms, because each builds its array
        ' independently.
        Me.InvokeAsync("fensavo_increment_wo_pallet_flag_no_batch", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no, work_order_no, bolAuto_increment, p_order}, Me.fensavo_increment_wo_pallet_flag_no_batchOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_increment_wo_pallet_flag_no_batchOperationCompleted(ByVal arg As Object)
        ' The handler-list check makes raising the event a no-op when nobody listens, so nothing
        ' is thrown back to the base class's completion callback.
        If (Not (Me.fensavo_increment_wo_pallet_flag_no_batchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_increment_wo_pallet_flag_no_batchCompleted(Me, New fensavo_increment_wo_pallet_flag_no_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a DataSet that the XML serializer rebuilds from the schema and data in the response.
    ''' iNumber_of_days and bolShow_all are sent unchanged with no range check on this side, so a
    ''' zero or negative day count reaches the service as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_get_sf90_pallet_flag_history_16_1_116", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sf90_pallet_flag_history_16_1_116(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal bolShow_all As Boolean, ByVal strMachine_id As String) As System.Data.DataSet
        ' The operation name string must match the name of a method in this class that carries the
        ' SOAP attribute. The base class looks up that method's metadata by this name to build the
        ' message.
        Dim results() As Object = Me.Invoke("fensavo_get_sf90_pallet_flag_history_16_1_116", New Object() {company_id, company_key, iNumber_of_days, bolShow_all, strMachine_id})
        ' CType to DataSet is a reference cast: a Nothing result stays Nothing, so callers should
        ' test for it before reading Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same five arguments as the blocking call, packed in the same order, with callback and
    ''' asyncState added for the IAsyncResult pattern.
    ''' </summary>
    Public Function Beginfensavo_get_sf90_pallet_flag_history_16_1_116(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal bolShow_all As Boolean, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_sf90_pallet_flag_history_16_1_116", New Object() {company_id, company_key, iNumber_of_days, bolShow_all, strMachine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sf90_pallet_flag_history_16_1_116(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion if necessary and returns the same DataSet shape as the blocking
        ' form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_sf90_pallet_flag_history_16_1_116Async(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal bolShow_all As Boolean, ByVal strMachine_id As String)
        Me.fensavo_get_sf90_pallet_flag_history_16_1_116Async(company_id, company_key, iNumber_of_days, bolShow_all, strMachine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the history query. The reply's DataSet reaches handlers through the
    ''' typed completed args rather than as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_sf90_pallet_flag_history_16_1_116Async(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal bolShow_all As Boolean, ByVal strMachine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_sf90_pallet_flag_history_16_1_116OperationCompleted Is Nothing) Then
            Me.fensavo_get_sf90_pallet_flag_history_16_1_116OperationCompleted = AddressOf Me.Onfensavo_get_sf90_pallet_flag_history_16_1_116OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_sf90_pallet_flag_history_16_1_116", New Object() {company_id, company_key, iNumber_of_days, bolShow_all, strMachine_id}, Me.fensavo_get_sf90_pallet_flag_history_16_1_116OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sf90_pallet_flag_history_16_1_116OperationCompleted(ByVal arg As Object)
        ' Skips building the typed args entirely when no handler is attached.
        If (Not (Me.fensavo_get_sf90_pallet_flag_history_16_1_116CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_sf90_pallet_flag_history_16_1_116Completed(Me, New fensavo_get_sf90_pallet_flag_history_16_1_116CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the shared company_id and company_key pair plus employee_id. Every operation in
    ''' this class starts its argument list with those two values in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_get_employee_signed_in_Monitor", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_employee_signed_in_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String) As System.Data.DataSet
        ' Three values in signature order, so employee_id becomes the third child element of the
        ' wrapped request.
        Dim results() As Object = Me.Invoke("fensavo_get_employee_signed_in_Monitor", New Object() {company_id, company_key, employee_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The IAsyncResult returned here is the only handle for later retrieving the DataSet through
    ''' the matching End method.
    ''' </summary>
    Public Function Beginfensavo_get_employee_signed_in_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_employee_signed_in_Monitor", New Object() {company_id, company_key, employee_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' If the request failed, EndInvoke throws here, so the DataSet cast below is reached only on
    ''' success.
    ''' </summary>
    Public Function Endfensavo_get_employee_signed_in_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_employee_signed_in_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String)
        Me.fensavo_get_employee_signed_in_MonitorAsync(company_id, company_key, employee_id, Nothing)
    End Sub

    ''' <summary>
    ''' userState does not appear in the request body. It stays on the client side and is handed
    ''' back in the completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_employee_signed_in_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal userState As Object)
        If (Me.fensavo_get_employee_signed_in_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_employee_signed_in_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_employee_signed_in_MonitorOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_employee_signed_in_Monitor", New Object() {company_id, company_key, employee_id}, Me.fensavo_get_employee_signed_in_MonitorOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_employee_signed_in_MonitorOperationCompleted(ByVal arg As Object)
        ' Tested before the InvokeCompletedEventArgs cast, so a reply with no listener costs no
        ' allocation.
        If (Not (Me.fensavo_get_employee_signed_in_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_employee_signed_in_MonitorCompleted(Me, New fensavo_get_employee_signed_in_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the neighbouring queries, this operation returns a plain String rather than a
    ''' DataSet, so the result needs no table handling.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_get_operation_texts_16_1_118", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_operation_texts_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal erp_system As String) As String
        Dim results() As Object = Me.Invoke("fensavo_get_operation_texts_16_1_118", New Object() {company_id, company_key, strCard_no, erp_system})
        ' A String result can be Nothing as well as empty, and the cast does not turn one into the
        ' other. Callers should handle both.
        Return CType(results(0), String)
    End Function

    Public Function Beginfensavo_get_operation_texts_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal erp_system As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends strCard_no and erp_system as the third and fourth elements, matching the blocking
        ' form.
        Return Me.BeginInvoke("fensavo_get_operation_texts_16_1_118", New Object() {company_id, company_key, strCard_no, erp_system}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_operation_texts_16_1_118(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same String cast as the blocking form, applied after EndInvoke has rethrown any failure.
        Return CType(results(0), String)
    End Function

    Public Overloads Sub fensavo_get_operation_texts_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal erp_system As String)
        Me.fensavo_get_operation_texts_16_1_118Async(company_id, company_key, strCard_no, erp_system, Nothing)
    End Sub

    ''' <summary>
    ''' Delegate field and event are both specific to this operation. The completed handler receives
    ''' the text through its own args type.
    ''' </summary>
    Public Overloads Sub fensavo_get_operation_texts_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal erp_system As String, ByVal userState As Object)
        If (Me.fensavo_get_operation_texts_16_1_118OperationCompleted Is Nothing) Then
            Me.fensavo_get_operation_texts_16_1_118OperationCompleted = AddressOf Me.Onfensavo_get_operation_texts_16_1_118OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_operation_texts_16_1_118", New Object() {company_id, company_key, strCard_no, erp_system}, Me.fensavo_get_operation_texts_16_1_118OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_operation_texts_16_1_118OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_operation_texts_16_1_118CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_operation_texts_16_1_118Completed(Me, New fensavo_get_operation_texts_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends only the company_id and company_key pair, so the request body holds just those two
    ''' elements inside the wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_get_sf244_used_prefixes", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sf244_used_prefixes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_sf244_used_prefixes", New Object() {company_id, company_key})
        ' The prefixes come back as a DataSet, with the same Nothing caveat as the other DataSet
        ' results.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Builds the two-value array and starts the request without waiting for it.
    ''' </summary>
    Public Function Beginfensavo_get_sf244_used_prefixes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_sf244_used_prefixes", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sf244_used_prefixes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_sf244_used_prefixesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_sf244_used_prefixesAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_sf244_used_prefixesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily binds this operation's completion callback, so it is created once no matter how
        ' often the Async method is called.
        If (Me.fensavo_get_sf244_used_prefixesOperationCompleted Is Nothing) Then
            Me.fensavo_get_sf244_used_prefixesOperationCompleted = AddressOf Me.Onfensavo_get_sf244_used_prefixesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_sf244_used_prefixes", New Object() {company_id, company_key}, Me.fensavo_get_sf244_used_prefixesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sf244_used_prefixesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_sf244_used_prefixesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_sf244_used_prefixesCompleted(Me, New fensavo_get_sf244_used_prefixesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' p_order is an Integer here, as in the increment operations, and is serialized as an integer
    ''' element rather than text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_get_SF244_data", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_SF244_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer) As System.Data.DataSet
        ' Four values: the shared pair, then machine_id and p_order, in signature order.
        Dim results() As Object = Me.Invoke("fensavo_get_SF244_data", New Object() {company_id, company_key, machine_id, p_order})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_SF244_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the SF244 query. It shares no state with the Async form, so both can be
        ' used on the same proxy instance.
        Return Me.BeginInvoke("fensavo_get_SF244_data", New Object() {company_id, company_key, machine_id, p_order}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_SF244_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_SF244_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer)
        ' Passes Nothing as userState, leaving handlers no way to tell this call from another
        ' Nothing-state call of the same operation.
        Me.fensavo_get_SF244_dataAsync(company_id, company_key, machine_id, p_order, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_SF244_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal userState As Object)
        If (Me.fensavo_get_SF244_dataOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF244_dataOperationCompleted = AddressOf Me.Onfensavo_get_SF244_dataOperationCompleted
        End If
        ' The completed event later carries the DataSet inside the typed args together with Error
        ' and Cancelled.
        Me.InvokeAsync("fensavo_get_SF244_data", New Object() {company_id, company_key, machine_id, p_order}, Me.fensavo_get_SF244_dataOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_SF244_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_SF244_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_SF244_dataCompleted(Me, New fensavo_get_SF244_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Twelve parameters, the longest signature in the class. The five trace_info strings are sent
    ''' as separate elements in numbered order, so their positions in every array below must stay
    ''' aligned with the signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_save_SF244_record", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_SF244_record(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal work_order_no As String, ByVal employee As String, ByVal status As String, ByVal trace_info1 As String, ByVal trace_info2 As String, ByVal trace_info3 As String, ByVal trace_info4 As String, ByVal trace_info5 As String) As System.Data.DataSet
        ' work_order_no, employee, status and the trace strings are all String. A slip in their
        ' order would not be caught by serialization and would silently store values in the wrong
        ' fields.
        Dim results() As Object = Me.Invoke("fensavo_save_SF244_record", New Object() {company_id, company_key, machine_id, p_order, work_order_no, employee, status, trace_info1, trace_info2, trace_info3, trace_info4, trace_info5})
        ' The save operation answers with a DataSet rather than a flag, so callers inspect its
        ' tables to learn the outcome.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_save_SF244_record(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal work_order_no As String, ByVal employee As String, ByVal status As String, ByVal trace_info1 As String, ByVal trace_info2 As String, ByVal trace_info3 As String, ByVal trace_info4 As String, ByVal trace_info5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Repeats the twelve-value array of the blocking form. All three forms must be edited
        ' together if the signature changes.
        Return Me.BeginInvoke("fensavo_save_SF244_record", New Object() {company_id, company_key, machine_id, p_order, work_order_no, employee, status, trace_info1, trace_info2, trace_info3, trace_info4, trace_info5}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_SF244_record(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Cast after EndInvoke, which has already rethrown any service fault.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_save_SF244_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal work_order_no As String, ByVal employee As String, ByVal status As String, ByVal trace_info1 As String, ByVal trace_info2 As String, ByVal trace_info3 As String, ByVal trace_info4 As String, ByVal trace_info5 As String)
        ' Forwards all twelve values unchanged and adds Nothing as userState.
        Me.fensavo_save_SF244_recordAsync(company_id, company_key, machine_id, p_order, work_order_no, employee, status, trace_info1, trace_info2, trace_info3, trace_info4, trace_info5, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_SF244_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal work_order_no As String, ByVal employee As String, ByVal status As String, ByVal trace_info1 As String, ByVal trace_info2 As String, ByVal trace_info3 As String, ByVal trace_info4 As String, ByVal trace_info5 As String, ByVal userState As Object)
        If (Me.fensavo_save_SF244_recordOperationCompleted Is Nothing) Then
            Me.fensavo_save_SF244_recordOperationCompleted = AddressOf Me.Onfensavo_save_SF244_recordOperationCompleted
        End If
        ' Same array as the other two forms, with the stored completion delegate attached.
        Me.InvokeAsync("fensavo_save_SF244_record", New Object() {company_id, company_key, machine_id, p_order, work_order_no, employee, status, trace_info1, trace_info2, trace_info3, trace_info4, trace_info5}, Me.fensavo_save_SF244_recordOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_SF244_recordOperationCompleted(ByVal arg As Object)
        ' A save whose reply has no handler still runs on the service; only the client-side
        ' notification is lost.
        If (Not (Me.fensavo_save_SF244_recordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_SF244_recordCompleted(Me, New fensavo_save_SF244_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Identifies the row by record_no alone, apart from the shared pair, and returns a Boolean
    ''' result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_delete_SF244_data_by_record_no", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_delete_SF244_data_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_delete_SF244_data_by_record_no", New Object() {company_id, company_key, record_no})
        ' CType unboxes the Boolean. A Nothing in that slot would read as False.
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginfensavo_delete_SF244_data_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Three-value array in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_delete_SF244_data_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_delete_SF244_data_by_record_no(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Failures are rethrown by EndInvoke before the Boolean is read.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_delete_SF244_data_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Delegates to the userState overload with Nothing.
        Me.fensavo_delete_SF244_data_by_record_noAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_delete_SF244_data_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_SF244_data_by_record_noOperationCompleted Is Nothing) Then
            Me.fensavo_delete_SF244_data_by_record_noOperationCompleted = AddressOf Me.Onfensavo_delete_SF244_data_by_record_noOperationCompleted
        End If
        ' Reports through this operation's own Completed event once the base class posts the
        ' reply.
        Me.InvokeAsync("fensavo_delete_SF244_data_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_SF244_data_by_record_noOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_SF244_data_by_record_noOperationCompleted(ByVal arg As Object)
        ' Raising is skipped when no handler is attached, so the Boolean result goes unseen.
        If (Not (Me.fensavo_delete_SF244_data_by_record_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_SF244_data_by_record_noCompleted(Me, New fensavo_delete_SF244_data_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same three arguments as the delete operation and returns a Boolean the same way,
    ''' but it is a separate service operation with its own SOAPAction. The two cannot be
    ''' interchanged by changing only the name string passed to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes-service.example/ws/Service1/fensavo_invalidate_SF244_data_by_record_no", RequestNamespace:="http://mes-service.example/ws/Service1", ResponseNamespace:="http://mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_invalidate_SF244_data_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' The name string must match this method's own name, because the base class reads the
        ' attribute of the method it finds under that name.
        Dim results() As Object = Me.Invoke("fensavo_invalidate_SF244_data_by_record_no", New Object() {company_id, company_key, record_no})
        ' Same Boolean unboxing as the delete operation, applied to element 0 of this operation's
        ' response.
        Return CType(results(0), Boolean)
    End Function

End Class
