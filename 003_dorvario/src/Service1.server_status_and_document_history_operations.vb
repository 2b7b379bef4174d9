' Client proxy calls to a SOAP web service for saving and updating report settings, printing
' scheduled reports, querying performance deviations, reading 5- and 10-minute server status and
' company settings, recording and reading document history, and fetching per-material and
' compression-time data. Each operation has up to three calling styles, and all of them go through
' the base SoapHttpClientProtocol. The blocking style uses Invoke, the Begin/End pair uses
' BeginInvoke and EndInvoke, and the Async overloads use InvokeAsync with a completion callback
' that raises a typed event. Per operation, the only instance state is a lazily assigned
' OperationCompleted delegate field plus the backing delegate of its event. Every request array
' starts with company_id and company_key.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Starts the save-report-settings request and returns at once, so the outcome arrives only
        ''' through the completion event, never as a return value. userState is not sent to the
        ''' server. It stays local, comes back unchanged as UserState in the event arguments, and is
        ''' the token HttpWebClientProtocol.CancelAsync accepts to cancel this call.
        ''' </summary>
        Public Overloads Sub fensavo_save_report_settings_data_16_1_95Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so later
            ' calls reuse it. The check makes repeat calls harmless, and every save call from this
            ' instance reports through the same callback.
            If (Me.fensavo_save_report_settings_data_16_1_95OperationCompleted Is Nothing) Then
                Me.fensavo_save_report_settings_data_16_1_95OperationCompleted = AddressOf Me.Onfensavo_save_report_settings_data_16_1_95OperationCompleted
            End If
            ' Eighteen values are sent. The protocol serializes this array by position against the
            ' parameters of the method registered under this operation name, so the order must
            ' match that method exactly. Here print_pages comes before printer, while the update
            ' operation sends printer before print_pages. Do not align one array with the other.
            Me.InvokeAsync("fensavo_save_report_settings_data_16_1_95", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml}, Me.fensavo_save_report_settings_data_16_1_95OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' InvokeAsync runs this when the request finishes. It is posted through the AsyncOperation
        ''' captured when the call started, so with a UI synchronization context it runs on that
        ''' thread. It turns the generic completion data into this operation's typed event
        ''' arguments.
        ''' </summary>
        Private Sub Onfensavo_save_report_settings_data_16_1_95OperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing while no handler is attached. In that case
            ' the outcome, including any error, is dropped without building event arguments. A
            ' handler must be subscribed before completion or the result is lost.
            If (Not (Me.fensavo_save_report_settings_data_16_1_95CompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to the callback it was given, so
                ' this cast matches the object produced by the Async overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A failed call
                ' does not throw here; its exception travels in Error, so handlers should check
                ' Error and Cancelled before reading a result.
                RaiseEvent fensavo_save_report_settings_data_16_1_95Completed(Me, New fensavo_save_report_settings_data_16_1_95CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the update operation. The first string is sent as the SOAPAction
        ''' header. Literal use with Wrapped style puts every parameter as a child element of one
        ''' wrapper element in the request namespace. Element names are taken from the parameter
        ''' names, so renaming a parameter changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_report_settings_data_16_1_95", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_report_settings_data_16_1_95(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean) As System.Data.DataSet
            ' Blocks the calling thread until the response arrives or the client Timeout elapses,
            ' and a SOAP fault from the server is thrown here as a SoapException. Nineteen values
            ' are sent: the save fields plus record_no, which sits after email_address, with
            ' printer before print_pages.
            Dim results() As Object = Me.Invoke("fensavo_update_report_settings_data_16_1_95", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml})
            ' The wrapped response carries one return element, which the protocol puts at index 0.
            ' CType of a Nothing value to DataSet gives Nothing rather than throwing, so callers
            ' should allow for a Nothing result.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Sends the same nineteen values as the blocking update but returns an IAsyncResult at
        ''' once. That IAsyncResult must later go to the update End method, which is the only place
        ''' the DataSet or an error becomes visible.
        ''' </summary>
        Public Function Beginfensavo_update_report_settings_data_16_1_95(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState are not sent to the server. The callback runs when the
            ' request completes, and asyncState is exposed as the IAsyncResult's AsyncState so the
            ' callback can find its context.
            Return Me.BeginInvoke("fensavo_update_report_settings_data_16_1_95", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Accepts only the IAsyncResult returned by the update Begin method. If the request is
        ''' still running it blocks until completion, and any fault or transport error from the call
        ''' is rethrown here rather than in the callback.
        ''' </summary>
        Public Function Endfensavo_update_report_settings_data_16_1_95(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This cast mirrors the blocking update's cast, so a change to the return type must be
            ' made in both places.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so the completion handler receives Nothing as UserState and
        ''' cannot tell concurrent update calls apart by it.
        ''' </summary>
        Public Overloads Sub fensavo_update_report_settings_data_16_1_95Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean)
            Me.fensavo_update_report_settings_data_16_1_95Async(company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based update variant: it sends the request and reports only through the update
        ''' completion event raised from the callback below.
        ''' </summary>
        Public Overloads Sub fensavo_update_report_settings_data_16_1_95Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_report_settings_data_16_1_95OperationCompleted Is Nothing) Then
                ' Each operation has its own completion field, which sends its completions to its
                ' own event and never to another operation's handler.
                Me.fensavo_update_report_settings_data_16_1_95OperationCompleted = AddressOf Me.Onfensavo_update_report_settings_data_16_1_95OperationCompleted
            End If
            ' This array repeats the blocking update's order exactly, printer before print_pages
            ' included. The blocking, Begin and Async arrays for this operation must stay
            ' identical, because a mismatch would silently swap values on the wire.
            Me.InvokeAsync("fensavo_update_report_settings_data_16_1_95", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml}, Me.fensavo_update_report_settings_data_16_1_95OperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_update_report_settings_data_16_1_95OperationCompleted(ByVal arg As Object)
            ' With no update handler attached, the DataSet and any error are discarded.
            If (Not (Me.fensavo_update_report_settings_data_16_1_95CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler runs inside the posted callback, so an exception it throws
                ' propagates from there and never reaches the code that started the call, which
                ' has already returned.
                RaiseEvent fensavo_update_report_settings_data_16_1_95Completed(Me, New fensavo_update_report_settings_data_16_1_95CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for the scheduled-report print operation. It takes username, record_no,
        ''' custom_xml and printer after the credentials and answers with one Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_print_scheduled_report", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_print_scheduled_report(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal custom_xml As String, ByVal printer As String) As Boolean
            ' Six values are sent. Apart from a thrown exception, the server's Boolean reply is
            ' the only outcome this method reports.
            Dim results() As Object = Me.Invoke("fensavo_print_scheduled_report", New Object() {company_id, company_key, username, record_no, custom_xml, printer})
            ' If results(0) were Nothing, CType would give False instead of throwing, which would
            ' look the same as an explicit false reply.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin half of the print operation. Pair it with the print End method, which returns the
        ''' Boolean.
        ''' </summary>
        Public Function Beginfensavo_print_scheduled_report(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal custom_xml As String, ByVal printer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_print_scheduled_report", New Object() {company_id, company_key, username, record_no, custom_xml, printer}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the print request if it has not finished. It then returns the server's Boolean
        ''' or rethrows the error captured during the call.
        ''' </summary>
        Public Function Endfensavo_print_scheduled_report(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Overload without a state token. Handlers of such calls see Nothing as UserState.
        ''' </summary>
        Public Overloads Sub fensavo_print_scheduled_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal custom_xml As String, ByVal printer As String)
            Me.fensavo_print_scheduled_reportAsync(company_id, company_key, username, record_no, custom_xml, printer, Nothing)
        End Sub

        Public Overloads Sub fensavo_print_scheduled_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal custom_xml As String, ByVal printer As String, ByVal userState As Object)
            If (Me.fensavo_print_scheduled_reportOperationCompleted Is Nothing) Then
                Me.fensavo_print_scheduled_reportOperationCompleted = AddressOf Me.Onfensavo_print_scheduled_reportOperationCompleted
            End If
            ' Same six values in the same order as the blocking print call. Completion goes
            ' through the stored delegate, so all print calls from this instance share one
            ' completion path.
            Me.InvokeAsync("fensavo_print_scheduled_report", New Object() {company_id, company_key, username, record_no, custom_xml, printer}, Me.fensavo_print_scheduled_reportOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_print_scheduled_reportOperationCompleted(ByVal arg As Object)
            ' With no print handler attached, the Boolean reply is discarded.
            If (Not (Me.fensavo_print_scheduled_reportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the typed print arguments built from the raw results, and Error
                ' holds the failure instead of it being thrown.
                RaiseEvent fensavo_print_scheduled_reportCompleted(Me, New fensavo_print_scheduled_reportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for the performance deviation query. It filters by from/to bounds for
        ''' department, category, zone, machine, shift and part, by a start and stop date, and by a
        ''' list of status codes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_performance_deviation_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_performance_deviation_data(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_from As String, ByVal part_to As String, ByVal lstStatus() As Integer) As System.Data.DataSet
            ' Seventeen values are sent: the credentials, the department to shift bounds, then
            ' start_date and stop_date, then the part bounds, and lstStatus last. Dates travel as
            ' strings and are not checked here, so their format is whatever the server accepts.
            Dim results() As Object = Me.Invoke("fensavo_get_performance_deviation_data", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_from, part_to, lstStatus})
            ' The DataSet comes back as the server built it, and nothing here checks its tables or
            ' rows.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin version of the deviation query. It uses the same seventeen-value order, and the
        ''' DataSet is retrieved only through the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_performance_deviation_data(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_from As String, ByVal part_to As String, ByVal lstStatus() As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_performance_deviation_data", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_from, part_to, lstStatus}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must be given the IAsyncResult from the deviation Begin method. It blocks until
        ''' completion and rethrows any error from the request.
        ''' </summary>
        Public Function Endfensavo_get_performance_deviation_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState, so every argument, lstStatus
        ''' included, is passed on unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_get_performance_deviation_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_from As String, ByVal part_to As String, ByVal lstStatus() As Integer)
            Me.fensavo_get_performance_deviation_dataAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_from, part_to, lstStatus, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based deviation query. The DataSet reaches the caller only inside the completion
        ''' event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_get_performance_deviation_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_from As String, ByVal part_to As String, ByVal lstStatus() As Integer, ByVal userState As Object)
            If (Me.fensavo_get_performance_deviation_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_performance_deviation_dataOperationCompleted = AddressOf Me.Onfensavo_get_performance_deviation_dataOperationCompleted
            End If
            ' lstStatus is passed as one array argument and serialized as a single parameter
            ' element holding its entries. It stays in last position, matching the blocking and
            ' Begin arrays.
            Me.InvokeAsync("fensavo_get_performance_deviation_data", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_from, part_to, lstStatus}, Me.fensavo_get_performance_deviation_dataOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_performance_deviation_dataOperationCompleted(ByVal arg As Object)
            ' With no deviation handler attached, the query result is discarded after the request
            ' has already completed on the server.
            If (Not (Me.fensavo_get_performance_deviation_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in the deviation-specific event arguments, passing the
                ' userState from the originating Async call through unchanged.
                RaiseEvent fensavo_get_performance_deviation_dataCompleted(Me, New fensavo_get_performance_deviation_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for the 5-minute server status query. It needs only the two credentials and
        ''' returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_5_minute_server_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_5_minute_server_status(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent. The 10-minute variant below has the same
            ' shape and differs only in operation name, so each interval is its own server
            ' operation rather than a parameter.
            Dim results() As Object = Me.Invoke("fensavo_get_5_minute_server_status", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin/End pair for the 5-minute status. The results are read by
        ''' Endfensavo_get_5_minute_server_status.
        ''' </summary>
        Public Function Beginfensavo_get_5_minute_server_status(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same two credentials as the blocking status call. callback and asyncState
            ' stay local and only drive completion notification.
            Return Me.BeginInvoke("fensavo_get_5_minute_server_status", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the 5-minute status DataSet once the request started by the matching Begin call
        ''' has finished, rethrowing any error from that request.
        ''' </summary>
        Public Function Endfensavo_get_5_minute_server_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_5_minute_server_statusAsync(ByVal company_id As String, ByVal company_key As String)
            ' Supplies Nothing as userState, which then reaches the status handler as UserState.
            Me.fensavo_get_5_minute_server_statusAsync(company_id, company_key, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_5_minute_server_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_5_minute_server_statusOperationCompleted Is Nothing) Then
                ' Assigned once per instance and reused, so repeated polling of the 5-minute
                ' status does not allocate a new delegate per call.
                Me.fensavo_get_5_minute_server_statusOperationCompleted = AddressOf Me.Onfensavo_get_5_minute_server_statusOperationCompleted
            End If
            ' Completion is routed to the 5-minute status event, never to the 10-minute one,
            ' because each has its own delegate field.
            Me.InvokeAsync("fensavo_get_5_minute_server_status", New Object() {company_id, company_key}, Me.fensavo_get_5_minute_server_statusOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_5_minute_server_statusOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to the 5-minute status event, the DataSet is dropped.
            If (Not (Me.fensavo_get_5_minute_server_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_5_minute_server_statusCompleted(Me, New fensavo_get_5_minute_server_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for the 10-minute server status query. It takes the same credentials-only
        ''' request as the 5-minute one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_10_minute_server_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_10_minute_server_status(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Identical to the 5-minute call apart from the operation name string, which must
            ' match the binding above for the server to dispatch correctly.
            Dim results() As Object = Me.Invoke("fensavo_get_10_minute_server_status", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the 10-minute status call. Its result is read only by the 10-minute End
        ''' method, not by the 5-minute one.
        ''' </summary>
        Public Function Beginfensavo_get_10_minute_server_status(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_10_minute_server_status", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the 10-minute request completes, then returns its DataSet or rethrows the
        ''' captured error.
        ''' </summary>
        Public Function Endfensavo_get_10_minute_server_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_10_minute_server_statusAsync(ByVal company_id As String, ByVal company_key As String)
            ' No-state overload. Concurrent 10-minute calls started this way all arrive with
            ' Nothing as UserState.
            Me.fensavo_get_10_minute_server_statusAsync(company_id, company_key, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_10_minute_server_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_10_minute_server_statusOperationCompleted Is Nothing) Then
                ' Lazy one-time wiring of the 10-minute completion callback, kept separate from
                ' the 5-minute field.
                Me.fensavo_get_10_minute_server_statusOperationCompleted = AddressOf Me.Onfensavo_get_10_minute_server_statusOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_10_minute_server_status", New Object() {company_id, company_key}, Me.fensavo_get_10_minute_server_statusOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_10_minute_server_statusOperationCompleted(ByVal arg As Object)
            ' Without a 10-minute handler, the completed result is discarded.
            If (Not (Me.fensavo_get_10_minute_server_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_10_minute_server_statusCompleted(Me, New fensavo_get_10_minute_server_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for reading all company settings. Only the credentials are sent, and the server
        ''' returns every setting in one DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_company_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_all_company_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two values are sent, in the same credential order used by every operation in this
            ' class.
            Dim results() As Object = Me.Invoke("fensavo_get_all_company_settings", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_all_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the settings read. The End method below returns the DataSet.
            Return Me.BeginInvoke("fensavo_get_all_company_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Accepts the IAsyncResult from the settings Begin call and blocks until that request is
        ''' done.
        ''' </summary>
        Public Function Endfensavo_get_all_company_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_all_company_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_all_company_settingsAsync(company_id, company_key, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_all_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_all_company_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_company_settingsOperationCompleted = AddressOf Me.Onfensavo_get_all_company_settingsOperationCompleted
            End If
            ' Sends the credentials with the stored settings-completion delegate. The result is
            ' delivered only through the settings event.
            Me.InvokeAsync("fensavo_get_all_company_settings", New Object() {company_id, company_key}, Me.fensavo_get_all_company_settingsOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_all_company_settingsOperationCompleted(ByVal arg As Object)
            ' Without a settings handler, the returned DataSet is discarded.
            If (Not (Me.fensavo_get_all_company_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_company_settingsCompleted(Me, New fensavo_get_all_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for creating a document history entry. It takes machine_id, user_name,
        ''' document_type, hash and file_path after the credentials and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_document_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_create_document_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal hash As String, ByVal file_path As String) As Boolean
            ' Seven values are sent, with hash placed between document_type and file_path. The
            ' latest-hash query below sends the same fields without hash, so the two orders differ
            ' by exactly that one position.
            Dim results() As Object = Me.Invoke("fensavo_create_document_history", New Object() {company_id, company_key, machine_id, user_name, document_type, hash, file_path})
            ' Boolean reply. As with the print operation, a Nothing value would convert to False
            ' rather than throw.
            Return CType(results(0), Boolean)
        End Function

        Public Function Beginfensavo_create_document_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal hash As String, ByVal file_path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-value order as the blocking create call. Keep the two arrays in step.
            Return Me.BeginInvoke("fensavo_create_document_history", New Object() {company_id, company_key, machine_id, user_name, document_type, hash, file_path}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the create request if needed, then returns its Boolean or rethrows the call's
        ''' error.
        ''' </summary>
        Public Function Endfensavo_create_document_history(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub fensavo_create_document_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal hash As String, ByVal file_path As String)
            ' No-state overload of the create call.
            Me.fensavo_create_document_historyAsync(company_id, company_key, machine_id, user_name, document_type, hash, file_path, Nothing)
        End Sub

        Public Overloads Sub fensavo_create_document_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal hash As String, ByVal file_path As String, ByVal userState As Object)
            If (Me.fensavo_create_document_historyOperationCompleted Is Nothing) Then
                Me.fensavo_create_document_historyOperationCompleted = AddressOf Me.Onfensavo_create_document_historyOperationCompleted
            End If
            ' The create completion is routed through its own stored delegate to the create event.
            Me.InvokeAsync("fensavo_create_document_history", New Object() {company_id, company_key, machine_id, user_name, document_type, hash, file_path}, Me.fensavo_create_document_historyOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_create_document_historyOperationCompleted(ByVal arg As Object)
            ' Without a create handler, the Boolean reply and any error are discarded.
            If (Not (Me.fensavo_create_document_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_document_historyCompleted(Me, New fensavo_create_document_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for reading the latest stored hash. It is keyed by the same machine, user,
        ''' document type and file path fields as the create operation, and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_document_history_latest_hash", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_document_history_latest_hash(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal file_path As String) As String
            ' Six values are sent. Because hash is absent here, file_path directly follows
            ' document_type.
            Dim results() As Object = Me.Invoke("fensavo_get_document_history_latest_hash", New Object() {company_id, company_key, machine_id, user_name, document_type, file_path})
            ' CType passes a Nothing value through as Nothing, so callers should check the result
            ' before using it as a hash.
            Return CType(results(0), String)
        End Function

        Public Function Beginfensavo_get_document_history_latest_hash(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal file_path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the latest-hash query. Its six-value order must match the blocking
            ' call.
            Return Me.BeginInvoke("fensavo_get_document_history_latest_hash", New Object() {company_id, company_key, machine_id, user_name, document_type, file_path}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the hash String once the matching Begin request finishes, rethrowing any error
        ''' from it.
        ''' </summary>
        Public Function Endfensavo_get_document_history_latest_hash(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub fensavo_get_document_history_latest_hashAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal file_path As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_document_history_latest_hashAsync(company_id, company_key, machine_id, user_name, document_type, file_path, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_document_history_latest_hashAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal user_name As String, ByVal document_type As String, ByVal file_path As String, ByVal userState As Object)
            If (Me.fensavo_get_document_history_latest_hashOperationCompleted Is Nothing) Then
                Me.fensavo_get_document_history_latest_hashOperationCompleted = AddressOf Me.Onfensavo_get_document_history_latest_hashOperationCompleted
            End If
            ' Starts the latest-hash query. The String result arrives only through the latest-hash
            ' event.
            Me.InvokeAsync("fensavo_get_document_history_latest_hash", New Object() {company_id, company_key, machine_id, user_name, document_type, file_path}, Me.fensavo_get_document_history_latest_hashOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_document_history_latest_hashOperationCompleted(ByVal arg As Object)
            ' Without a latest-hash handler, the returned String is discarded.
            If (Not (Me.fensavo_get_document_history_latest_hashCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_document_history_latest_hashCompleted(Me, New fensavo_get_document_history_latest_hashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for the sf220 data query. It takes strMaterial as its single filter after the
        ''' credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf220_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_sf220_data(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial As String) As System.Data.DataSet
            ' Three values are sent, with strMaterial last.
            Dim results() As Object = Me.Invoke("fensavo_get_sf220_data", New Object() {company_id, company_key, strMaterial})
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_sf220_data(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the sf220 query. The DataSet is obtained from the End method below.
            Return Me.BeginInvoke("fensavo_get_sf220_data", New Object() {company_id, company_key, strMaterial}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the sf220 request completes and rethrows any error it captured.
        ''' </summary>
        Public Function Endfensavo_get_sf220_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_sf220_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_sf220_dataAsync(company_id, company_key, strMaterial, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_sf220_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial As String, ByVal userState As Object)
            If (Me.fensavo_get_sf220_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf220_dataOperationCompleted = AddressOf Me.Onfensavo_get_sf220_dataOperationCompleted
            End If
            ' Starts the sf220 query. The DataSet is delivered only through the sf220 completion
            ' event.
            Me.InvokeAsync("fensavo_get_sf220_data", New Object() {company_id, company_key, strMaterial}, Me.fensavo_get_sf220_dataOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_sf220_dataOperationCompleted(ByVal arg As Object)
            ' Without an sf220 handler, the returned DataSet is discarded.
            If (Not (Me.fensavo_get_sf220_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sf220_dataCompleted(Me, New fensavo_get_sf220_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binding for reading compression times. It sends only the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_erp_get_compression_times", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_erp_get_compression_times(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocking call only. It holds the calling thread until the response or Timeout, and
            ' throws a SoapException on a server fault.
            Dim results() As Object = Me.Invoke("fensavo_erp_get_compression_times", New Object() {company_id, company_key})
            ' Index 0 holds the single wrapped return element, cast to DataSet; a Nothing value
            ' passes through as Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function

    End Class

End Namespace
