' Wraps a set of remote SOAP operations as client calls, offering each one as a blocking function,
' a Begin/End pair and an event-based Async pair, all routed through the inherited Invoke,
' BeginInvoke/EndInvoke and InvokeAsync of SoapHttpClientProtocol. The operation name string
' passed to those calls must match a proxy method that carries the SoapDocumentMethod attribute,
' because the base class looks up that method by name to get the parameter and return metadata it
' uses to build the wrapped literal request. Each async operation uses one completion delegate,
' created on first use and then kept, which raises that operation's Completed event with the
' result, error, cancel flag and user state. Every object array of arguments must keep the
' declared parameter order of the matching synchronous method.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Event-based start of the operation: it returns at once and the outcome arrives later through
    ''' the Completed event, not as a return value. The userState object is handed back unchanged in
    ''' the event args, so callers with several requests in flight can tell them apart, and the base
    ''' class's CancelAsync takes this same object to cancel one pending call.
    ''' </summary>
    Public Overloads Sub fensavo_report_TAK_data_16_1_124Async(company_id As String, company_key As String, username As String, strFom_shift As String, strTom_shift As String, strOrder_by_criteria As String, group_by As Integer, machine_filter As String, min_order_time As Double, userState As Object)
        ' The completion delegate is built only on the first async call and reused by every later
        ' call on this instance, so repeated starts do not create new delegates.
        If (Me.fensavo_report_TAK_data_16_1_124OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_16_1_124OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_16_1_124OperationCompleted
        End If
        ' The base class pairs these values by position with the parameters of the synchronous
        ' method of this operation name, so reordering them here would send values under the wrong
        ' element names.
        Me.InvokeAsync("fensavo_report_TAK_data_16_1_124", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time}, Me.fensavo_report_TAK_data_16_1_124OperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Called by the base class when the request finishes. The base class posts it through the
    ''' synchronization context captured when the call started, so in a UI application it normally
    ''' runs on the thread that made the call.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_16_1_124OperationCompleted(arg As Object)
        ' If no handler is subscribed to the Completed event, the outcome is dropped, including
        ' any error, so a failed call with no subscriber leaves no trace.
        If (Not (Me.fensavo_report_TAK_data_16_1_124CompletedEvent) Is Nothing) Then
            ' Results holds the decoded response values, with the operation's return value at
            ' index 0 when the call succeeded.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation are not thrown on this path; handlers must check Error and
            ' Cancelled on the args before they use the result.
            RaiseEvent fensavo_report_TAK_data_16_1_124Completed(Me, New fensavo_report_TAK_data_16_1_124CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute supplies the SOAPAction header and the request and response namespaces.
    ''' Literal use with Wrapped style means the nine arguments are serialized as child elements of
    ''' one wrapper element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_report_TAK_data_21_3_0", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_TAK_data_21_3_0(company_id As String, company_key As String, username As String, strFom_shift As String, strTom_shift As String, strOrder_by_criteria As String, group_by As Integer, machine_filter As String, min_order_time As Double) As System.Data.DataSet
        ' Blocks the calling thread until the response arrives. A SOAP fault from the server
        ' surfaces here as a SoapException and a transport failure as a WebException, so callers
        ' need their own error handling around this call.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_21_3_0", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time})
        ' If the response carries no data set, the cast yields Nothing rather than an empty
        ' DataSet, so callers should test for Nothing before reading tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Older asynchronous pattern: the call starts and an IAsyncResult comes back at once. The
    ''' callback, if given, runs when the response is ready, and asyncState can be read back from
    ''' the result's AsyncState.
    ''' </summary>
    Public Function Beginfensavo_report_TAK_data_21_3_0(company_id As String, company_key As String, username As String, strFom_shift As String, strTom_shift As String, strOrder_by_criteria As String, group_by As Integer, machine_filter As String, min_order_time As Double, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_TAK_data_21_3_0", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Call this once, with the IAsyncResult from the matching Begin call. It waits if the request
    ''' is still running, and a server fault is thrown here rather than from the Begin call.
    ''' </summary>
    Public Function Endfensavo_report_TAK_data_21_3_0(asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState; with no state object, a Completed
    ''' handler cannot tell overlapping calls of this operation apart.
    ''' </summary>
    Public Sub fensavo_report_TAK_data_21_3_0Async(company_id As String, company_key As String, username As String, strFom_shift As String, strTom_shift As String, strOrder_by_criteria As String, group_by As Integer, machine_filter As String, min_order_time As Double)
        Me.fensavo_report_TAK_data_21_3_0Async(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time, Nothing)
    End Sub

    Public Sub fensavo_report_TAK_data_21_3_0Async(company_id As String, company_key As String, username As String, strFom_shift As String, strTom_shift As String, strOrder_by_criteria As String, group_by As Integer, machine_filter As String, min_order_time As Double, userState As Object)
        ' The field set here stays for the life of the instance, so the private handler below is
        ' the only one this operation's async calls ever report to.
        If (Me.fensavo_report_TAK_data_21_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_21_3_0OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_21_3_0OperationCompleted
        End If
        ' Example: two calls with states "A" and "B" give two Completed events, each carrying its
        ' own state. They can arrive in either order, because each request completes on its own.
        Me.InvokeAsync("fensavo_report_TAK_data_21_3_0", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time}, Me.fensavo_report_TAK_data_21_3_0OperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Converts the untyped completion data from the base class into this operation's own event
    ''' args, so subscribers get typed access to the result.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_21_3_0OperationCompleted(arg As Object)
        If (Not (Me.fensavo_report_TAK_data_21_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are passed through, so a handler sees the result, the error, the
            ' cancel flag and the caller's state together in one object.
            RaiseEvent fensavo_report_TAK_data_21_3_0Completed(Me, New fensavo_report_TAK_data_21_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' machine_ids is sent as one string element and machine_type_record_no as an integer element.
    ''' The proxy does no splitting, joining or checking of either value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_get_machine_machine_setting_machine_property", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machine_machine_setting_machine_property(company_id As String, company_key As String, machine_ids As String, machine_type_record_no As Integer) As System.Data.DataSet
        ' A new argument array is built on every call, so the values are taken as they stand at
        ' call time.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_machine_setting_machine_property", New Object() {company_id, company_key, machine_ids, machine_type_record_no})
        ' The shape of the returned tables is set by the server; this cast only checks that the
        ' response decoded to a DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same four arguments as the synchronous call, in the same order, followed by the callback and
    ''' state. BeginInvoke does not wait for the network.
    ''' </summary>
    Public Function Beginfensavo_get_machine_machine_setting_machine_property(company_id As String, company_key As String, machine_ids As String, machine_type_record_no As Integer, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_machine_setting_machine_property", New Object() {company_id, company_key, machine_ids, machine_type_record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Any exception from the request is rethrown from EndInvoke, so a try block belongs around
    ''' this call rather than around the Begin call.
    ''' </summary>
    Public Function Endfensavo_get_machine_machine_setting_machine_property(asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the overload below with Nothing as the state object.
    ''' </summary>
    Public Sub fensavo_get_machine_machine_setting_machine_propertyAsync(company_id As String, company_key As String, machine_ids As String, machine_type_record_no As Integer)
        Me.fensavo_get_machine_machine_setting_machine_propertyAsync(company_id, company_key, machine_ids, machine_type_record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the request on the base class's async machinery and returns without waiting. The
    ''' result comes back only through the Completed event raised by the handler below.
    ''' </summary>
    Public Sub fensavo_get_machine_machine_setting_machine_propertyAsync(company_id As String, company_key As String, machine_ids As String, machine_type_record_no As Integer, userState As Object)
        If (Me.fensavo_get_machine_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_get_machine_machine_setting_machine_propertyOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_machine_setting_machine_property", New Object() {company_id, company_key, machine_ids, machine_type_record_no}, Me.fensavo_get_machine_machine_setting_machine_propertyOperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Same relay as the other operations: it checks for subscribers, then wraps the base-class
    ''' args in this operation's typed args.
    ''' </summary>
    Private Sub Onfensavo_get_machine_machine_setting_machine_propertyOperationCompleted(arg As Object)
        If (Not (Me.fensavo_get_machine_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_machine_setting_machine_propertyCompleted(Me, New fensavo_get_machine_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other operations here, this one takes no company_id or company_key. It sends
    ''' strDate and the Boolean flag exactly as given, with no formatting or validation in the
    ''' proxy, and returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_get_Pyramid_date", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_Pyramid_date(strDate As String, bolSix_digit_date As Boolean) As String
        ' The Boolean travels as an xs:boolean element, so the server receives true or false
        ' regardless of how Visual Basic would print it.
        Dim results() As Object = Me.Invoke("fensavo_get_Pyramid_date", New Object() {strDate, bolSix_digit_date})
        ' A missing return value reads as Nothing, not an empty string, so use
        ' String.IsNullOrEmpty when testing the result.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Two data arguments plus the callback and state; the Boolean is boxed into the object array,
    ''' as the other value-type arguments are.
    ''' </summary>
    Public Function Beginfensavo_get_Pyramid_date(strDate As String, bolSix_digit_date As Boolean, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_Pyramid_date", New Object() {strDate, bolSix_digit_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' The cast to String passes a Nothing result through unchanged, so this returns Nothing rather
    ''' than throwing when the response has no value.
    ''' </summary>
    Public Function Endfensavo_get_Pyramid_date(asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Overload without state, for callers that start at most one such request at a time or do not
    ''' need to match replies to requests.
    ''' </summary>
    Public Sub fensavo_get_Pyramid_dateAsync(strDate As String, bolSix_digit_date As Boolean)
        Me.fensavo_get_Pyramid_dateAsync(strDate, bolSix_digit_date, Nothing)
    End Sub

    ''' <summary>
    ''' The state object is not sent to the server; it stays on the client and only comes back in
    ''' the event args.
    ''' </summary>
    Public Sub fensavo_get_Pyramid_dateAsync(strDate As String, bolSix_digit_date As Boolean, userState As Object)
        If (Me.fensavo_get_Pyramid_dateOperationCompleted Is Nothing) Then
            Me.fensavo_get_Pyramid_dateOperationCompleted = AddressOf Me.Onfensavo_get_Pyramid_dateOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_Pyramid_date", New Object() {strDate, bolSix_digit_date}, Me.fensavo_get_Pyramid_dateOperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Relays completion to the typed Completed event only when there is a subscriber.
    ''' </summary>
    Private Sub Onfensavo_get_Pyramid_dateOperationCompleted(arg As Object)
        If (Not (Me.fensavo_get_Pyramid_dateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_Pyramid_dateCompleted(Me, New fensavo_get_Pyramid_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the company pair and returns a DataSet, so any success or failure detail must be
    ''' read from the returned data or from the exception the call throws.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_central_local_test", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_central_local_test(company_id As String, company_key As String) As System.Data.DataSet
        ' The two strings go into the request in the order company_id then company_key, matching
        ' the declared parameters.
        Dim results() As Object = Me.Invoke("fensavo_central_local_test", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the pair; its IAsyncResult must later be given to the End method for this same
    ''' operation, not to another operation's End method.
    ''' </summary>
    Public Function Beginfensavo_central_local_test(company_id As String, company_key As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_central_local_test", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for and decodes the response started by the Begin call; calling it a second time with
    ''' the same result is not part of the Begin/End pattern.
    ''' </summary>
    Public Function Endfensavo_central_local_test(asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Sub fensavo_central_local_testAsync(company_id As String, company_key As String)
        Me.fensavo_central_local_testAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Without a state object, a Completed handler cannot tell apart concurrent calls that used the
    ''' same company pair.
    ''' </summary>
    Public Sub fensavo_central_local_testAsync(company_id As String, company_key As String, userState As Object)
        If (Me.fensavo_central_local_testOperationCompleted Is Nothing) Then
            Me.fensavo_central_local_testOperationCompleted = AddressOf Me.Onfensavo_central_local_testOperationCompleted
        End If
        Me.InvokeAsync("fensavo_central_local_test", New Object() {company_id, company_key}, Me.fensavo_central_local_testOperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Runs after the base class has decoded the response or recorded the failure; either way the
    ''' outcome is reported through the event only.
    ''' </summary>
    Private Sub Onfensavo_central_local_testOperationCompleted(arg As Object)
        If (Not (Me.fensavo_central_local_testCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_central_local_testCompleted(Me, New fensavo_central_local_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same two arguments as the operation above but a separate remote operation. The operation
    ''' name string alone decides which server method runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_get_pallet_flag_erp_reportings", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_pallet_flag_erp_reportings(company_id As String, company_key As String) As System.Data.DataSet
        ' If the name string here did not match this method's own name, the base class would pick
        ' up another method's metadata, or none.
        Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_erp_reportings", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the same request. The callback runs when the response is ready, so it should
    ''' call the End method to collect the DataSet and any error.
    ''' </summary>
    Public Function Beginfensavo_get_pallet_flag_erp_reportings(company_id As String, company_key As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_pallet_flag_erp_reportings", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns Nothing if the response carried no data set; an error from the request is thrown
    ''' from here.
    ''' </summary>
    Public Function Endfensavo_get_pallet_flag_erp_reportings(asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Sub fensavo_get_pallet_flag_erp_reportingsAsync(company_id As String, company_key As String)
        Me.fensavo_get_pallet_flag_erp_reportingsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the request without blocking. The Completed event later carries the DataSet, or the
    ''' error that stopped it.
    ''' </summary>
    Public Sub fensavo_get_pallet_flag_erp_reportingsAsync(company_id As String, company_key As String, userState As Object)
        If (Me.fensavo_get_pallet_flag_erp_reportingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_pallet_flag_erp_reportingsOperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_erp_reportingsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_pallet_flag_erp_reportings", New Object() {company_id, company_key}, Me.fensavo_get_pallet_flag_erp_reportingsOperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Subscribers receive the typed args built from the base class's result array, error, cancel
    ''' flag and state.
    ''' </summary>
    Private Sub Onfensavo_get_pallet_flag_erp_reportingsOperationCompleted(arg As Object)
        If (Not (Me.fensavo_get_pallet_flag_erp_reportingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_pallet_flag_erp_reportingsCompleted(Me, New fensavo_get_pallet_flag_erp_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a Boolean. record_no and erp_status are sent as they are; the proxy does not check
    ''' that the record exists or that the status string is non-empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_update_pallet_flag_erp_reportings_status", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_pallet_flag_erp_reportings_status(company_id As String, company_key As String, record_no As Integer, erp_status As String) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_update_pallet_flag_erp_reportings_status", New Object() {company_id, company_key, record_no, erp_status})
        ' If the response holds no value, converting Nothing to Boolean in Visual Basic gives
        ' False, so a missing result cannot be told apart from an answer of False.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Four request values followed by the callback and state; record_no is boxed into the array as
    ''' an integer.
    ''' </summary>
    Public Function Beginfensavo_update_pallet_flag_erp_reportings_status(company_id As String, company_key As String, record_no As Integer, erp_status As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_pallet_flag_erp_reportings_status", New Object() {company_id, company_key, record_no, erp_status}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_pallet_flag_erp_reportings_status(asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the synchronous call, so an absent value also ends up as False here.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as the state object.
    ''' </summary>
    Public Sub fensavo_update_pallet_flag_erp_reportings_statusAsync(company_id As String, company_key As String, record_no As Integer, erp_status As String)
        Me.fensavo_update_pallet_flag_erp_reportings_statusAsync(company_id, company_key, record_no, erp_status, Nothing)
    End Sub

    ''' <summary>
    ''' Example: two status updates for record_no 5 and 6, given states 5 and 6, can be matched in
    ''' the Completed handler by reading UserState.
    ''' </summary>
    Public Sub fensavo_update_pallet_flag_erp_reportings_statusAsync(company_id As String, company_key As String, record_no As Integer, erp_status As String, userState As Object)
        If (Me.fensavo_update_pallet_flag_erp_reportings_statusOperationCompleted Is Nothing) Then
            Me.fensavo_update_pallet_flag_erp_reportings_statusOperationCompleted = AddressOf Me.Onfensavo_update_pallet_flag_erp_reportings_statusOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_pallet_flag_erp_reportings_status", New Object() {company_id, company_key, record_no, erp_status}, Me.fensavo_update_pallet_flag_erp_reportings_statusOperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Delivers the Boolean outcome, or the error, to subscribers through the typed args.
    ''' </summary>
    Private Sub Onfensavo_update_pallet_flag_erp_reportings_statusOperationCompleted(arg As Object)
        If (Not (Me.fensavo_update_pallet_flag_erp_reportings_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_pallet_flag_erp_reportings_statusCompleted(Me, New fensavo_update_pallet_flag_erp_reportings_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the company pair and a record number and returns a Boolean; on the client side it
    ''' differs from the update operation only by dropping the status string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_cancel_pallet_flag_erp_reportings_status", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_cancel_pallet_flag_erp_reportings_status(company_id As String, company_key As String, record_no As Integer) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_cancel_pallet_flag_erp_reportings_status", New Object() {company_id, company_key, record_no})
        ' As with the update call, a missing Boolean in the response becomes False here.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Begin form; the record number is carried into the request array in third position.
    ''' </summary>
    Public Function Beginfensavo_cancel_pallet_flag_erp_reportings_status(company_id As String, company_key As String, record_no As Integer, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_cancel_pallet_flag_erp_reportings_status", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the Boolean answer started by the matching Begin call and rethrows any failure from
    ''' it.
    ''' </summary>
    Public Function Endfensavo_cancel_pallet_flag_erp_reportings_status(asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Sub fensavo_cancel_pallet_flag_erp_reportings_statusAsync(company_id As String, company_key As String, record_no As Integer)
        Me.fensavo_cancel_pallet_flag_erp_reportings_statusAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' The completion delegate for this operation is separate from the other cancel operation's, so
    ''' their Completed events never mix.
    ''' </summary>
    Public Sub fensavo_cancel_pallet_flag_erp_reportings_statusAsync(company_id As String, company_key As String, record_no As Integer, userState As Object)
        If (Me.fensavo_cancel_pallet_flag_erp_reportings_statusOperationCompleted Is Nothing) Then
            Me.fensavo_cancel_pallet_flag_erp_reportings_statusOperationCompleted = AddressOf Me.Onfensavo_cancel_pallet_flag_erp_reportings_statusOperationCompleted
        End If
        Me.InvokeAsync("fensavo_cancel_pallet_flag_erp_reportings_status", New Object() {company_id, company_key, record_no}, Me.fensavo_cancel_pallet_flag_erp_reportings_statusOperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Passes the outcome on only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_cancel_pallet_flag_erp_reportings_statusOperationCompleted(arg As Object)
        If (Not (Me.fensavo_cancel_pallet_flag_erp_reportings_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_cancel_pallet_flag_erp_reportings_statusCompleted(Me, New fensavo_cancel_pallet_flag_erp_reportings_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same three arguments as the Boolean cancel operation above, but a separate remote operation
    ''' that returns a String, so the two are not interchangeable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0(company_id As String, company_key As String, record_no As Integer) As String
        Dim results() As Object = Me.Invoke("fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0", New Object() {company_id, company_key, record_no})
        ' Returns Nothing when the response carries no string.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the String-returning cancel; its IAsyncResult must go to the matching End
    ''' method below.
    ''' </summary>
    Public Function Beginfensavo_cancel_pallet_flag_erp_reportings_status_21_3_0(company_id As String, company_key As String, record_no As Integer, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_cancel_pallet_flag_erp_reportings_status_21_3_0(asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast is to String, so passing this call's IAsyncResult to the Boolean cancel's End
        ' method would fail to cast.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as the state object.
    ''' </summary>
    Public Sub fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0Async(company_id As String, company_key As String, record_no As Integer)
        Me.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0Async(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the String-returning cancel without waiting; the result string arrives in this
    ''' operation's own Completed event.
    ''' </summary>
    Public Sub fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0Async(company_id As String, company_key As String, record_no As Integer, userState As Object)
        If (Me.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0OperationCompleted = AddressOf Me.Onfensavo_cancel_pallet_flag_erp_reportings_status_21_3_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0", New Object() {company_id, company_key, record_no}, Me.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0OperationCompleted, userState)
    End Sub
    ''' <summary>
    ''' Wraps the base-class completion data in this operation's typed args before raising the
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_cancel_pallet_flag_erp_reportings_status_21_3_0OperationCompleted(arg As Object)
        If (Not (Me.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0Completed(Me, New fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The largest request here: sixteen arguments, including a Date, a Double and an array of Date
    ''' values. In wrapped literal form each becomes its own child element, and the array becomes a
    ''' sequence of repeated elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.plantfloor.example/ws/Service1/fensavo_save_pallet_flag_16_1_87", RequestNamespace:="http://ws.plantfloor.example/ws/Service1", ResponseNamespace:="http://ws.plantfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_pallet_flag_16_1_87(company_id As String, company_key As String, print_text As String, print_date As Date, work_order_no As String, card_no As String, good_qty As Double, dtSF140_dates() As Date, strErp_system As String, machine_id As String, op_no As String, employee As String, part_no As String, ManufactOrderLineNo As String, ManufactOrderNo As String, ManufactRow As String) As String
        ' All sixteen values must line up with the sixteen declared parameters; adding, removing
        ' or reordering one here without changing the signature shifts every later element.
        ' print_date is written as an xs:dateTime whose time-zone suffix follows the Date's Kind.
        Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_16_1_87", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow})
        ' The String result is passed through as it is; Nothing comes back if the response carries
        ' no value.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form with the same sixteen arguments in the same order, followed by the callback and
    ''' state.
    ''' </summary>
    Public Function Beginfensavo_save_pallet_flag_16_1_87(company_id As String, company_key As String, print_text As String, print_date As Date, work_order_no As String, card_no As String, good_qty As Double, dtSF140_dates() As Date, strErp_system As String, machine_id As String, op_no As String, employee As String, part_no As String, ManufactOrderLineNo As String, ManufactOrderNo As String, ManufactRow As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_pallet_flag_16_1_87", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the String result of a request started with the Begin method above; any failure
    ''' from that request is thrown here.
    ''' </summary>
    Public Function Endfensavo_save_pallet_flag_16_1_87(asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards all sixteen arguments with Nothing as the state object, which leaves concurrent
    ''' saves indistinguishable in the Completed handler.
    ''' </summary>
    Public Sub fensavo_save_pallet_flag_16_1_87Async(company_id As String, company_key As String, print_text As String, print_date As Date, work_order_no As String, card_no As String, good_qty As Double, dtSF140_dates() As Date, strErp_system As String, machine_id As String, op_no As String, employee As String, part_no As String, ManufactOrderLineNo As String, ManufactOrderNo As String, ManufactRow As String)
        Me.fensavo_save_pallet_flag_16_1_87Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the save: it returns at once, and the outcome is delivered through the
    ''' completion delegate set up below.
    ''' </summary>
    Public Sub fensavo_save_pallet_flag_16_1_87Async(company_id As String, company_key As String, print_text As String, print_date As Date, work_order_no As String, card_no As String, good_qty As Double, dtSF140_dates() As Date, strErp_system As String, machine_id As String, op_no As String, employee As String, part_no As String, ManufactOrderLineNo As String, ManufactOrderNo As String, ManufactRow As String, userState As Object)
        ' As with every operation here, the delegate is assigned on first use only and then
        ' reused.
        If (Me.fensavo_save_pallet_flag_16_1_87OperationCompleted Is Nothing) Then
            Me.fensavo_save_pallet_flag_16_1_87OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_16_1_87OperationCompleted
        End If
        ' The array must repeat the sixteen values in the same order as the synchronous call,
        ' since the base class maps them by position to that method's parameters.
        Me.InvokeAsync("fensavo_save_pallet_flag_16_1_87", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow}, Me.fensavo_save_pallet_flag_16_1_87OperationCompleted, userState)
    End Sub
End Class
