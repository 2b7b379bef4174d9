' Wraps a set of remote SOAP operations so callers can use them as ordinary methods: saving,
' updating and deleting report settings, reading and saving per-user settings and menus, setting
' and reading a machine block state, and warehouse lookups by article number. Most operations come
' in up to three forms: a blocking call through Invoke, a Begin/End pair over BeginInvoke and
' EndInvoke, and event-based Async overloads over InvokeAsync. The short Async overload forwards
' to the long one with Nothing as user state; the long one creates a completion delegate once,
' starts the call, and later routes the library's raw completion into a private handler. That
' handler wraps the completion data in an operation-specific event-argument object and raises the
' matching Completed event, but only if something has subscribed. Each form packs its arguments
' into an Object array in parameter order, and slot zero of the returned array carries the
' operation's return value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_report_settings_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous save and kept in the field,
        ' so later saves reuse the same instance instead of building a new one each time. It
        ' points at the private handler below, which turns the library's untyped callback into the
        ' typed Completed event.
        If (Me.fensavo_save_report_settings_dataOperationCompleted Is Nothing) Then
            Me.fensavo_save_report_settings_dataOperationCompleted = AddressOf Me.Onfensavo_save_report_settings_dataOperationCompleted
        End If
        ' InvokeAsync returns at once and does not wait for the server. The nine strings are sent
        ' in the operation's parameter order. userState comes back unchanged in the event
        ' arguments, which lets a caller with several saves in flight tell their completions
        ' apart. Completion is posted through the synchronization context captured when the call
        ' starts.
        Me.InvokeAsync("fensavo_save_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address}, Me.fensavo_save_report_settings_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The library passes an InvokeCompletedEventArgs typed as Object, so the cast below is needed
    ''' before its Results, Error, Cancelled and UserState can be read.
    ''' </summary>
    Private Sub Onfensavo_save_report_settings_dataOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps the delegate behind an event in a hidden field named after the event
        ' plus "Event". It is Nothing while no handler is attached, and then the completion,
        ' including any error it carries, is discarded without raising anything.
        If (Not (Me.fensavo_save_report_settings_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed over unchanged. Nothing is
            ' unpacked here, so a failed call reaches subscribers through the Error property
            ' rather than as an exception thrown from this handler.
            RaiseEvent fensavo_save_report_settings_dataCompleted(Me, New fensavo_save_report_settings_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_report_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_delete_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String) As System.Data.DataSet
        ' Invoke blocks until the response arrives. The name string must equal this method's own
        ' name, because the library uses it to find the SOAP attribute and parameter metadata on
        ' this class; renaming one without the other breaks the call at run time. A server fault
        ' is raised here as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_delete_report_settings", New Object() {company_id, company_key, user_name, setting_name, report_name})
        ' The library returns an Object array of return and out values, and slot zero holds the
        ' deserialized DataSet. CType only converts the boxed value, so a response of another type
        ' fails here with an InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same five strings without blocking and returns the IAsyncResult that must
        ' later be passed to the End method below. callback runs when the response arrives, and
        ' asyncState is readable afterward through IAsyncResult.AsyncState.
        Return Me.BeginInvoke("fensavo_delete_report_settings", New Object() {company_id, company_key, user_name, setting_name, report_name}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_report_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any transport error or SOAP
        ' fault raised during it. Errors from a Begin call therefore appear here, not inside the
        ' callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String)
        ' Forwards with Nothing as user state. Completions from overlapping delete calls started
        ' this way carry no UserState to tell them apart.
        Me.fensavo_delete_report_settingsAsync(company_id, company_key, user_name, setting_name, report_name, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal userState As Object)
        ' Same lazy set-once pattern as the other Async overloads. Only the first call assigns the
        ' field, so an existing delegate is never replaced.
        If (Me.fensavo_delete_report_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_report_settingsOperationCompleted = AddressOf Me.Onfensavo_delete_report_settingsOperationCompleted
        End If
        ' Company id, company key, user, setting and report name travel in that order, matching
        ' the blocking delete above. The serializer maps array positions to request elements, so
        ' reordering the array would swap values on the wire.
        Me.InvokeAsync("fensavo_delete_report_settings", New Object() {company_id, company_key, user_name, setting_name, report_name}, Me.fensavo_delete_report_settingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_report_settingsOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the delete still ran on the server, but its returned
        ' DataSet is dropped here.
        If (Not (Me.fensavo_delete_report_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The delete-specific event-argument type receives the raw Results array, so a
            ' subscriber reads the DataSet from it and not from this handler.
            RaiseEvent fensavo_delete_report_settingsCompleted(Me, New fensavo_delete_report_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_report_settings_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_report_settings_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Ten arguments are sent: nine strings followed by record_no, an Integer boxed into the
        ' Object array at index 9. For example, updating record 42 sends {company_id, …,
        ' email_address, 42}, and the serializer writes 42 as an XML integer in the wrapped
        ' request.
        Dim results() As Object = Me.Invoke("fensavo_update_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no})
        ' The update returns a DataSet in slot zero, just like the delete, though its contents are
        ' whatever the server builds.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_report_settings_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same ten-element array as the blocking update, so the Begin and blocking paths produce
        ' identical requests.
        Return Me.BeginInvoke("fensavo_update_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_report_settings_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must receive the IAsyncResult returned by the matching Begin method. A result from a
        ' different operation would not yield this operation's DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_report_settings_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer)
        ' Forwards all ten values plus Nothing, so the completion carries no caller state.
        Me.fensavo_update_report_settings_dataAsync(company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_report_settings_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The delegate is created only once per client instance and shared by all later
        ' asynchronous updates.
        If (Me.fensavo_update_report_settings_dataOperationCompleted Is Nothing) Then
            Me.fensavo_update_report_settings_dataOperationCompleted = AddressOf Me.Onfensavo_update_report_settings_dataOperationCompleted
        End If
        ' record_no is boxed here just as in the blocking form. userState is kept by the library
        ' and handed back with the completion.
        Me.InvokeAsync("fensavo_update_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no}, Me.fensavo_update_report_settings_dataOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_report_settings_dataOperationCompleted(ByVal arg As Object)
        ' A Nothing event field means no subscriber, and the update's outcome is then not reported
        ' anywhere.
        If (Not (Me.fensavo_update_report_settings_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments wrap the same four values the library produced, with nothing
            ' reshaped.
            RaiseEvent fensavo_update_report_settings_dataCompleted(Me, New fensavo_update_report_settings_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_user_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String) As System.Data.DataSet
        ' This operation's user parameter is named username, while the others use user_name. With
        ' the wrapped parameter style, request element names follow the parameter names, so
        ' renaming this parameter would change the element the server receives.
        Dim results() As Object = Me.Invoke("fensavo_get_user_settings", New Object() {company_id, company_key, username, system_function, function_variable})
        ' Slot zero holds the settings DataSet for the given user, system_function and
        ' function_variable, converted by CType.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same five strings as the blocking read, in the same order, without waiting for
        ' the reply.
        Return Me.BeginInvoke("fensavo_get_user_settings", New Object() {company_id, company_key, username, system_function, function_variable}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_user_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the Begin call and otherwise returns the array whose first
        ' element is the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String)
        ' Forwards with Nothing as user state to the overload that actually starts the call.
        Me.fensavo_get_user_settingsAsync(company_id, company_key, username, system_function, function_variable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal function_variable As String, ByVal userState As Object)
        ' Lazily creates the completion delegate. A second asynchronous read finds the field
        ' already set and reuses it.
        If (Me.fensavo_get_user_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_user_settingsOperationCompleted = AddressOf Me.Onfensavo_get_user_settingsOperationCompleted
        End If
        ' The read is started without blocking, and its result arrives only through the Completed
        ' event raised by the handler below.
        Me.InvokeAsync("fensavo_get_user_settings", New Object() {company_id, company_key, username, system_function, function_variable}, Me.fensavo_get_user_settingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_user_settingsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the settings fetched asynchronously are not delivered to any code.
        If (Not (Me.fensavo_get_user_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed through, so a caller that started several reads can match each
            ' result to its request.
            RaiseEvent fensavo_get_user_settingsCompleted(Me, New fensavo_get_user_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_user_menu_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_user_menu_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal action_command As String, ByVal menu_name As String, ByVal record_no As Integer) As String
        ' Eight values are sent: seven strings and record_no as a boxed Integer at index 7. The
        ' reply is a single String in slot zero, not a DataSet like the report-settings
        ' operations.
        Dim results() As Object = Me.Invoke("fensavo_save_user_menu_settings", New Object() {company_id, company_key, user_name, system_function, function_variable, action_command, menu_name, record_no})
        ' CType turns the boxed reply into a String. A reply without a value gives Nothing rather
        ' than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_user_menu_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal action_command As String, ByVal menu_name As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same eight-element array as the blocking call. Only callback and asyncState are
        ' added for the Begin/End pattern.
        Return Me.BeginInvoke("fensavo_save_user_menu_settings", New Object() {company_id, company_key, user_name, system_function, function_variable, action_command, menu_name, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_user_menu_settings(ByVal asyncResult As System.IAsyncResult) As String
        ' Returns the same String the blocking form would return once the asynchronous call has
        ' finished.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_user_menu_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal action_command As String, ByVal menu_name As String, ByVal record_no As Integer)
        ' Forwards the eight values and Nothing as user state.
        Me.fensavo_save_user_menu_settingsAsync(company_id, company_key, user_name, system_function, function_variable, action_command, menu_name, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_user_menu_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal action_command As String, ByVal menu_name As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The delegate field for menu saves is separate from the other operations' fields, so each
        ' operation keeps its own completion route.
        If (Me.fensavo_save_user_menu_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_save_user_menu_settingsOperationCompleted = AddressOf Me.Onfensavo_save_user_menu_settingsOperationCompleted
        End If
        ' Starts the menu save. The String result becomes available to subscribers through the
        ' event arguments built in the handler below.
        Me.InvokeAsync("fensavo_save_user_menu_settings", New Object() {company_id, company_key, user_name, system_function, function_variable, action_command, menu_name, record_no}, Me.fensavo_save_user_menu_settingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_user_menu_settingsOperationCompleted(ByVal arg As Object)
        ' No attached handler means the menu-save result is dropped after the call completes.
        If (Not (Me.fensavo_save_user_menu_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The menu-specific event-argument type receives the raw Results array, whose slot
            ' zero holds the String reply.
            RaiseEvent fensavo_save_user_menu_settingsCompleted(Me, New fensavo_save_user_menu_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_user_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet) As String
        ' The DataSet ds is written into the request body by the SOAP serializer together with its
        ' schema. Large or wide tables therefore enlarge the request accordingly.
        Dim results() As Object = Me.Invoke("fensavo_save_user_settings", New Object() {company_id, company_key, user_name, system_function, function_variable, ds})
        ' Slot zero holds the String reply from the settings save.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six arguments, with ds passed by reference into the array. It is serialized when
        ' the request is written, so changes made to ds before that point can affect what is sent.
        Return Me.BeginInvoke("fensavo_save_user_settings", New Object() {company_id, company_key, user_name, system_function, function_variable, ds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_user_settings(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Waits for and unwraps the String result of the asynchronous save, rethrowing any fault
        ' raised during the call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet)
        ' Forwards the DataSet and Nothing as user state.
        Me.fensavo_save_user_settingsAsync(company_id, company_key, user_name, system_function, function_variable, ds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' Lazily creates the completion delegate for asynchronous settings saves.
        If (Me.fensavo_save_user_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_save_user_settingsOperationCompleted = AddressOf Me.Onfensavo_save_user_settingsOperationCompleted
        End If
        ' The array order, with ds at index 5, matches the parameter order the serializer maps to
        ' request elements.
        Me.InvokeAsync("fensavo_save_user_settings", New Object() {company_id, company_key, user_name, system_function, function_variable, ds}, Me.fensavo_save_user_settingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_user_settingsOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the save's result and any error are discarded here.
        If (Not (Me.fensavo_save_user_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The wrapped arguments carry the raw Results array, with the String reply at slot
            ' zero.
            RaiseEvent fensavo_save_user_settingsCompleted(Me, New fensavo_save_user_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_user_settings_16_1_98", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_save_user_settings_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet, ByVal splitter_position As Integer) As String
        ' The _16_1_98 variant sends the same six arguments as the plain settings save, plus
        ' splitter_position as a boxed Integer at index 6. For example, a position of 250 adds 250
        ' as the seventh element.
        Dim results() As Object = Me.Invoke("fensavo_save_user_settings_16_1_98", New Object() {company_id, company_key, user_name, system_function, function_variable, ds, splitter_position})
        ' Like the plain settings save, this variant's reply is a String in slot zero.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_user_settings_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet, ByVal splitter_position As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven-element array matches the blocking call of this variant exactly.
        Return Me.BeginInvoke("fensavo_save_user_settings_16_1_98", New Object() {company_id, company_key, user_name, system_function, function_variable, ds, splitter_position}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_user_settings_16_1_98(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the String reply once the variant's asynchronous call has finished, or rethrows
        ' its fault.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_user_settings_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet, ByVal splitter_position As Integer)
        ' Forwards all seven values and Nothing as user state.
        Me.fensavo_save_user_settings_16_1_98Async(company_id, company_key, user_name, system_function, function_variable, ds, splitter_position, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_user_settings_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal ds As System.Data.DataSet, ByVal splitter_position As Integer, ByVal userState As Object)
        ' The variant has its own delegate field, separate from the plain settings save, so their
        ' completions never share a handler.
        If (Me.fensavo_save_user_settings_16_1_98OperationCompleted Is Nothing) Then
            Me.fensavo_save_user_settings_16_1_98OperationCompleted = AddressOf Me.Onfensavo_save_user_settings_16_1_98OperationCompleted
        End If
        ' splitter_position is boxed at index 6, as in the blocking form, before the non-blocking
        ' send.
        Me.InvokeAsync("fensavo_save_user_settings_16_1_98", New Object() {company_id, company_key, user_name, system_function, function_variable, ds, splitter_position}, Me.fensavo_save_user_settings_16_1_98OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_user_settings_16_1_98OperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the variant's result is not reported.
        If (Not (Me.fensavo_save_user_settings_16_1_98CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the variant-specific event arguments from the four completion values,
            ' unchanged.
            RaiseEvent fensavo_save_user_settings_16_1_98Completed(Me, New fensavo_save_user_settings_16_1_98CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_block_machine_state", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_set_block_machine_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intState As Integer) As String
        ' Sends three values: two strings identifying the company, machine_id, and intState as a
        ' boxed Integer. The reply is a String in slot zero.
        Dim results() As Object = Me.Invoke("fensavo_set_block_machine_state", New Object() {company_id, company_key, machine_id, intState})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_set_block_machine_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intState As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four-element array as the blocking call. The reply is read later through the End
        ' method.
        Return Me.BeginInvoke("fensavo_set_block_machine_state", New Object() {company_id, company_key, machine_id, intState}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_set_block_machine_state(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType converts slot zero to the String reply of the state change.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_block_machine_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intState As Integer)
        ' Forwards with Nothing as user state.
        Me.fensavo_set_block_machine_stateAsync(company_id, company_key, machine_id, intState, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_block_machine_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intState As Integer, ByVal userState As Object)
        ' Creates the completion delegate once, then reuses it for every later asynchronous state
        ' change.
        If (Me.fensavo_set_block_machine_stateOperationCompleted Is Nothing) Then
            Me.fensavo_set_block_machine_stateOperationCompleted = AddressOf Me.Onfensavo_set_block_machine_stateOperationCompleted
        End If
        ' Starts the state change without blocking. The reply reaches subscribers only through the
        ' Completed event.
        Me.InvokeAsync("fensavo_set_block_machine_state", New Object() {company_id, company_key, machine_id, intState}, Me.fensavo_set_block_machine_stateOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_set_block_machine_stateOperationCompleted(ByVal arg As Object)
        ' A state change completed with no subscriber is not reported, although it has already run
        ' on the server.
        If (Not (Me.fensavo_set_block_machine_stateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion values to the state-change event arguments, unchanged.
            RaiseEvent fensavo_set_block_machine_stateCompleted(Me, New fensavo_set_block_machine_stateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_block_machine_state", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_block_machine_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Integer
        ' Sends company id, company key and machine_id. The reply is an Integer, the same type
        ' that the state-change operation takes as intState.
        Dim results() As Object = Me.Invoke("fensavo_get_block_machine_state", New Object() {company_id, company_key, machine_id})
        ' Slot zero holds a boxed Integer, and CType unboxes it to the method's return type.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_block_machine_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Three-element array, the same as the blocking read of the state.
        Return Me.BeginInvoke("fensavo_get_block_machine_state", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_block_machine_state(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unboxes the Integer state from the finished asynchronous call.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_block_machine_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards with Nothing as user state.
        Me.fensavo_get_block_machine_stateAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_block_machine_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Lazily creates the completion delegate for asynchronous state reads.
        If (Me.fensavo_get_block_machine_stateOperationCompleted Is Nothing) Then
            Me.fensavo_get_block_machine_stateOperationCompleted = AddressOf Me.Onfensavo_get_block_machine_stateOperationCompleted
        End If
        ' Starts the non-blocking state read. The Integer arrives through the Completed event's
        ' arguments.
        Me.InvokeAsync("fensavo_get_block_machine_state", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_block_machine_stateOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_block_machine_stateOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the state read asynchronously is discarded.
        If (Not (Me.fensavo_get_block_machine_stateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The state-read event arguments receive the raw Results array, with the boxed Integer
            ' at slot zero.
            RaiseEvent fensavo_get_block_machine_stateCompleted(Me, New fensavo_get_block_machine_stateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_lagerlogg_time_criteria_from_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_lagerlogg_time_criteria_from_Monitor(ByVal strArtNo As String) As Date
        ' The only argument is strArtNo, in a one-element array. The reply is a Date, unboxed from
        ' slot zero.
        Dim results() As Object = Me.Invoke("fensavo_lagerlogg_time_criteria_from_Monitor", New Object() {strArtNo})
        ' CType unboxes the Date value read from the response.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_lagerlogg_time_criteria_from_Monitor(ByVal strArtNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' One-element array, the same as the blocking time-criteria call.
        Return Me.BeginInvoke("fensavo_lagerlogg_time_criteria_from_Monitor", New Object() {strArtNo}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_lagerlogg_time_criteria_from_Monitor(ByVal asyncResult As System.IAsyncResult) As Date
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unboxes the Date from the finished asynchronous call, or rethrows its fault.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_lagerlogg_time_criteria_from_MonitorAsync(ByVal strArtNo As String)
        ' Forwards strArtNo and Nothing as user state.
        Me.fensavo_lagerlogg_time_criteria_from_MonitorAsync(strArtNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_lagerlogg_time_criteria_from_MonitorAsync(ByVal strArtNo As String, ByVal userState As Object)
        ' Creates the completion delegate once for asynchronous time-criteria calls.
        If (Me.fensavo_lagerlogg_time_criteria_from_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_lagerlogg_time_criteria_from_MonitorOperationCompleted = AddressOf Me.Onfensavo_lagerlogg_time_criteria_from_MonitorOperationCompleted
        End If
        ' Starts the call without blocking. The Date reaches subscribers through the Completed
        ' event.
        Me.InvokeAsync("fensavo_lagerlogg_time_criteria_from_Monitor", New Object() {strArtNo}, Me.fensavo_lagerlogg_time_criteria_from_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_lagerlogg_time_criteria_from_MonitorOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the Date result is discarded.
        If (Not (Me.fensavo_lagerlogg_time_criteria_from_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the four completion values in the time-criteria event arguments.
            RaiseEvent fensavo_lagerlogg_time_criteria_from_MonitorCompleted(Me, New fensavo_lagerlogg_time_criteria_from_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_warehouse_location_from_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_warehouse_location_from_Monitor(ByVal strArtNo As String, ByVal dtCriteria As Date) As String
        ' Sends strArtNo and dtCriteria, the same Date type the time-criteria operation returns.
        ' The serializer writes the Date as an XML dateTime, and its Kind decides whether a
        ' time-zone offset is included.
        Dim results() As Object = Me.Invoke("fensavo_get_warehouse_location_from_Monitor", New Object() {strArtNo, dtCriteria})
        ' Slot zero holds the String reply of the location lookup.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_warehouse_location_from_Monitor(ByVal strArtNo As String, ByVal dtCriteria As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-element array, with the Date boxed at index 1, the same as the blocking lookup.
        Return Me.BeginInvoke("fensavo_get_warehouse_location_from_Monitor", New Object() {strArtNo, dtCriteria}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_warehouse_location_from_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the String location once the asynchronous lookup has finished.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_warehouse_location_from_MonitorAsync(ByVal strArtNo As String, ByVal dtCriteria As Date)
        ' Forwards both values and Nothing as user state.
        Me.fensavo_get_warehouse_location_from_MonitorAsync(strArtNo, dtCriteria, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_warehouse_location_from_MonitorAsync(ByVal strArtNo As String, ByVal dtCriteria As Date, ByVal userState As Object)
        ' Creates the completion delegate for asynchronous location lookups only on the first
        ' call.
        If (Me.fensavo_get_warehouse_location_from_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_warehouse_location_from_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_warehouse_location_from_MonitorOperationCompleted
        End If
        ' Starts the lookup without blocking, handing the library the delegate and userState for
        ' the completion.
        Me.InvokeAsync("fensavo_get_warehouse_location_from_Monitor", New Object() {strArtNo, dtCriteria}, Me.fensavo_get_warehouse_location_from_MonitorOperationCompleted, userState)
    End Sub
    
End Class
