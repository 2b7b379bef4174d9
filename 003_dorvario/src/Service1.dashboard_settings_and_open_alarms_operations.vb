' Client-side SOAP proxy members that call a set of remote operations: loading dashboard settings,
' reading current stop info for all machines, reading open and acknowledged alarms for a user,
' creating SF133 records, querying historical process values in two parameter shapes, saving one
' overview row, and updating a checklist document link. Each synchronous method passes its
' arguments, in declaration order, to Invoke. Invoke sends them as one wrapped document/literal
' SOAP request and returns the response values as an object array whose first element is the typed
' result. Begin/End pairs offer the same call through IAsyncResult. The ...Async overloads use the
' event-based pattern: each caches one completion delegate in a field and raises a typed Completed
' event when the response arrives.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The framework writes this action string and these namespaces onto the wire, and the
        ''' server matches requests against them. Wrapped style puts all four arguments inside one
        ''' element named after the operation. Literal use serializes them by their XML schema,
        ''' without SOAP encoding. Changing the action or a namespace breaks the match even if the
        ''' method signature stays the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_load_dashboard_settings_16_1_44", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_load_dashboard_settings_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal username As String) As System.Data.DataSet
            ' Invoke finds this method by the name string through reflection and reads its
            ' attribute and parameter list. The string must therefore equal the method name
            ' exactly, and the array must follow the parameter order. dashboard_id goes out as an
            ' XML integer and the rest as strings. A SOAP fault or a transport error surfaces here
            ' as an exception, not as an empty result.
            Dim results() As Object = Me.Invoke("fensavo_load_dashboard_settings_16_1_44", New Object() {company_id, company_key, dashboard_id, username})
            ' Element 0 of the response array is the operation's return value, deserialized from
            ' the schema-plus-data XML of a DataSet. CType gives Nothing when no value came back
            ' and throws InvalidCastException for any other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking the caller. The returned IAsyncResult must
        ''' later go to the matching End method, which is where the result or any error appears.
        ''' callback runs once the response arrives, and asyncState is exposed on the IAsyncResult
        ''' so the callback can tell calls apart.
        ''' </summary>
        Public Function Beginfensavo_load_dashboard_settings_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name passed is the synchronous method's, not this one's, because BeginInvoke
            ' looks up the SOAP attribute and parameter layout on the method with that name.
            Return Me.BeginInvoke("fensavo_load_dashboard_settings_16_1_44", New Object() {company_id, company_key, dashboard_id, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_load_dashboard_settings_16_1_44(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the call has not finished, EndInvoke blocks until it does. It then returns the
            ' response array or rethrows the request's failure, so exceptions from a Begin-started
            ' call surface here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Callers that start overlapping calls and need
        ''' to tell the completions apart should use the overload that takes a state object.
        ''' </summary>
        Public Overloads Sub fensavo_load_dashboard_settings_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal username As String)
            Me.fensavo_load_dashboard_settings_16_1_44Async(company_id, company_key, dashboard_id, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_load_dashboard_settings_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is created on first use and cached in a field, so later
            ' calls reuse one SendOrPostCallback instead of allocating a new delegate each time.
            If (Me.fensavo_load_dashboard_settings_16_1_44OperationCompleted Is Nothing) Then
                Me.fensavo_load_dashboard_settings_16_1_44OperationCompleted = AddressOf Me.Onfensavo_load_dashboard_settings_16_1_44OperationCompleted
            End If
            ' InvokeAsync returns at once. When the response arrives, it calls the cached delegate
            ' with an InvokeCompletedEventArgs, posted through the AsyncOperationManager context
            ' captured at call time. A Windows Forms or WPF caller therefore receives the
            ' completion on its UI thread.
            Me.InvokeAsync("fensavo_load_dashboard_settings_16_1_44", New Object() {company_id, company_key, dashboard_id, username}, Me.fensavo_load_dashboard_settings_16_1_44OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_load_dashboard_settings_16_1_44OperationCompleted(ByVal arg As Object)
            ' VB exposes an event's hidden backing delegate as the event name plus Event. Testing
            ' it for Nothing means that, with no subscribers, the result and any error are dropped
            ' without notice.
            If (Not (Me.fensavo_load_dashboard_settings_16_1_44CompletedEvent) Is Nothing) Then
                ' arg comes from the InvokeAsync completion above and must be an
                ' InvokeCompletedEventArgs; any other object makes this cast throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap Results together with Error, Cancelled and UserState.
                ' Handlers should check Error and Cancelled before using the result, because a
                ' failed or cancelled call has no response value to read.
                RaiseEvent fensavo_load_dashboard_settings_16_1_44Completed(Me, New fensavo_load_dashboard_settings_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation carries only the two credential strings and no machine filter, so the
        ''' returned DataSet is whatever the server reports for all machines in one response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_current_stop_info_all_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_current_stop_info_all_machines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array has two elements, matching the two parameters. Adding a parameter to the
            ' signature without adding it here, or the reverse, makes the request fail.
            Dim results() As Object = Me.Invoke("get_current_stop_info_all_machines", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin variant appends callback and asyncState after the SOAP arguments. Only the
        ''' first two parameters are serialized, and the last two stay on the client.
        ''' </summary>
        Public Function Beginget_current_stop_info_all_machines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("get_current_stop_info_all_machines", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endget_current_stop_info_all_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The DataSet here is the same one the synchronous call would return; EndInvoke only
            ' delays when it is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub get_current_stop_info_all_machinesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.get_current_stop_info_all_machinesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completion event's UserState, letting one handler
        ''' route results from several overlapping stop-info requests.
        ''' </summary>
        Public Overloads Sub get_current_stop_info_all_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.get_current_stop_info_all_machinesOperationCompleted Is Nothing) Then
                Me.get_current_stop_info_all_machinesOperationCompleted = AddressOf Me.Onget_current_stop_info_all_machinesOperationCompleted
            End If
            ' Passing the cached delegate rather than a fresh AddressOf keeps every call of this
            ' operation on the single completion handler below.
            Me.InvokeAsync("get_current_stop_info_all_machines", New Object() {company_id, company_key}, Me.get_current_stop_info_all_machinesOperationCompleted, userState)
        End Sub
        
        Private Sub Onget_current_stop_info_all_machinesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion is ignored, so a caller using this Async form
            ' must attach to the Completed event before starting the call to see any result.
            If (Not (Me.get_current_stop_info_all_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent get_current_stop_info_all_machinesCompleted(Me, New get_current_stop_info_all_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The user string is sent as given. Any filtering by user and machine happens on the
        ''' server, since nothing here interprets it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_open_alarms_for_machine_by_user", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_open_alarms_for_machine_by_user(ByVal company_id As String, ByVal company_key As String, ByVal user As String) As System.Data.DataSet
            ' company_id and company_key go first in every operation in this class. They are the
            ' server-side identification that each request carries, and their position must stay
            ' first.
            Dim results() As Object = Me.Invoke("fensavo_get_open_alarms_for_machine_by_user", New Object() {company_id, company_key, user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The three SOAP arguments match the synchronous call in the same order. callback and
        ''' asyncState are handled locally by BeginInvoke.
        ''' </summary>
        Public Function Beginfensavo_get_open_alarms_for_machine_by_user(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_open_alarms_for_machine_by_user", New Object() {company_id, company_key, user}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_open_alarms_for_machine_by_user(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any exception raised while the alarm request was in flight is rethrown from this
            ' EndInvoke call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_open_alarms_for_machine_by_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String)
            Me.fensavo_get_open_alarms_for_machine_by_userAsync(company_id, company_key, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload and the one without userState start the same request. The shorter one just
        ''' forwards with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_open_alarms_for_machine_by_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal userState As Object)
            If (Me.fensavo_get_open_alarms_for_machine_by_userOperationCompleted Is Nothing) Then
                Me.fensavo_get_open_alarms_for_machine_by_userOperationCompleted = AddressOf Me.Onfensavo_get_open_alarms_for_machine_by_userOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_open_alarms_for_machine_by_user", New Object() {company_id, company_key, user}, Me.fensavo_get_open_alarms_for_machine_by_userOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_open_alarms_for_machine_by_userOperationCompleted(ByVal arg As Object)
            ' The same subscriber check applies to every operation: without a handler, even a
            ' failed alarm request is silently dropped.
            If (Not (Me.fensavo_get_open_alarms_for_machine_by_userCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_open_alarms_for_machine_by_userCompleted(Me, New fensavo_get_open_alarms_for_machine_by_userCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two lines with &amp; and a line continuation. The
        ''' compiler joins the pieces into one constant, so the action sent is the unbroken
        ''' operation path.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_acknowledged_alarms_for_machine" & _ 
            "_by_user", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_acknowledged_alarms_for_machine_by_user(ByVal company_id As String, ByVal company_key As String, ByVal user As String) As System.Data.DataSet
            ' The parameters and result type match the open-alarms call; only the operation name
            ' differs, so a wrong name here would silently query the other alarm list.
            Dim results() As Object = Me.Invoke("fensavo_get_acknowledged_alarms_for_machine_by_user", New Object() {company_id, company_key, user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_acknowledged_alarms_for_machine_by_user(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke needs the synchronous method name, which carries the split attribute
            ' above, to build the same request.
            Return Me.BeginInvoke("fensavo_get_acknowledged_alarms_for_machine_by_user", New Object() {company_id, company_key, user}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_acknowledged_alarms_for_machine_by_user(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A response with no DataSet element gives Nothing here, and callers must test for it
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_acknowledged_alarms_for_machine_by_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String)
            Me.fensavo_get_acknowledged_alarms_for_machine_by_userAsync(company_id, company_key, user, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_acknowledged_alarms_for_machine_by_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal userState As Object)
            ' Each operation keeps its own cached delegate field, so the acknowledged-alarms
            ' completions never reach the open-alarms handler and vice versa.
            If (Me.fensavo_get_acknowledged_alarms_for_machine_by_userOperationCompleted Is Nothing) Then
                Me.fensavo_get_acknowledged_alarms_for_machine_by_userOperationCompleted = AddressOf Me.Onfensavo_get_acknowledged_alarms_for_machine_by_userOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_acknowledged_alarms_for_machine_by_user", New Object() {company_id, company_key, user}, Me.fensavo_get_acknowledged_alarms_for_machine_by_userOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_acknowledged_alarms_for_machine_by_userOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_acknowledged_alarms_for_machine_by_userCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_acknowledged_alarms_for_machine_by_userCompleted(Me, New fensavo_get_acknowledged_alarms_for_machine_by_userCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the queries above, this operation returns a String. The call sends six strings:
        ''' the two credentials, then start hour, machine, alarm and employee identifiers, all as
        ''' plain text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_SF133_records_16_1_52", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_SF133_records_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String, ByVal strEmployee_id As String) As String
            ' strStart_hour goes out as a string, unparsed. Its format is whatever the server
            ' expects, and nothing on the client checks it.
            Dim results() As Object = Me.Invoke("fensavo_create_SF133_records_16_1_52", New Object() {company_id, company_key, strStart_hour, strMachine_id, strAlarm_id, strEmployee_id})
            ' CType to String gives Nothing when the response carries no value, which differs from
            ' an empty string, so callers should handle both.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_create_SF133_records_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String, ByVal strEmployee_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_SF133_records_16_1_52", New Object() {company_id, company_key, strStart_hour, strMachine_id, strAlarm_id, strEmployee_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_SF133_records_16_1_52(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Begin/End form returns the same String as the synchronous call once the response
            ' arrives.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_create_SF133_records_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String, ByVal strEmployee_id As String)
            Me.fensavo_create_SF133_records_16_1_52Async(company_id, company_key, strStart_hour, strMachine_id, strAlarm_id, strEmployee_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_SF133_records_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String, ByVal strEmployee_id As String, ByVal userState As Object)
            If (Me.fensavo_create_SF133_records_16_1_52OperationCompleted Is Nothing) Then
                Me.fensavo_create_SF133_records_16_1_52OperationCompleted = AddressOf Me.Onfensavo_create_SF133_records_16_1_52OperationCompleted
            End If
            ' All six arguments are packed in the same order as the synchronous call. A mismatch
            ' in this array changes the request even though the types line up.
            Me.InvokeAsync("fensavo_create_SF133_records_16_1_52", New Object() {company_id, company_key, strStart_hour, strMachine_id, strAlarm_id, strEmployee_id}, Me.fensavo_create_SF133_records_16_1_52OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_SF133_records_16_1_52OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_SF133_records_16_1_52CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_SF133_records_16_1_52Completed(Me, New fensavo_create_SF133_records_16_1_52CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another split action string. The pieces join into one operation path, and the suffix
        ''' after the last underscore is part of the name, not a separate value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_process_values_16_1_5" & _ 
            "2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_process_values_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String) As System.Data.DataSet
            ' from_date and to_date are passed as strings without parsing, so date format and
            ' range checks happen only on the server. strProcess_values is sent as one string, not
            ' a list.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_process_values_16_1_52", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_historical_process_values_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant sends exactly the six values the synchronous method sends.
            ' callback and asyncState are not serialized.
            Return Me.BeginInvoke("fensavo_get_historical_process_values_16_1_52", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_historical_process_values_16_1_52(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_historical_process_values_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String)
            Me.fensavo_get_historical_process_values_16_1_52Async(company_id, company_key, machine_id, strProcess_values, from_date, to_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_historical_process_values_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
            If (Me.fensavo_get_historical_process_values_16_1_52OperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_process_values_16_1_52OperationCompleted = AddressOf Me.Onfensavo_get_historical_process_values_16_1_52OperationCompleted
            End If
            ' Reusing one cached delegate means this handler runs for every completion of this
            ' operation, whichever overload started it.
            Me.InvokeAsync("fensavo_get_historical_process_values_16_1_52", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date}, Me.fensavo_get_historical_process_values_16_1_52OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_process_values_16_1_52OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_historical_process_values_16_1_52CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_historical_process_values_16_1_52Completed(Me, New fensavo_get_historical_process_values_16_1_52CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This second historical query has its own action string. The server treats it as a
        ''' separate operation from the six-argument version, not as an overload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_process_values_16_1_1" & _ 
            "22", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_process_values_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal from_work_order As String, ByVal to_work_order As String, ByVal from_operation As String, ByVal to_operation As String, ByVal from_part As String, ByVal to_part As String, ByVal dsMaterials As System.Data.DataSet) As System.Data.DataSet
            ' Thirteen arguments go out in order: credentials, machine, value list, two dates,
            ' then from/to pairs for work order, operation and part, and finally dsMaterials. The
            ' DataSet is serialized as XML with its schema. Swapping two of the string pairs still
            ' compiles and sends, but the server reads each value in the wrong field.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_process_values_16_1_122", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date, from_work_order, to_work_order, from_operation, to_operation, from_part, to_part, dsMaterials})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_historical_process_values_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal from_work_order As String, ByVal to_work_order As String, ByVal from_operation As String, ByVal to_operation As String, ByVal from_part As String, ByVal to_part As String, ByVal dsMaterials As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must match the synchronous call element for element. Because all range
            ' arguments are strings, the compiler cannot catch a misplaced one.
            Return Me.BeginInvoke("fensavo_get_historical_process_values_16_1_122", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date, from_work_order, to_work_order, from_operation, to_operation, from_part, to_part, dsMaterials}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_historical_process_values_16_1_122(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned DataSet shape depends only on the server's reply; passing Nothing as
            ' dsMaterials does not change the result type here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_historical_process_values_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal from_work_order As String, ByVal to_work_order As String, ByVal from_operation As String, ByVal to_operation As String, ByVal from_part As String, ByVal to_part As String, ByVal dsMaterials As System.Data.DataSet)
            Me.fensavo_get_historical_process_values_16_1_122Async(company_id, company_key, machine_id, strProcess_values, from_date, to_date, from_work_order, to_work_order, from_operation, to_operation, from_part, to_part, dsMaterials, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_historical_process_values_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal from_work_order As String, ByVal to_work_order As String, ByVal from_operation As String, ByVal to_operation As String, ByVal from_part As String, ByVal to_part As String, ByVal dsMaterials As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_get_historical_process_values_16_1_122OperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_process_values_16_1_122OperationCompleted = AddressOf Me.Onfensavo_get_historical_process_values_16_1_122OperationCompleted
            End If
            ' dsMaterials is captured by reference in the argument array. Changing that DataSet
            ' before the request is serialized could change what is sent.
            Me.InvokeAsync("fensavo_get_historical_process_values_16_1_122", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date, from_work_order, to_work_order, from_operation, to_operation, from_part, to_part, dsMaterials}, Me.fensavo_get_historical_process_values_16_1_122OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_process_values_16_1_122OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_historical_process_values_16_1_122CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_historical_process_values_16_1_122Completed(Me, New fensavo_get_historical_process_values_16_1_122CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A write operation that returns Boolean. The signature has thirty-two String parameters,
        ''' so every measurement and flag, including locked, travels as text and any conversion
        ''' happens on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_fenbenix_overview_row_16_1_52", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_fenbenix_overview_row_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String) As Boolean
            ' The array lists the thirty-two values in signature order. For example, swapping
            ' shrinkage and bending here still compiles, since both are strings, but the server
            ' stores each value in the other field.
            Dim results() As Object = Me.Invoke("fensavo_save_fenbenix_overview_row_16_1_52", New Object() {company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color})
            ' With Option Strict Off, CType of Nothing to Boolean gives False. A response with no
            ' value is therefore read the same as an explicit False from the server.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_save_fenbenix_overview_row_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant repeats the same thirty-two elements. Any parameter added to the
            ' synchronous method must also be added here and to both Async overloads, in the same
            ' position.
            Return Me.BeginInvoke("fensavo_save_fenbenix_overview_row_16_1_52", New Object() {company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_save_fenbenix_overview_row_16_1_52(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The End form applies the same Boolean conversion, so a missing value again reads as
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_save_fenbenix_overview_row_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String)
            ' The overload without a state object forwards all thirty-two values unchanged, adding
            ' only Nothing for userState.
            Me.fensavo_save_fenbenix_overview_row_16_1_52Async(company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_save_fenbenix_overview_row_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal k_tron_g_per_m As String, ByVal pressure_test_sigma As String, ByVal pressure_test_time As String, ByVal oxidation As String, ByVal shrinkage As String, ByVal bending As String, ByVal extra_field_1 As String, ByVal extra_field_2 As String, ByVal extra_field_3 As String, ByVal extra_field_4 As String, ByVal extra_field_5 As String, ByVal extra_field_6 As String, ByVal extra_field_7 As String, ByVal extra_field_8 As String, ByVal extra_field_9 As String, ByVal extra_field_10 As String, ByVal locked As String, ByVal visual_control_outside As String, ByVal visual_control_dimension As String, ByVal visual_control_color As String, ByVal micro_x_max As String, ByVal micro_y_max As String, ByVal density_intern As String, ByVal density_sintef As String, ByVal other_dispersing As String, ByVal other_mfr_pipe As String, ByVal other_mfr_mtrl As String, ByVal color As String, ByVal userState As Object)
            If (Me.fensavo_save_fenbenix_overview_row_16_1_52OperationCompleted Is Nothing) Then
                Me.fensavo_save_fenbenix_overview_row_16_1_52OperationCompleted = AddressOf Me.Onfensavo_save_fenbenix_overview_row_16_1_52OperationCompleted
            End If
            ' The request goes out once, with the full row of values. The completion handler below
            ' is the only place its Boolean result is delivered for this Async form.
            Me.InvokeAsync("fensavo_save_fenbenix_overview_row_16_1_52", New Object() {company_id, company_key, machine_id, time_stamp, k_tron_g_per_m, pressure_test_sigma, pressure_test_time, oxidation, shrinkage, bending, extra_field_1, extra_field_2, extra_field_3, extra_field_4, extra_field_5, extra_field_6, extra_field_7, extra_field_8, extra_field_9, extra_field_10, locked, visual_control_outside, visual_control_dimension, visual_control_color, micro_x_max, micro_y_max, density_intern, density_sintef, other_dispersing, other_mfr_pipe, other_mfr_mtrl, color}, Me.fensavo_save_fenbenix_overview_row_16_1_52OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_fenbenix_overview_row_16_1_52OperationCompleted(ByVal arg As Object)
            ' A save whose completion has no subscriber still reaches the server, but the caller
            ' never learns whether it returned True, False or failed.
            If (Not (Me.fensavo_save_fenbenix_overview_row_16_1_52CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_fenbenix_overview_row_16_1_52Completed(Me, New fensavo_save_fenbenix_overview_row_16_1_52CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes two Integer record numbers, serialized as XML integers, and returns
        ''' a Boolean. The values pass through without range checks, so zero or negative numbers
        ''' reach the server as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_checklist_document_link", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_checklist_document_link(ByVal company_id As String, ByVal company_key As String, ByVal checklist_record_no As Integer, ByVal pdf_record_no As Integer) As Boolean
            ' checklist_record_no and pdf_record_no are both Integers, so reversing them in this
            ' array compiles but sends each number in the other's position.
            Dim results() As Object = Me.Invoke("fensavo_update_checklist_document_link", New Object() {company_id, company_key, checklist_record_no, pdf_record_no})
            ' As with the save call, a missing response value converts to False under Option
            ' Strict Off, the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_checklist_document_link(ByVal company_id As String, ByVal company_key As String, ByVal checklist_record_no As Integer, ByVal pdf_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This Begin variant sends the same two record numbers after the credentials; callback
            ' and asyncState stay on the client.
            Return Me.BeginInvoke("fensavo_update_checklist_document_link", New Object() {company_id, company_key, checklist_record_no, pdf_record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_checklist_document_link(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any error from the link update here and otherwise returns the
            ' one-element response array read on the next line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
