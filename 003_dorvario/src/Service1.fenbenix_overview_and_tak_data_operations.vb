' Client-side SOAP proxy calls for a remote service that reads and saves overview rows, lists
' activities, builds TAK reports and lists stops without a stop reason. Each operation is offered
' in up to three forms: a blocking call, a Begin/End pair, and an event-based Async call whose
' result arrives through a Completed event. In every form the arguments are packed into an Object
' array in declared order, the base class sends them as a wrapped literal document, and the first
' returned value comes back as a String or a DataSet. The only state is one completion delegate
' per operation, set on the first Async call, plus the events that callers subscribe to. An End
' call needs the IAsyncResult from its own Begin call, and an Async result reaches the caller only
' if a handler is attached when the call completes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Starts the overview-test request without blocking. Integer criteria is serialized as an
        ''' XML integer, while the dates go out as strings exactly as given, so their format is up
        ''' to the caller. A non-Nothing userState identifies this call in the Completed handler and
        ''' can be passed to CancelAsync. The base class rejects a second call with the same
        ''' userState while the first is still pending, so concurrent calls need distinct state
        ''' objects.
        ''' </summary>
        Public Overloads Sub fensavo_get_fenbenix_test_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal criteria As Integer, ByVal userState As Object)
            ' The completion delegate is built once and reused by later calls, so repeated Async
            ' calls do not allocate a new delegate each time.
            If (Me.fensavo_get_fenbenix_test_overviewOperationCompleted Is Nothing) Then
                ' The delegate points at the private completion routine below, which turns the raw
                ' callback argument into the typed Completed event.
                Me.fensavo_get_fenbenix_test_overviewOperationCompleted = AddressOf Me.Onfensavo_get_fenbenix_test_overviewOperationCompleted
            End If
            ' The string must match the name of the method that carries the SOAP attribute for
            ' this operation, because the base class finds the action and namespaces through that
            ' name. The argument array must keep the order of the declared parameters, since each
            ' value is sent in that position.
            Me.InvokeAsync("fensavo_get_fenbenix_test_overview", New Object() {company_id, company_key, machine_id, from_date, to_date, criteria}, Me.fensavo_get_fenbenix_test_overviewOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when InvokeAsync finishes. The base class calls it through the synchronization
        ''' context captured at the start, which on a UI thread means the handler can touch controls
        ''' directly.
        ''' </summary>
        Private Sub Onfensavo_get_fenbenix_test_overviewOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing when no handler is attached. In that case
            ' the result, including any error, is dropped without notice.
            If (Not (Me.fensavo_get_fenbenix_test_overviewCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this routine an InvokeCompletedEventArgs, so the cast
                ' cannot fail for callbacks that come from the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on rather than thrown, so a handler must check
                ' them before reading the result.
                RaiseEvent fensavo_get_fenbenix_test_overviewCompleted(Me, New fensavo_get_fenbenix_test_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Document/literal with Wrapped style: the request is one element named after the
        ''' operation, and each VB parameter name becomes a child element name. Renaming a parameter
        ''' therefore changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_convert_from_stoptime_to_runtime", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_convert_from_stoptime_to_runtime(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String) As String
            ' This blocks the calling thread until the response arrives or the proxy's Timeout
            ' expires. A SOAP fault from the server surfaces here as an exception, and nothing is
            ' returned in that case.
            Dim results() As Object = Me.Invoke("fensavo_convert_from_stoptime_to_runtime", New Object() {company_id, company_key, machine_id, start_date, stop_date, who})
            ' The operation returns a single value, so results holds one element. If the server
            ' returns nil, CType of Nothing to String yields Nothing rather than an empty string.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begins the same request on a background I/O path and returns at once. callback runs on a
        ''' pool thread when the response is ready, and asyncState comes back as the IAsyncResult's
        ''' AsyncState.
        ''' </summary>
        Public Function Beginfensavo_convert_from_stoptime_to_runtime(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The action and namespaces come from the attribute on the synchronous method named in
            ' the string, so Begin and End rely on that method staying unchanged.
            Return Me.BeginInvoke("fensavo_convert_from_stoptime_to_runtime", New Object() {company_id, company_key, machine_id, start_date, stop_date, who}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a call started by the matching Begin method. It blocks if the response has not
        ''' arrived yet.
        ''' </summary>
        Public Function Endfensavo_convert_from_stoptime_to_runtime(ByVal asyncResult As System.IAsyncResult) As String
            ' Any transport error or SOAP fault that happened during the call is thrown here, not
            ' in Begin, so this call is where failures must be caught.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The String is unpacked the same way as in the blocking call, so both forms return
            ' the same value for the same response.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Shorthand that passes Nothing as userState. Such calls cannot be told apart in the
        ''' Completed handler and are not tied to a state object for CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_convert_from_stoptime_to_runtimeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String)
            ' Delegates to the full overload below, so both entry points share one completion
            ' delegate and one event.
            Me.fensavo_convert_from_stoptime_to_runtimeAsync(company_id, company_key, machine_id, start_date, stop_date, who, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form of the stop-time conversion. Its string result reaches subscribers of
        ''' the matching Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_convert_from_stoptime_to_runtimeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal who As String, ByVal userState As Object)
            ' The same lazy one-time setup as in the other operations. Each operation has its own
            ' delegate field, so handlers of different operations never receive each other's
            ' results.
            If (Me.fensavo_convert_from_stoptime_to_runtimeOperationCompleted Is Nothing) Then
                Me.fensavo_convert_from_stoptime_to_runtimeOperationCompleted = AddressOf Me.Onfensavo_convert_from_stoptime_to_runtimeOperationCompleted
            End If
            ' who is sent as the last element. All six arguments are strings, so swapping
            ' start_date and stop_date still compiles but sends each date in the other's element.
            Me.InvokeAsync("fensavo_convert_from_stoptime_to_runtime", New Object() {company_id, company_key, machine_id, start_date, stop_date, who}, Me.fensavo_convert_from_stoptime_to_runtimeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Bridges the untyped completion callback to the typed event for the conversion operation.
        ''' </summary>
        Private Sub Onfensavo_convert_from_stoptime_to_runtimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_convert_from_stoptime_to_runtimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw Results array together with Error, Cancelled and
                ' UserState, so one handler can serve several calls and tell them apart by
                ' UserState.
                RaiseEvent fensavo_convert_from_stoptime_to_runtimeCompleted(Me, New fensavo_convert_from_stoptime_to_runtimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The attribute's action URI is what the server dispatches on. The VB method name only has
        ''' to match the string passed to Invoke, not the URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_16_1_13", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_report_TAK_data_16_1_13(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer) As System.Data.DataSet
            ' group_by is the only non-string argument and is sent as an XML integer. strFom_shift
            ' and strTom_shift keep their spelling because those names are the element names the
            ' server expects.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_16_1_13", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by})
            ' The DataSet is rebuilt from the response's schema and rows. If the response content
            ' is not a DataSet, the CType throws InvalidCastException.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' The argument order matches the blocking call exactly. A difference between the two would
        ''' make Begin send values in different elements than the synchronous form.
        ''' </summary>
        Public Function Beginfensavo_report_TAK_data_16_1_13(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_TAK_data_16_1_13", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pairs only with an IAsyncResult from the Begin method just above. A result from another
        ''' operation's Begin would be read against this operation's response shape.
        ''' </summary>
        Public Function Endfensavo_report_TAK_data_16_1_13(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the same DataSet type as the blocking report call, so code can move between
            ' the two forms without changing how it handles the result.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' The no-state overload for the report. Two such reports running at once both fire the
        ''' same event with UserState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_TAK_data_16_1_13Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer)
            Me.fensavo_report_TAK_data_16_1_13Async(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, Nothing)
        End Sub

        ''' <summary>
        ''' The full event-based report call. Its completion is routed through its own delegate
        ''' field, set on first use.
        ''' </summary>
        Public Overloads Sub fensavo_report_TAK_data_16_1_13Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal userState As Object)
            If (Me.fensavo_report_TAK_data_16_1_13OperationCompleted Is Nothing) Then
                Me.fensavo_report_TAK_data_16_1_13OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_16_1_13OperationCompleted
            End If
            ' The seven values go out in declared order. A handler attached after this line still
            ' receives the result, provided it is attached before the call completes.
            Me.InvokeAsync("fensavo_report_TAK_data_16_1_13", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by}, Me.fensavo_report_TAK_data_16_1_13OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the report's Completed event only when someone listens, so an unobserved failure
        ''' leaves no trace.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_16_1_13OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_TAK_data_16_1_13CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the same one-element array that the blocking form reads,
                ' here handed to the event args unconverted.
                RaiseEvent fensavo_report_TAK_data_16_1_13Completed(Me, New fensavo_report_TAK_data_16_1_13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reads one overview row selected by machine and time stamp. Note the parameter order
        ''' machine_id then time_stamp, which the activities call below does not share.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_fenbenix_overview_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_fenbenix_overview_row(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String) As System.Data.DataSet
            ' Four string arguments. The server sees them as child elements named company_id,
            ' company_key, machine_id and time_stamp.
            Dim results() As Object = Me.Invoke("fensavo_get_fenbenix_overview_row", New Object() {company_id, company_key, machine_id, time_stamp})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' The Begin form of the row read. callback may be Nothing, in which case the caller must
        ''' poll or wait on the returned IAsyncResult before calling End.
        ''' </summary>
        Public Function Beginfensavo_get_fenbenix_overview_row(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_fenbenix_overview_row", New Object() {company_id, company_key, machine_id, time_stamp}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the row read and returns its DataSet, rethrowing any failure from the call.
        ''' </summary>
        Public Function Endfensavo_get_fenbenix_overview_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Shorthand that sends no user state, so the Completed handler cannot tell overlapping row
        ''' reads apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_fenbenix_overview_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String)
            Me.fensavo_get_fenbenix_overview_rowAsync(company_id, company_key, machine_id, time_stamp, Nothing)
        End Sub

        ''' <summary>
        ''' Full event-based row read. A distinct userState per call lets several rows load at once
        ''' and be matched to their requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_fenbenix_overview_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal userState As Object)
            If (Me.fensavo_get_fenbenix_overview_rowOperationCompleted Is Nothing) Then
                Me.fensavo_get_fenbenix_overview_rowOperationCompleted = AddressOf Me.Onfensavo_get_fenbenix_overview_rowOperationCompleted
            End If
            ' The value order here must stay in step with the blocking row read and its Begin
            ' form, since all three describe the same operation.
            Me.InvokeAsync("fensavo_get_fenbenix_overview_row", New Object() {company_id, company_key, machine_id, time_stamp}, Me.fensavo_get_fenbenix_overview_rowOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the row read's completion to its typed event.
        ''' </summary>
        Private Sub Onfensavo_get_fenbenix_overview_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_fenbenix_overview_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_fenbenix_overview_rowCompleted(Me, New fensavo_get_fenbenix_overview_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Saves a whole overview row in one call: 32 string parameters, with measurements also
        ''' sent as strings, so number formatting, decimal separator included, is decided entirely
        ''' by the caller. Because every parameter is a String, passing values in the wrong order
        ''' compiles without error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_fenbenix_overview_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_fenbenix_overview_row(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String) As System.Data.DataSet
            ' The array lists the 32 values in signature order. Adding or removing a field means
            ' changing the signature, this array, the Begin array and the Async array together, or
            ' the forms drift apart.
            Dim results() As Object = Me.Invoke("fensavo_save_fenbenix_overview_row", New Object() {company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color})
            ' The save returns a DataSet rather than a status string, so callers read any outcome
            ' from its tables.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form of the save. The callback and asyncState follow the 32 data values, and any
        ''' field change must also be made here.
        ''' </summary>
        Public Function Beginfensavo_save_fenbenix_overview_row(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_fenbenix_overview_row", New Object() {company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes the save and surfaces any server fault as an exception at this point.
        ''' </summary>
        Public Function Endfensavo_save_fenbenix_overview_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' No-state shorthand for the save. It forwards all 32 values unchanged and adds Nothing as
        ''' the state.
        ''' </summary>
        Public Overloads Sub fensavo_save_fenbenix_overview_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String)
            Me.fensavo_save_fenbenix_overview_rowAsync(company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color, Nothing)
        End Sub

        ''' <summary>
        ''' Full event-based save. The Completed event delivers the returned DataSet or the error.
        ''' </summary>
        Public Overloads Sub fensavo_save_fenbenix_overview_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String, ByVal userState As Object)
            If (Me.fensavo_save_fenbenix_overview_rowOperationCompleted Is Nothing) Then
                Me.fensavo_save_fenbenix_overview_rowOperationCompleted = AddressOf Me.Onfensavo_save_fenbenix_overview_rowOperationCompleted
            End If
            ' The same 32-value order as the blocking save. A mismatch would store each value in
            ' another column's element on the server.
            Me.InvokeAsync("fensavo_save_fenbenix_overview_row", New Object() {company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color}, Me.fensavo_save_fenbenix_overview_rowOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the save's Completed event. With no subscriber, a failed save goes unnoticed by
        ''' the caller.
        ''' </summary>
        Private Sub Onfensavo_save_fenbenix_overview_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_fenbenix_overview_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_fenbenix_overview_rowCompleted(Me, New fensavo_save_fenbenix_overview_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Lists activities for one machine at one time stamp, with the result returned as a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_activities_with_timestamp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_activities_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal time_stamp As String, ByVal machine_id As String) As System.Data.DataSet
            ' This operation takes time_stamp before machine_id, the reverse of
            ' fensavo_get_fenbenix_overview_row. Both are strings, so a call written from the other
            ' method's order compiles and sends each value in the wrong element.
            Dim results() As Object = Me.Invoke("fensavo_get_activities_with_timestamp", New Object() {company_id, company_key, time_stamp, machine_id})
            ' A single result value is expected, read from index 0 as in the other DataSet
            ' operations.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form, which keeps the operation's time_stamp-before-machine_id order in its array.
        ''' </summary>
        Public Function Beginfensavo_get_activities_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal time_stamp As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_activities_with_timestamp", New Object() {company_id, company_key, time_stamp, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the activities call started above and rethrows any failure.
        ''' </summary>
        Public Function Endfensavo_get_activities_with_timestamp(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' No-state overload, whose argument order follows the full overload rather than the row
        ''' read.
        ''' </summary>
        Public Overloads Sub fensavo_get_activities_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal time_stamp As String, ByVal machine_id As String)
            Me.fensavo_get_activities_with_timestampAsync(company_id, company_key, time_stamp, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Full event-based activities call, with userState passed through to the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_activities_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal time_stamp As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_activities_with_timestampOperationCompleted Is Nothing) Then
                Me.fensavo_get_activities_with_timestampOperationCompleted = AddressOf Me.Onfensavo_get_activities_with_timestampOperationCompleted
            End If
            ' The values are passed in the same time_stamp-then-machine_id order as the blocking
            ' form, so both forms send identical requests.
            Me.InvokeAsync("fensavo_get_activities_with_timestamp", New Object() {company_id, company_key, time_stamp, machine_id}, Me.fensavo_get_activities_with_timestampOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards completion to the activities event when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_activities_with_timestampOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_activities_with_timestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_activities_with_timestampCompleted(Me, New fensavo_get_activities_with_timestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends seventeen strings: company credentials, then from/to pairs for department,
        ''' category, zone and machine, the date range, the username, and from/to pairs for shift
        ''' and tool. The String result comes from the server. Each pair relies on position, so
        ''' swapping a from and a to value compiles unnoticed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_employee_insert", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_report_TAK_data_employee_insert(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String) As String
            ' The array pairs each _from with its _to in the same order as the signature, which is
            ' the element order of the wrapped request.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_employee_insert", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to})
            ' Returns the server's string as is. A nil response becomes Nothing.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form with the same seventeen values, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_TAK_data_employee_insert(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_TAK_data_employee_insert", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the insert-report call. The string returned is the same as the blocking form's.
        ''' </summary>
        Public Function Endfensavo_report_TAK_data_employee_insert(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' No-state shorthand. All seventeen values are forwarded, plus Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_TAK_data_employee_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String)
            Me.fensavo_report_TAK_data_employee_insertAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, Nothing)
        End Sub

        ''' <summary>
        ''' Full event-based form. Handlers receive the string result through the Completed event
        ''' args.
        ''' </summary>
        Public Overloads Sub fensavo_report_TAK_data_employee_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal userState As Object)
            If (Me.fensavo_report_TAK_data_employee_insertOperationCompleted Is Nothing) Then
                Me.fensavo_report_TAK_data_employee_insertOperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_employee_insertOperationCompleted
            End If
            ' Uses the insert operation's own completion delegate, so its results never reach the
            ' handlers of other operations.
            Me.InvokeAsync("fensavo_report_TAK_data_employee_insert", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, Me.fensavo_report_TAK_data_employee_insertOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the insert's Completed event, or drops the result if nobody listens.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_employee_insertOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_TAK_data_employee_insertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_TAK_data_employee_insertCompleted(Me, New fensavo_report_TAK_data_employee_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action URI is split across two literals joined with &amp;. The join must add no
        ''' characters, or the action no longer matches what the server dispatches on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stop_reason_from_tmp_tabl" & _
            "e_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Six strings; here username comes before machine_id, and the dates are passed as text
            ' in whatever format the server accepts.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37", New Object() {company_id, company_key, username, machine_id, start_date, stop_date})
            ' The stop list comes back as a DataSet built from the response.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form of the stop query, with callback and state after the six values.
        ''' </summary>
        Public Function Beginfensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37", New Object() {company_id, company_key, username, machine_id, start_date, stop_date}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the stop query and returns its DataSet, rethrowing any failure.
        ''' </summary>
        Public Function Endfensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' No-state shorthand for the stop query.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37Async(company_id, company_key, username, machine_id, start_date, stop_date, Nothing)
        End Sub

        ''' <summary>
        ''' Full event-based stop query, with userState passed through to its Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37OperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37OperationCompleted
            End If
            ' The value order matches the blocking stop query, so the same inputs give the same
            ' request.
            Me.InvokeAsync("fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37", New Object() {company_id, company_key, username, machine_id, start_date, stop_date}, Me.fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Typed completion for the stop query, raised only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37Completed(Me, New fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another action URI joined from two literals. The break falls inside the operation name,
        ''' and the concatenated result must equal the name passed to Invoke below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_2_4_I_15_2_3" & _
            "7", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_stop_without_stopreason_2_4_I_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' choice is an Integer sent as an XML integer, placed third. The remaining five values
            ' are strings, with department between username and machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_2_4_I_15_2_37", New Object() {company_id, company_key, choice, username, department, machine_id, start_date, stop_date})
            ' As in the other queries, the single DataSet result is read from index 0.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form with choice in the same third position as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_stop_without_stopreason_2_4_I_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_2_4_I_15_2_37", New Object() {company_id, company_key, choice, username, department, machine_id, start_date, stop_date}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the Begin call above. Errors raised during the call are thrown here.
        ''' </summary>
        Public Function Endfensavo_get_stop_without_stopreason_2_4_I_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' No-state shorthand. It forwards to the overload that takes userState and passes Nothing
        ''' for it.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_without_stopreason_2_4_I_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_get_stop_without_stopreason_2_4_I_15_2_37Async(company_id, company_key, choice, username, department, machine_id, start_date, stop_date, Nothing)
        End Sub

    End Class

End Namespace
