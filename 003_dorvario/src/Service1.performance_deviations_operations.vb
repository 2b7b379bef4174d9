' Sends SOAP requests to a remote web service and returns its replies as strings, integers or
' DataSets. The operations cover a production settings report schema, performance deviation groups
' and codes, stop-reason coding, input group settings, quick report lists, internal activities and
' performance deviations. Each operation comes in up to three calling styles that produce the same
' request: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke and EndInvoke,
' and an event-based ...Async method built on InvokeAsync. The Begin and Async variants pass the
' blocking method's name, so the SOAP action, namespaces and parameter style on that method's
' attribute apply to all three. In the event-based path, a per-operation delegate field is set on
' first use, InvokeAsync calls the private handler it points to, and that handler raises the
' public ...Completed event with typed arguments.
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
    ''' The protocol base calls this when an InvokeAsync call that was given this handler ends,
    ''' whether it succeeded, faulted or was cancelled. The arg carries the raw results array, the
    ''' error, the cancel flag and the caller's userState, and all four are copied into
    ''' operation-specific event args so subscribers get a typed view.
    ''' </summary>
    Private Sub Onfensavo_force_delete_detail_planning_rowOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing until a handler is added. Testing it first
        ' skips the cast and the allocation below when nobody is listening.
        If (Not (Me.fensavo_force_delete_detail_planning_rowCompletedEvent) Is Nothing) Then
            ' CType throws InvalidCastException if arg is anything other than
            ' InvokeCompletedEventArgs, which is the type InvokeAsync passes to its callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When Error is set or Cancelled is true the results carry no usable value, so
            ' subscribers must check those two before reading the result.
            RaiseEvent fensavo_force_delete_detail_planning_rowCompleted(Me, New fensavo_force_delete_detail_planning_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI and both namespaces must match what the server declares, or the request is
    ''' not matched to this operation. With Literal use and Wrapped style, company_id and
    ''' company_key are sent as child elements of a wrapper named after the operation, so renaming a
    ''' parameter also renames its element on the wire. The action string is two literals joined
    ''' with &amp;, and the halves must still join to the exact operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_settings_report_data_s" & _
    "ource_schema", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_production_settings_report_data_source_schema(ByVal company_id As String, ByVal company_key As String) As String
        ' Blocks the calling thread until the reply arrives. The first argument names the method
        ' in this class that carries the SOAP attribute, and the array must list the arguments in
        ' that method's parameter order. A SOAP fault surfaces as a thrown SoapException, not as a
        ' return value.
        Dim results() As Object = Me.Invoke("fensavo_get_production_settings_report_data_source_schema", New Object() {company_id, company_key})
        ' The reply's single return value is at index 0. If the service sends no return element it
        ' is Nothing, and CType passes it through as a Nothing string.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the same request and returns at once. When callback is not Nothing it runs on
    ''' completion, and asyncState is exposed through the returned IAsyncResult so the callback can
    ''' tell calls apart.
    ''' </summary>
    Public Function Beginfensavo_get_production_settings_report_data_source_schema(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_production_settings_report_data_source_schema", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Needs the IAsyncResult from the matching Begin call. It blocks if the request is still
    ''' running and rethrows any transport or SOAP error here, so error handling belongs around End
    ''' rather than around Begin.
    ''' </summary>
    Public Function Endfensavo_get_production_settings_report_data_source_schema(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so concurrent calls made through this overload can't be told
    ''' apart in the completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_production_settings_report_data_source_schemaAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_production_settings_report_data_source_schemaAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once. When the reply arrives, the completed event is raised through the handler
    ''' below on the synchronization context that was current when this method ran, such as the UI
    ''' thread in a forms application.
    ''' </summary>
    Public Overloads Sub fensavo_get_production_settings_report_data_source_schemaAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on first use and cached in the field, so later calls reuse one
        ' instance instead of allocating a new delegate each time.
        If (Me.fensavo_get_production_settings_report_data_source_schemaOperationCompleted Is Nothing) Then
            Me.fensavo_get_production_settings_report_data_source_schemaOperationCompleted = AddressOf Me.Onfensavo_get_production_settings_report_data_source_schemaOperationCompleted
        End If
        ' userState comes back unchanged in the completed event args and is the token
        ' HttpWebClientProtocol.CancelAsync uses to cancel this particular call. Two pending calls
        ' that share a state object can't be told apart.
        Me.InvokeAsync("fensavo_get_production_settings_report_data_source_schema", New Object() {company_id, company_key}, Me.fensavo_get_production_settings_report_data_source_schemaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Unwraps the protocol base's InvokeCompletedEventArgs and re-raises it as the typed schema
    ''' completed event, carrying the error, cancel flag and userState along.
    ''' </summary>
    Private Sub Onfensavo_get_production_settings_report_data_source_schemaOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_production_settings_report_data_source_schemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args receive the whole results array, and the schema string is at index 0
            ' of it, the same slot the blocking method reads with CType(results(0), String).
            RaiseEvent fensavo_get_production_settings_report_data_source_schemaCompleted(Me, New fensavo_get_production_settings_report_data_source_schemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Wrapped literal request: after the two company values, record_no is written as an integer
    ''' element, then code and description as string elements, in signature order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_performance_deviation_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_performance_deviation_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal description As String) As String
        ' Sends one group's record_no with its new code and description. The reply string is
        ' returned as is, with no check on its content here.
        Dim results() As Object = Me.Invoke("fensavo_update_performance_deviation_group", New Object() {company_id, company_key, record_no, code, description})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Sends the same five values in the same order as the blocking call. A change to the parameter
    ''' list must be made here, in the blocking method and in both Async overloads together, because
    ''' all of them are serialized against the blocking method's metadata.
    ''' </summary>
    Public Function Beginfensavo_update_performance_deviation_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_performance_deviation_group", New Object() {company_id, company_key, record_no, code, description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the same reply string the blocking call would. A failed update shows up as an
    ''' exception thrown from here.
    ''' </summary>
    Public Function Endfensavo_update_performance_deviation_group(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_performance_deviation_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal description As String)
        Me.fensavo_update_performance_deviation_groupAsync(company_id, company_key, record_no, code, description, Nothing)
    End Sub

    ''' <summary>
    ''' The Integer record_no is boxed into the Object array. The five values must follow the
    ''' blocking method's signature order because InvokeAsync serializes them against that method's
    ''' metadata.
    ''' </summary>
    Public Overloads Sub fensavo_update_performance_deviation_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal description As String, ByVal userState As Object)
        ' Creates the shared completion delegate on first use, so each client instance keeps one
        ' delegate for this operation.
        If (Me.fensavo_update_performance_deviation_groupOperationCompleted Is Nothing) Then
            Me.fensavo_update_performance_deviation_groupOperationCompleted = AddressOf Me.Onfensavo_update_performance_deviation_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_performance_deviation_group", New Object() {company_id, company_key, record_no, code, description}, Me.fensavo_update_performance_deviation_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the captured synchronization context once the update call ends, and raises the typed
    ''' completed event only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_performance_deviation_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_performance_deviation_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded untouched, so a faulted update reaches subscribers
            ' as the Error value rather than as a thrown exception.
            RaiseEvent fensavo_update_performance_deviation_groupCompleted(Me, New fensavo_update_performance_deviation_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' codes is declared as an array of Object, so its elements are sent as untyped elements, each
    ''' tagged with its runtime type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_deviation_code_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_deviation_code_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine As String, ByVal codes() As Object) As String
        ' Every element of codes must be of a type the XML serializer can write. An element of a
        ' class type the serializer has not been told about makes the call fail before anything is
        ' sent.
        Dim results() As Object = Me.Invoke("fensavo_update_deviation_code_by_machine", New Object() {company_id, company_key, machine, codes})
        ' The server's string reply is returned without inspection.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Sends the same four values as the blocking call, with codes passed on as the same array
    ''' reference.
    ''' </summary>
    Public Function Beginfensavo_update_deviation_code_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine As String, ByVal codes() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_deviation_code_by_machine", New Object() {company_id, company_key, machine, codes}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if the call is still running and rethrows any error from it before casting index 0 to
    ''' String.
    ''' </summary>
    Public Function Endfensavo_update_deviation_code_by_machine(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_deviation_code_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine As String, ByVal codes() As Object)
        Me.fensavo_update_deviation_code_by_machineAsync(company_id, company_key, machine, codes, Nothing)
    End Sub

    ''' <summary>
    ''' machine and codes travel in the Object array in signature order, while userState stays on
    ''' the client and never goes into the request.
    ''' </summary>
    Public Overloads Sub fensavo_update_deviation_code_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine As String, ByVal codes() As Object, ByVal userState As Object)
        If (Me.fensavo_update_deviation_code_by_machineOperationCompleted Is Nothing) Then
            Me.fensavo_update_deviation_code_by_machineOperationCompleted = AddressOf Me.Onfensavo_update_deviation_code_by_machineOperationCompleted
        End If
        ' Completion is reported through the cached delegate, which points to the handler below.
        Me.InvokeAsync("fensavo_update_deviation_code_by_machine", New Object() {company_id, company_key, machine, codes}, Me.fensavo_update_deviation_code_by_machineOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the raw completion into the typed deviation-code event. No event args are built when
    ''' there is no subscriber.
    ''' </summary>
    Private Sub Onfensavo_update_deviation_code_by_machineOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_deviation_code_by_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_deviation_code_by_machineCompleted(Me, New fensavo_update_deviation_code_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The SOAP action is split across two literals joined with &amp;. They must join to the exact
    ''' operation name used in Invoke below, with no stray characters at the break.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_active_SF_affecting_stopreason_codin" & _
    "g", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_active_SF_affecting_stopreason_coding(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' Sends the two company values and one machine_id. The string reply is passed back as is.
        Dim results() As Object = Me.Invoke("fensavo_active_SF_affecting_stopreason_coding", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Non-blocking start of the same call. The callback runs on a background thread rather than on
    ''' the caller's synchronization context, unlike the Async variant.
    ''' </summary>
    Public Function Beginfensavo_active_SF_affecting_stopreason_coding(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_active_SF_affecting_stopreason_coding", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows errors from the call, then returns the string at index 0.
    ''' </summary>
    Public Function Endfensavo_active_SF_affecting_stopreason_coding(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards with Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_active_SF_affecting_stopreason_codingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_active_SF_affecting_stopreason_codingAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Creates the completion delegate on first use, then starts the call with machine_id as the
    ''' third value.
    ''' </summary>
    Public Overloads Sub fensavo_active_SF_affecting_stopreason_codingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_active_SF_affecting_stopreason_codingOperationCompleted Is Nothing) Then
            Me.fensavo_active_SF_affecting_stopreason_codingOperationCompleted = AddressOf Me.Onfensavo_active_SF_affecting_stopreason_codingOperationCompleted
        End If
        Me.InvokeAsync("fensavo_active_SF_affecting_stopreason_coding", New Object() {company_id, company_key, machine_id}, Me.fensavo_active_SF_affecting_stopreason_codingOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_active_SF_affecting_stopreason_codingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_active_SF_affecting_stopreason_codingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, error, cancel flag and userState are copied into the typed args for the
            ' stop-reason coding event.
            RaiseEvent fensavo_active_SF_affecting_stopreason_codingCompleted(Me, New fensavo_active_SF_affecting_stopreason_codingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The wrapped request carries seven values in signature order: the two company strings, then
    ''' two Integer record values and three String identifiers interleaved as declared.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_input_group_settings_with_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_input_group_settings_with_value(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer) As System.Data.DataSet
        ' Integer is a value type, so input_group_record_link and part_type_record_no always carry
        ' a value, and a caller passing Nothing sends 0.
        Dim results() As Object = Me.Invoke("fensavo_get_input_group_settings_with_value", New Object() {company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no})
        ' The reply is read back as a DataSet with its schema and rows. A missing return element
        ' yields Nothing, so callers should check for it before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin variant with the same seven values. Keep the order identical to the blocking method,
    ''' because the array is matched to parameters by position only.
    ''' </summary>
    Public Function Beginfensavo_get_input_group_settings_with_value(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_input_group_settings_with_value", New Object() {company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, rethrows any error, and casts index 0 to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_input_group_settings_with_value(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_input_group_settings_with_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer)
        Me.fensavo_get_input_group_settings_with_valueAsync(company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_input_group_settings_with_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_get_input_group_settings_with_valueOperationCompleted Is Nothing) Then
            Me.fensavo_get_input_group_settings_with_valueOperationCompleted = AddressOf Me.Onfensavo_get_input_group_settings_with_valueOperationCompleted
        End If
        ' Starts the request with the cached delegate, so the handler below raises the typed input
        ' group settings event.
        Me.InvokeAsync("fensavo_get_input_group_settings_with_value", New Object() {company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no}, Me.fensavo_get_input_group_settings_with_valueOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_input_group_settings_with_valueOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_input_group_settings_with_valueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet reaches subscribers inside the results array forwarded here, and is only
            ' meaningful when Error is Nothing and Cancelled is false.
            RaiseEvent fensavo_get_input_group_settings_with_valueCompleted(Me, New fensavo_get_input_group_settings_with_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Wrapped literal request in which eTouch is written as an XML boolean element after username.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quick_reports_list_16_1_93", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_quick_reports_list_16_1_93(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal eTouch As Boolean) As System.Data.DataSet
        ' Requests the quick report list for one username, and the Boolean flag is passed through
        ' unchanged.
        Dim results() As Object = Me.Invoke("fensavo_get_quick_reports_list_16_1_93", New Object() {company_id, company_key, username, eTouch})
        ' The DataSet is at index 0, and it is Nothing if the reply carries no return element.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same four values as the blocking call; asyncState is returned through the IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_quick_reports_list_16_1_93(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal eTouch As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_quick_reports_list_16_1_93", New Object() {company_id, company_key, username, eTouch}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the request ends, rethrows any failure, then casts the reply to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_quick_reports_list_16_1_93(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_quick_reports_list_16_1_93Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal eTouch As Boolean)
        Me.fensavo_get_quick_reports_list_16_1_93Async(company_id, company_key, username, eTouch, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_quick_reports_list_16_1_93Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal eTouch As Boolean, ByVal userState As Object)
        If (Me.fensavo_get_quick_reports_list_16_1_93OperationCompleted Is Nothing) Then
            Me.fensavo_get_quick_reports_list_16_1_93OperationCompleted = AddressOf Me.Onfensavo_get_quick_reports_list_16_1_93OperationCompleted
        End If
        ' username and eTouch follow the company values, matching the blocking method's parameter
        ' order.
        Me.InvokeAsync("fensavo_get_quick_reports_list_16_1_93", New Object() {company_id, company_key, username, eTouch}, Me.fensavo_get_quick_reports_list_16_1_93OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_quick_reports_list_16_1_93OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quick_reports_list_16_1_93CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed quick-report event with the raw results array, the error, the
            ' cancel flag and the caller's state.
            RaiseEvent fensavo_get_quick_reports_list_16_1_93Completed(Me, New fensavo_get_quick_reports_list_16_1_93CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The wrapped request has 39 parameters, one element each. The three Date parameters are value
    ''' types, so a caller with no cancel date still sends a value, and passing Nothing sends Date's
    ''' default, the minimum date.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_16_1_93", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_internal_activity_16_1_93(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer) As Integer
        ' The 39 values must stay in signature order. The array is matched to parameters by
        ' position, and many neighbours share a type (String, Integer, Double, Boolean), so a swap
        ' would still compile and go out under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_16_1_93", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link})
        ' The reply is an integer at index 0 and is returned without interpretation.
        Return CType(results(0),Integer)
    End Function

    ''' <summary>
    ''' Non-blocking form with the same 39 values in the same order, followed by callback and
    ''' asyncState.
    ''' </summary>
    Public Function Beginfensavo_start_internal_activity_16_1_93(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_internal_activity_16_1_93", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any failure from the call and otherwise returns the integer reply.
    ''' </summary>
    Public Function Endfensavo_start_internal_activity_16_1_93(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function

    Public Overloads Sub fensavo_start_internal_activity_16_1_93Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer)
        ' Forwards all 39 values unchanged and adds Nothing as userState.
        Me.fensavo_start_internal_activity_16_1_93Async(company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, Nothing)
    End Sub

    Public Overloads Sub fensavo_start_internal_activity_16_1_93Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal userState As Object)
        ' Creates the completion delegate once per client instance and reuses it for later
        ' activity starts.
        If (Me.fensavo_start_internal_activity_16_1_93OperationCompleted Is Nothing) Then
            Me.fensavo_start_internal_activity_16_1_93OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_16_1_93OperationCompleted
        End If
        ' Same positional array as the blocking call. The Integer reply reaches subscribers
        ' through the handler below.
        Me.InvokeAsync("fensavo_start_internal_activity_16_1_93", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link}, Me.fensavo_start_internal_activity_16_1_93OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_internal_activity_16_1_93OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_start_internal_activity_16_1_93CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the results, error, cancel flag and userState into the typed
            ' internal-activity event args, so a failed start arrives as Error rather than as an
            ' exception.
            RaiseEvent fensavo_start_internal_activity_16_1_93Completed(Me, New fensavo_start_internal_activity_16_1_93CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' start_time and end_time are Strings, not Dates, so the caller must format them and the
    ''' client sends them verbatim.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_performance_deveiations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_performance_deveiations(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal code_type As String, ByVal shift As Integer) As System.Data.DataSet
        ' shift is an Integer and so always carries a value, 0 when the caller passes Nothing.
        Dim results() As Object = Me.Invoke("fensavo_get_performance_deveiations", New Object() {company_id, company_key, machine_id, start_time, end_time, code_type, shift})
        ' The deviations come back as a DataSet at index 0, and as Nothing if the reply holds no
        ' return element.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same seven values in the same order as the blocking call.
    ''' </summary>
    Public Function Beginfensavo_get_performance_deveiations(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal code_type As String, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_performance_deveiations", New Object() {company_id, company_key, machine_id, start_time, end_time, code_type, shift}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for completion if needed and rethrows errors before the cast.
    ''' </summary>
    Public Function Endfensavo_get_performance_deveiations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_performance_deveiationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal code_type As String, ByVal shift As Integer)
        Me.fensavo_get_performance_deveiationsAsync(company_id, company_key, machine_id, start_time, end_time, code_type, shift, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_performance_deveiationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal code_type As String, ByVal shift As Integer, ByVal userState As Object)
        ' The first call sets the cached delegate to this operation's completion handler, and
        ' later calls reuse it.
        If (Me.fensavo_get_performance_deveiationsOperationCompleted Is Nothing) Then
            Me.fensavo_get_performance_deveiationsOperationCompleted = AddressOf Me.Onfensavo_get_performance_deveiationsOperationCompleted
        End If
        ' Sends the seven values in signature order, and completion goes to the handler named by
        ' the cached delegate.
        Me.InvokeAsync("fensavo_get_performance_deveiations", New Object() {company_id, company_key, machine_id, start_time, end_time, code_type, shift}, Me.fensavo_get_performance_deveiationsOperationCompleted, userState)
    End Sub

End Class
