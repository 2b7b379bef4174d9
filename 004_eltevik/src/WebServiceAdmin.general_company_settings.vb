' Client-side SOAP calls to an admin web service, each reached in up to three styles: a blocking
' call through Invoke, a Begin/End pair built on IAsyncResult, and an event-based XxxAsync method
' whose outcome comes back through a private handler that raises a matching Completed event. Every
' style packs its arguments into a positional Object array whose order must follow the operation's
' declared parameters, and reads element 0 of the reply array as the return value, converted to
' DataSet, String or Boolean. The event-based style relies on one delegate field per operation,
' created on first use and reused by every later call. Each Begin call must be paired with an End
' call on the IAsyncResult it returned, because only End yields the result or rethrows the
' failure. Option Strict Off lets the CType conversions fall back to late-bound rules, so a
' missing Boolean reply turns into False instead of failing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function Beginfensavo_execute_json(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs the five arguments into a five-element array and starts the call without
            ' blocking. The returned IAsyncResult must later be passed to Endfensavo_execute_json,
            ' and callback, when not Nothing, runs once the reply arrives and can read asyncState
            ' back through IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_execute_json", New Object() {company_id, company_key, session_id, function_name, json_data}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_execute_json(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits until the call started by the matching Begin finishes, then returns
            ' the reply array. It rethrows any SOAP fault or transport error here, so failures of
            ' the background call reach the caller of this method, not the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the reply holds the operation's return value; the result is Nothing
            ' when the service sends no DataSet, so callers must check before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_jsonAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String)
            ' Forwards with userState Nothing, so the completion event reports UserState as
            ' Nothing; a caller running several of these calls at once should use the other
            ' overload and give each call its own state object to tell the replies apart.
            Me.fensavo_execute_jsonAsync(company_id, company_key, session_id, function_name, json_data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_jsonAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal userState As Object)
            ' The completion delegate is built on the first call and kept in the field, so every
            ' later call reuses the same SendOrPostCallback instead of allocating a new one.
            If (Me.fensavo_execute_jsonOperationCompleted Is Nothing) Then
                Me.fensavo_execute_jsonOperationCompleted = AddressOf Me.Onfensavo_execute_jsonOperationCompleted
            End If
            ' InvokeAsync sends the request in the background and, when it ends, calls the stored
            ' delegate through the synchronization context current at this moment, so a call
            ' started on a UI thread has its handler run back on that thread. userState comes back
            ' unchanged in the completion arguments and is the key CancelAsync uses to cancel this
            ' call.
            Me.InvokeAsync("fensavo_execute_json", New Object() {company_id, company_key, session_id, function_name, json_data}, Me.fensavo_execute_jsonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of every fensavo_execute_jsonAsync call and turns the untyped
        ''' argument into typed event arguments for subscribers.
        ''' </summary>
        Private Sub Onfensavo_execute_jsonOperationCompleted(ByVal arg As Object)
            ' fensavo_execute_jsonCompletedEvent is the backing delegate VB keeps for the
            ' fensavo_execute_jsonCompleted event. It is Nothing while no handler is attached, and
            ' then the result, any error and the cancellation flag are dropped without being
            ' reported anywhere.
            If (Not (Me.fensavo_execute_jsonCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands its outcome over as
                ' InvokeCompletedEventArgs: Results carries the reply array, Error the exception
                ' when the call failed, and Cancelled whether CancelAsync stopped it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole so the typed arguments can expose element 0 as the
                ' DataSet. Error, Cancelled and UserState are forwarded as received, so a handler
                ' must check Error and Cancelled before it trusts the result.
                RaiseEvent fensavo_execute_jsonCompleted(Me, New fensavo_execute_jsonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_debounce_json_out", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub fensavo_debounce_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String)
            ' Invoke blocks until the service answers. The operation returns nothing, so the reply
            ' array is discarded, and only an exception signals that the call failed.
            Me.Invoke("fensavo_debounce_json_out", New Object() {company_id, company_key, session_id, debounce_data})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_debounce_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay company_id, company_key, session_id, debounce_data to
            ' match the parameters of fensavo_debounce_json_out.
            Return Me.BeginInvoke("fensavo_debounce_json_out", New Object() {company_id, company_key, session_id, debounce_data}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_debounce_json_out(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is needed even though there is no return value: it waits for the call to
            ' finish and rethrows a fault or network error that would otherwise go unnoticed.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_debounce_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String)
            ' Forwards with userState Nothing, so the completion event carries no state that could
            ' tell overlapping debounce calls apart.
            Me.fensavo_debounce_json_outAsync(company_id, company_key, session_id, debounce_data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_debounce_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String, ByVal userState As Object)
            ' The same lazy set-up as the other operations: the delegate is created once and
            ' shared by every later fensavo_debounce_json_outAsync call.
            If (Me.fensavo_debounce_json_outOperationCompleted Is Nothing) Then
                Me.fensavo_debounce_json_outOperationCompleted = AddressOf Me.Onfensavo_debounce_json_outOperationCompleted
            End If
            ' Starts the four-argument call in the background, with the arguments in the same
            ' order as the Begin method; the completion is later posted back through the context
            ' captured here.
            Me.InvokeAsync("fensavo_debounce_json_out", New Object() {company_id, company_key, session_id, debounce_data}, Me.fensavo_debounce_json_outOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_debounce_json_outAsync. There is no reply value to pass
        ''' on, only the outcome.
        ''' </summary>
        Private Sub Onfensavo_debounce_json_outOperationCompleted(ByVal arg As Object)
            ' With no subscriber the handler does nothing, so a failed debounce call started this
            ' way goes unreported.
            If (Not (Me.fensavo_debounce_json_outCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is enough here because the operation has no
                ' result; subscribers see only Error, Cancelled and UserState.
                RaiseEvent fensavo_debounce_json_outCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_compiled_ws_version", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_compiled_ws_version() As String
            ' New Object(-1) {} declares an upper bound of -1, which makes an array with zero
            ' elements; the operation takes no parameters, so Invoke has nothing to serialize.
            Dim results() As Object = Me.Invoke("fensavo_compiled_ws_version", New Object(-1) {})
            ' The reply's first element is read as the String result; it is Nothing when the
            ' service returns no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_compiled_ws_version(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same empty argument array as the blocking call; the version string only becomes
            ' available through Endfensavo_compiled_ws_version on the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_compiled_ws_version", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_compiled_ws_version(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the call started by Beginfensavo_compiled_ws_version ends, and rethrows
            ' its failure here rather than in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the reply is the String result, the same conversion as the blocking
            ' call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_compiled_ws_versionAsync()
            ' Forwards with userState Nothing, so the completion event carries no state.
            Me.fensavo_compiled_ws_versionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_compiled_ws_versionAsync(ByVal userState As Object)
            ' The delegate is created on first use only; all later calls share the same instance.
            If (Me.fensavo_compiled_ws_versionOperationCompleted Is Nothing) Then
                Me.fensavo_compiled_ws_versionOperationCompleted = AddressOf Me.Onfensavo_compiled_ws_versionOperationCompleted
            End If
            ' Starts the parameterless call in the background; the string result is handed to
            ' subscribers through fensavo_compiled_ws_versionCompletedEventArgs.
            Me.InvokeAsync("fensavo_compiled_ws_version", New Object(-1) {}, Me.fensavo_compiled_ws_versionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_compiled_ws_versionAsync. It reshapes the outcome into
        ''' typed arguments only when someone is listening.
        ''' </summary>
        Private Sub Onfensavo_compiled_ws_versionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome, including any error, is not raised.
            If (Not (Me.fensavo_compiled_ws_versionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed on so the typed arguments can expose element 0
                ' as the version string. A handler should read it only when Error is Nothing and
                ' Cancelled is False.
                RaiseEvent fensavo_compiled_ws_versionCompleted(Me, New fensavo_compiled_ws_versionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_current_log_file", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_current_log_file() As String
            ' No parameters are sent, so the request body for this operation holds only the
            ' wrapper element named by its attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_current_log_file", New Object(-1) {})
            ' The reply's first element is taken as the String result; Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_current_log_file(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the parameterless call in the background; the result is read only through
            ' Endfensavo_get_current_log_file.
            Return Me.BeginInvoke("fensavo_get_current_log_file", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_current_log_file(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the Begin call to finish and rethrows its failure here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the String result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_current_log_fileAsync()
            ' Forwards with userState Nothing.
            Me.fensavo_get_current_log_fileAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_current_log_fileAsync(ByVal userState As Object)
            ' Creates the shared completion delegate on the first call only.
            If (Me.fensavo_get_current_log_fileOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_log_fileOperationCompleted = AddressOf Me.Onfensavo_get_current_log_fileOperationCompleted
            End If
            ' Runs the call in the background. The completion is posted through the context that
            ' is current here, so it reaches the caller's thread when that thread has a context,
            ' such as a UI thread.
            Me.InvokeAsync("fensavo_get_current_log_file", New Object(-1) {}, Me.fensavo_get_current_log_fileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_get_current_log_fileAsync.
        ''' </summary>
        Private Sub Onfensavo_get_current_log_fileOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_get_current_log_fileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply array together with Error, Cancelled and UserState in typed
                ' form.
                RaiseEvent fensavo_get_current_log_fileCompleted(Me, New fensavo_get_current_log_fileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_general_company_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_delete_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' record_no is boxed into the Object array beside the two strings. Invoke serializes
            ' the elements by position, so swapping them changes which value the service receives.
            Dim results() As Object = Me.Invoke("fensavo_delete_general_company_settings", New Object() {company_id, company_key, record_no})
            ' With Option Strict Off, CType on an Object that is Nothing gives False. A reply
            ' without a value therefore reads the same as an explicit False; for example, an empty
            ' response returns False, just like a failed delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three arguments go in the same order as the blocking call; the Boolean outcome
            ' arrives only through Endfensavo_delete_general_company_settings.
            Return Me.BeginInvoke("fensavo_delete_general_company_settings", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_general_company_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any failure; a False result and an exception are
            ' separate outcomes that callers must handle separately.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking call: a missing value becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with userState Nothing.
            Me.fensavo_delete_general_company_settingsAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is created once and then reused for every delete call made
            ' through this client.
            If (Me.fensavo_delete_general_company_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_general_company_settingsOperationCompleted = AddressOf Me.Onfensavo_delete_general_company_settingsOperationCompleted
            End If
            ' Starts the three-argument delete in the background; the Boolean outcome arrives
            ' later through fensavo_delete_general_company_settingsCompleted.
            Me.InvokeAsync("fensavo_delete_general_company_settings", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_general_company_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_delete_general_company_settingsAsync.
        ''' </summary>
        Private Sub Onfensavo_delete_general_company_settingsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome is dropped.
            If (Not (Me.fensavo_delete_general_company_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array is forwarded so the typed arguments can expose element 0 as the
                ' Boolean outcome, next to Error and Cancelled.
                RaiseEvent fensavo_delete_general_company_settingsCompleted(Me, New fensavo_delete_general_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_general_company_settings_22_6_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_delete_general_company_settings_22_6_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String) As Boolean
            ' This operation takes the same three leading arguments as
            ' fensavo_delete_general_company_settings, followed by app, log_type and who, six
            ' elements in all. The service tells the two apart only by the operation name and the
            ' SOAP action in the attribute, so the name string must match exactly.
            Dim results() As Object = Me.Invoke("fensavo_delete_general_company_settings_22_6_0", New Object() {company_id, company_key, record_no, app, log_type, who})
            ' A missing reply value converts to False, as with the three-argument delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_general_company_settings_22_6_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The six arguments must keep the order of the blocking call; the three trailing
            ' strings are all String, so swapping them would go unnoticed at compile time.
            Return Me.BeginInvoke("fensavo_delete_general_company_settings_22_6_0", New Object() {company_id, company_key, record_no, app, log_type, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_general_company_settings_22_6_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the six-argument delete and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is read as the Boolean outcome.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_general_company_settings_22_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String)
            ' Forwards with userState Nothing.
            Me.fensavo_delete_general_company_settings_22_6_0Async(company_id, company_key, record_no, app, log_type, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_general_company_settings_22_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String, ByVal userState As Object)
            ' The delegate is created lazily and shared across calls.
            If (Me.fensavo_delete_general_company_settings_22_6_0OperationCompleted Is Nothing) Then
                Me.fensavo_delete_general_company_settings_22_6_0OperationCompleted = AddressOf Me.Onfensavo_delete_general_company_settings_22_6_0OperationCompleted
            End If
            ' Starts the six-argument delete in the background with the same positional order as
            ' the blocking call.
            Me.InvokeAsync("fensavo_delete_general_company_settings_22_6_0", New Object() {company_id, company_key, record_no, app, log_type, who}, Me.fensavo_delete_general_company_settings_22_6_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_delete_general_company_settings_22_6_0Async.
        ''' </summary>
        Private Sub Onfensavo_delete_general_company_settings_22_6_0OperationCompleted(ByVal arg As Object)
            ' The outcome is raised only when a handler is attached.
            If (Not (Me.fensavo_delete_general_company_settings_22_6_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply array, error, cancellation flag and state in typed form.
                RaiseEvent fensavo_delete_general_company_settings_22_6_0Completed(Me, New fensavo_delete_general_company_settings_22_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_general_company_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String) As Boolean
            ' All six arguments are strings, so the compiler can't catch a swap between fieldname,
            ' value, tableName and description; the array order alone decides which parameter of
            ' the service each one fills.
            Dim results() As Object = Me.Invoke("fensavo_save_general_company_settings", New Object() {company_id, company_key, fieldname, value, tableName, description})
            ' A reply without a value becomes False, which matches a refused save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six-element order as the blocking call.
            Return Me.BeginInvoke("fensavo_save_general_company_settings", New Object() {company_id, company_key, fieldname, value, tableName, description}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_general_company_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the save to finish and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is read as the Boolean outcome.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String)
            ' Forwards with userState Nothing.
            Me.fensavo_save_general_company_settingsAsync(company_id, company_key, fieldname, value, tableName, description, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal userState As Object)
            ' The delegate is built on the first call and then reused.
            If (Me.fensavo_save_general_company_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_save_general_company_settingsOperationCompleted = AddressOf Me.Onfensavo_save_general_company_settingsOperationCompleted
            End If
            ' Starts the six-argument save in the background; the outcome arrives through
            ' fensavo_save_general_company_settingsCompleted.
            Me.InvokeAsync("fensavo_save_general_company_settings", New Object() {company_id, company_key, fieldname, value, tableName, description}, Me.fensavo_save_general_company_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_save_general_company_settingsAsync.
        ''' </summary>
        Private Sub Onfensavo_save_general_company_settingsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_save_general_company_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply array and outcome details on in typed form.
                RaiseEvent fensavo_save_general_company_settingsCompleted(Me, New fensavo_save_general_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_general_company_settings_22_6_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_general_company_settings_22_6_0(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal app As String, ByVal log_type As String, ByVal who As String) As Boolean
            ' Nine elements: the six save arguments first, then app, log_type and who. All nine
            ' are strings, so only their position in the array ties each one to its parameter.
            Dim results() As Object = Me.Invoke("fensavo_save_general_company_settings_22_6_0", New Object() {company_id, company_key, fieldname, value, tableName, description, app, log_type, who})
            ' A missing value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_general_company_settings_22_6_0(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal app As String, ByVal log_type As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the nine-element order of the blocking call.
            Return Me.BeginInvoke("fensavo_save_general_company_settings_22_6_0", New Object() {company_id, company_key, fieldname, value, tableName, description, app, log_type, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_general_company_settings_22_6_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the Boolean outcome.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_general_company_settings_22_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal app As String, ByVal log_type As String, ByVal who As String)
            ' Forwards with userState Nothing.
            Me.fensavo_save_general_company_settings_22_6_0Async(company_id, company_key, fieldname, value, tableName, description, app, log_type, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_general_company_settings_22_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal app As String, ByVal log_type As String, ByVal who As String, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.fensavo_save_general_company_settings_22_6_0OperationCompleted Is Nothing) Then
                Me.fensavo_save_general_company_settings_22_6_0OperationCompleted = AddressOf Me.Onfensavo_save_general_company_settings_22_6_0OperationCompleted
            End If
            ' Starts the nine-argument save in the background.
            Me.InvokeAsync("fensavo_save_general_company_settings_22_6_0", New Object() {company_id, company_key, fieldname, value, tableName, description, app, log_type, who}, Me.fensavo_save_general_company_settings_22_6_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_save_general_company_settings_22_6_0Async.
        ''' </summary>
        Private Sub Onfensavo_save_general_company_settings_22_6_0OperationCompleted(ByVal arg As Object)
            ' The outcome is raised only when someone is subscribed.
            If (Not (Me.fensavo_save_general_company_settings_22_6_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply array and outcome details.
                RaiseEvent fensavo_save_general_company_settings_22_6_0Completed(Me, New fensavo_save_general_company_settings_22_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_general_company_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer) As Boolean
            ' Seven elements, with record_no last after the four strings. In the delete operations
            ' it comes third instead, so positions can't be copied from one operation to another.
            Dim results() As Object = Me.Invoke("fensavo_update_general_company_settings", New Object() {company_id, company_key, fieldname, value, tableName, description, record_no})
            ' A missing value becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-element order, with record_no seventh.
            Return Me.BeginInvoke("fensavo_update_general_company_settings", New Object() {company_id, company_key, fieldname, value, tableName, description, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_general_company_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the update to finish and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the Boolean outcome.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer)
            ' Forwards with userState Nothing.
            Me.fensavo_update_general_company_settingsAsync(company_id, company_key, fieldname, value, tableName, description, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate is created on first use and shared afterwards.
            If (Me.fensavo_update_general_company_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_update_general_company_settingsOperationCompleted = AddressOf Me.Onfensavo_update_general_company_settingsOperationCompleted
            End If
            ' Starts the seven-argument update in the background.
            Me.InvokeAsync("fensavo_update_general_company_settings", New Object() {company_id, company_key, fieldname, value, tableName, description, record_no}, Me.fensavo_update_general_company_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_update_general_company_settingsAsync.
        ''' </summary>
        Private Sub Onfensavo_update_general_company_settingsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_update_general_company_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply array and outcome details in typed form.
                RaiseEvent fensavo_update_general_company_settingsCompleted(Me, New fensavo_update_general_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_general_company_settings_22_6_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_general_company_settings_22_6_0(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String) As Boolean
            ' Ten elements: the seven update arguments with record_no seventh, followed by app,
            ' log_type and who in slots eight to ten.
            Dim results() As Object = Me.Invoke("fensavo_update_general_company_settings_22_6_0", New Object() {company_id, company_key, fieldname, value, tableName, description, record_no, app, log_type, who})
            ' A missing value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_general_company_settings_22_6_0(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same ten-element order as the blocking call.
            Return Me.BeginInvoke("fensavo_update_general_company_settings_22_6_0", New Object() {company_id, company_key, fieldname, value, tableName, description, record_no, app, log_type, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_general_company_settings_22_6_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the Boolean outcome.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_general_company_settings_22_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String)
            ' Forwards with userState Nothing.
            Me.fensavo_update_general_company_settings_22_6_0Async(company_id, company_key, fieldname, value, tableName, description, record_no, app, log_type, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_general_company_settings_22_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal fieldname As String, ByVal value As String, ByVal tableName As String, ByVal description As String, ByVal record_no As Integer, ByVal app As String, ByVal log_type As String, ByVal who As String, ByVal userState As Object)
            ' The delegate is created once, then reused.
            If (Me.fensavo_update_general_company_settings_22_6_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_general_company_settings_22_6_0OperationCompleted = AddressOf Me.Onfensavo_update_general_company_settings_22_6_0OperationCompleted
            End If
            ' Starts the ten-argument update in the background.
            Me.InvokeAsync("fensavo_update_general_company_settings_22_6_0", New Object() {company_id, company_key, fieldname, value, tableName, description, record_no, app, log_type, who}, Me.fensavo_update_general_company_settings_22_6_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_update_general_company_settings_22_6_0Async.
        ''' </summary>
        Private Sub Onfensavo_update_general_company_settings_22_6_0OperationCompleted(ByVal arg As Object)
            ' The outcome is raised only when a handler is attached.
            If (Not (Me.fensavo_update_general_company_settings_22_6_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply array and outcome details.
                RaiseEvent fensavo_update_general_company_settings_22_6_0Completed(Me, New fensavo_update_general_company_settings_22_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_general_company_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_general_company_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two identifying strings; the settings come back as a DataSet in
            ' element 0 of the reply.
            Dim results() As Object = Me.Invoke("fensavo_get_general_company_settings", New Object() {company_id, company_key})
            ' The result is Nothing when the service returns no DataSet, so callers check it
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_general_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element argument array, in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_get_general_company_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_general_company_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the call to finish and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is converted to DataSet, or Nothing when absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_general_company_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_general_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created lazily and shared by every later call.
            If (Me.fensavo_get_general_company_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_general_company_settingsOperationCompleted = AddressOf Me.Onfensavo_get_general_company_settingsOperationCompleted
            End If
            ' Starts the two-argument read in the background; the DataSet reaches subscribers
            ' through fensavo_get_general_company_settingsCompleted.
            Me.InvokeAsync("fensavo_get_general_company_settings", New Object() {company_id, company_key}, Me.fensavo_get_general_company_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_get_general_company_settingsAsync.
        ''' </summary>
        Private Sub Onfensavo_get_general_company_settingsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the DataSet and any error are dropped.
            If (Not (Me.fensavo_get_general_company_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array is forwarded so the typed arguments can expose element 0 as the
                ' DataSet, along with Error, Cancelled and UserState.
                RaiseEvent fensavo_get_general_company_settingsCompleted(Me, New fensavo_get_general_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
