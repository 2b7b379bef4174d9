' Wraps a SOAP admin web service as a proxy class, offering each operation in three calling
' styles: a blocking method, a Begin/End pair built on IAsyncResult, and an event-based ...Async
' method. Every style hands a positional argument array and the operation's name string to the
' SoapHttpClientProtocol base class. The base class finds the SoapDocumentMethod attribute on the
' blocking method with that name and uses it to build a wrapped, literal document request and to
' read the reply. The blocking and End methods take slot 0 of the returned object array and cast
' it to the declared String, Boolean or DataSet. The ...Async methods create one callback delegate
' per operation on first use, keep it in an instance field and pass it to InvokeAsync. The
' On...OperationCompleted handlers turn the finished call into an operation-specific Completed
' event, which is raised only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' This receives the outcome of a fensavo_get_BELVOZA_date_codes Async call once InvokeAsync
    ''' finishes, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_BELVOZA_date_codesOperationCompleted(ByVal arg As Object)
        ' The event is checked before anything else. With no handler attached, the completion is
        ' dropped: Results is never read, and an Error from the call is not passed on by this
        ' handler.
        If (Not (Me.fensavo_get_BELVOZA_date_codesCompletedEvent) Is Nothing) Then
            ' InvokeAsync delivers its completion data as a plain Object. The cast recovers the
            ' InvokeCompletedEventArgs, which carries Results, Error, Cancelled and the caller's
            ' UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on as the whole object array. When Error is set or Cancelled is
            ' True, the call produced no usable reply, so handlers should check those two before
            ' reading the result.
            RaiseEvent fensavo_get_BELVOZA_date_codesCompleted(Me, New fensavo_get_BELVOZA_date_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_machine_by_sf_settings", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_by_sf_settings(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object) As String
        ' Invoke looks up the SOAP metadata by the name string, so the string must match this
        ' method's name exactly. The array must follow the parameter order, because items are
        ' serialized by position into the wrapped request element. For example, if machines holds
        ' three items it still fills only one slot: the array has four items, and index 3 is the
        ' whole machines array.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_by_sf_settings", New Object() {company_id, company_key, sf, machines})
        ' A wrapped reply with no ByRef parameters comes back as a one-item array holding the
        ' return value, so index 0 is the service's String. A SOAP fault is thrown as an exception
        ' from Invoke, so this line never runs for a failed call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_machine_by_sf_settings(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback runs on a pool thread, not on the caller's context.
        ' Endfensavo_update_machine_by_sf_settings must be called once with the returned
        ' IAsyncResult to collect the result or the failure.
        Return Me.BeginInvoke("fensavo_update_machine_by_sf_settings", New Object() {company_id, company_key, sf, machines}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_machine_by_sf_settings(ByVal asyncResult As System.IAsyncResult) As String
        ' If the request is still running, EndInvoke blocks until it finishes. It then returns the
        ' same array shape as Invoke, or throws the failure raised during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same index-0 cast as the blocking method, so both paths give the same String
        ' for the same reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_by_sf_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object)
        ' Passing Nothing as userState means the Completed handler cannot tell overlapping calls
        ' made through this overload apart. CancelAsync also has no token with which to target one
        ' of them.
        Me.fensavo_update_machine_by_sf_settingsAsync(company_id, company_key, sf, machines, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_by_sf_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object, ByVal userState As Object)
        ' The delegate is built only on the first Async call for this action. Every later call
        ' reuses the same instance from the field instead of allocating a new one.
        If (Me.fensavo_update_machine_by_sf_settingsOperationCompleted Is Nothing) Then
            ' The delegate points at an instance method, so completions are routed back through
            ' this proxy object and its Completed event.
            Me.fensavo_update_machine_by_sf_settingsOperationCompleted = AddressOf Me.Onfensavo_update_machine_by_sf_settingsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, it posts the stored callback through
        ' the synchronization context captured at this moment. In a UI application the Completed
        ' event therefore arrives on the starting thread, unlike the Begin callback.
        Me.InvokeAsync("fensavo_update_machine_by_sf_settings", New Object() {company_id, company_key, sf, machines}, Me.fensavo_update_machine_by_sf_settingsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished InvokeAsync call of this action, with the
    ''' InvokeCompletedEventArgs boxed as arg.
    ''' </summary>
    Private Sub Onfensavo_update_machine_by_sf_settingsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, both the reply and any error are discarded without notice.
        If (Not (Me.fensavo_update_machine_by_sf_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event-args object is made for each completion, so a handler can keep it
            ' without a later call overwriting its values.
            RaiseEvent fensavo_update_machine_by_sf_settingsCompleted(Me, New fensavo_update_machine_by_sf_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_machine_by_sf_settings_22_7_0", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_by_sf_settings_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object, ByVal user_name As String, ByVal application As String) As String
        ' This is a separate SOAP action from fensavo_update_machine_by_sf_settings. It sends
        ' user_name and application as well, after machines.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_by_sf_settings_22_7_0", New Object() {company_id, company_key, sf, machines, user_name, application})
        ' The two extra inputs do not change the reply shape: slot 0 is still the single String
        ' result.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_machine_by_sf_settings_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object, ByVal user_name As String, ByVal application As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same six-item array as the blocking method. callback and asyncState stay on
        ' the client and are not part of the SOAP body.
        Return Me.BeginInvoke("fensavo_update_machine_by_sf_settings_22_7_0", New Object() {company_id, company_key, sf, machines, user_name, application}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_machine_by_sf_settings_22_7_0(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke pairs with the IAsyncResult from the matching Begin call. It blocks until the
        ' six-argument request completes, or throws its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts slot 0 the same way as the synchronous version of this action.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_by_sf_settings_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object, ByVal user_name As String, ByVal application As String)
        ' Forwards with a Nothing token. Use the seven-argument overload when several calls may be
        ' running at once and must be told apart.
        Me.fensavo_update_machine_by_sf_settings_22_7_0Async(company_id, company_key, sf, machines, user_name, application, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_by_sf_settings_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal sf As String, ByVal machines() As Object, ByVal user_name As String, ByVal application As String, ByVal userState As Object)
        ' This action has its own cached delegate field, separate from the shorter action's, so
        ' the two never share a completion path or a Completed event.
        If (Me.fensavo_update_machine_by_sf_settings_22_7_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_by_sf_settings_22_7_0OperationCompleted = AddressOf Me.Onfensavo_update_machine_by_sf_settings_22_7_0OperationCompleted
        End If
        ' The argument order here, with user_name and application after machines, must stay
        ' identical to the blocking method's parameter order, or values land in the wrong request
        ' elements.
        Me.InvokeAsync("fensavo_update_machine_by_sf_settings_22_7_0", New Object() {company_id, company_key, sf, machines, user_name, application}, Me.fensavo_update_machine_by_sf_settings_22_7_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished call for the six-argument action only. Completions of the
    ''' four-argument action go through their own handler.
    ''' </summary>
    Private Sub Onfensavo_update_machine_by_sf_settings_22_7_0OperationCompleted(ByVal arg As Object)
        ' No subscriber means the outcome, including any Error, is dropped here.
        If (Not (Me.fensavo_update_machine_by_sf_settings_22_7_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object passed to the seven-argument Async overload, or Nothing when
            ' the shorter overload was used.
            RaiseEvent fensavo_update_machine_by_sf_settings_22_7_0Completed(Me, New fensavo_update_machine_by_sf_settings_22_7_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_sf_machine_settings", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_sf_machine_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object) As String
        ' The array slot comes last of four, and machine_id is a single string. With SF holding
        ' two items, four top-level values are sent, the fourth being the two-item array.
        Dim results() As Object = Me.Invoke("fensavo_update_sf_machine_settings", New Object() {company_id, company_key, machine_id, SF})
        ' Slot 0 holds the String reply. A fault is thrown from Invoke before this cast runs.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_sf_machine_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult is the only handle to this request. Keep it until the End
        ' call.
        Return Me.BeginInvoke("fensavo_update_sf_machine_settings", New Object() {company_id, company_key, machine_id, SF}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_sf_machine_settings(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks if the request is still running, then yields the result array or rethrows the
        ' call's failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot-0 String cast as the blocking path.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_sf_machine_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object)
        ' Shorter overload that supplies Nothing as the user token.
        Me.fensavo_update_sf_machine_settingsAsync(company_id, company_key, machine_id, SF, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_sf_machine_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object, ByVal userState As Object)
        ' Creates the completion delegate on first use and keeps it in this action's own field.
        If (Me.fensavo_update_sf_machine_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_update_sf_machine_settingsOperationCompleted = AddressOf Me.Onfensavo_update_sf_machine_settingsOperationCompleted
        End If
        ' Starts the request without blocking. The Completed event is raised later through the
        ' captured synchronization context.
        Me.InvokeAsync("fensavo_update_sf_machine_settings", New Object() {company_id, company_key, machine_id, SF}, Me.fensavo_update_sf_machine_settingsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion entry point for the four-argument action started by the Async overloads above.
    ''' </summary>
    Private Sub Onfensavo_update_sf_machine_settingsOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody is listening, so the reply and any error are not surfaced.
        If (Not (Me.fensavo_update_sf_machine_settingsCompletedEvent) Is Nothing) Then
            ' The cast is valid because InvokeAsync always passes InvokeCompletedEventArgs to this
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies result, error, cancel flag and token into this action's own event args.
            RaiseEvent fensavo_update_sf_machine_settingsCompleted(Me, New fensavo_update_sf_machine_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_sf_machine_settings_22_7_0", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_sf_machine_settings_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object, ByVal user_name As String, ByVal application As String) As String
        ' Six positional values, with user_name and application appended after SF. Swapping any
        ' two changes which request element each value fills.
        Dim results() As Object = Me.Invoke("fensavo_update_sf_machine_settings_22_7_0", New Object() {company_id, company_key, machine_id, SF, user_name, application})
        ' Even with the extra inputs, the reply is still one String at slot 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_sf_machine_settings_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object, ByVal user_name As String, ByVal application As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Endfensavo_update_sf_machine_settings_22_7_0 must be given this IAsyncResult. The End
        ' call of the shorter action cannot decode this reply.
        Return Me.BeginInvoke("fensavo_update_sf_machine_settings_22_7_0", New Object() {company_id, company_key, machine_id, SF, user_name, application}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_sf_machine_settings_22_7_0(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the six-argument request ends, then returns its result array or throws its
        ' failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single reply value to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_sf_machine_settings_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object, ByVal user_name As String, ByVal application As String)
        ' Delegates with Nothing as the token, so UserState in the event will be Nothing.
        Me.fensavo_update_sf_machine_settings_22_7_0Async(company_id, company_key, machine_id, SF, user_name, application, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_sf_machine_settings_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF() As Object, ByVal user_name As String, ByVal application As String, ByVal userState As Object)
        ' A separate delegate field from the four-argument action, filled once on first use.
        If (Me.fensavo_update_sf_machine_settings_22_7_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_sf_machine_settings_22_7_0OperationCompleted = AddressOf Me.Onfensavo_update_sf_machine_settings_22_7_0OperationCompleted
        End If
        ' Non-blocking start. The array order must match the blocking method's six parameters.
        Me.InvokeAsync("fensavo_update_sf_machine_settings_22_7_0", New Object() {company_id, company_key, machine_id, SF, user_name, application}, Me.fensavo_update_sf_machine_settings_22_7_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives completions only for the six-argument action.
    ''' </summary>
    Private Sub Onfensavo_update_sf_machine_settings_22_7_0OperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completion, including any Error, goes unreported.
        If (Not (Me.fensavo_update_sf_machine_settings_22_7_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the caller's token, so a handler can match the reply to the
            ' request that started it.
            RaiseEvent fensavo_update_sf_machine_settings_22_7_0Completed(Me, New fensavo_update_sf_machine_settings_22_7_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_clear_special_function_buffer", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_clear_special_function_buffer(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Only the two credential strings are sent, giving a two-item array, and the wrapped
        ' request has no other child elements.
        Dim results() As Object = Me.Invoke("fensavo_clear_special_function_buffer", New Object() {company_id, company_key})
        ' The reply is cast to Boolean rather than String. The call returns that flag without any
        ' further check.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_clear_special_function_buffer(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Endfensavo_clear_special_function_buffer must receive this IAsyncResult to learn the
        ' Boolean or the failure.
        Return Me.BeginInvoke("fensavo_clear_special_function_buffer", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_clear_special_function_buffer(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Returns the result array of the finished clear request, or throws the failure it met.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean cast as the blocking method.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_clear_special_function_bufferAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as the token, so concurrent clear calls started this way look the same in
        ' the event.
        Me.fensavo_clear_special_function_bufferAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_clear_special_function_bufferAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Builds this action's completion delegate once and reuses it afterwards.
        If (Me.fensavo_clear_special_function_bufferOperationCompleted Is Nothing) Then
            Me.fensavo_clear_special_function_bufferOperationCompleted = AddressOf Me.Onfensavo_clear_special_function_bufferOperationCompleted
        End If
        ' Fires the two-credential request in the background. The Boolean arrives in the Completed
        ' event args.
        Me.InvokeAsync("fensavo_clear_special_function_buffer", New Object() {company_id, company_key}, Me.fensavo_clear_special_function_bufferOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the clear action.
    ''' </summary>
    Private Sub Onfensavo_clear_special_function_bufferOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the Boolean reply and any error are ignored.
        If (Not (Me.fensavo_clear_special_function_bufferCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands result, error, cancel flag and token to subscribers in this action's own args
            ' type.
            RaiseEvent fensavo_clear_special_function_bufferCompleted(Me, New fensavo_clear_special_function_bufferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_mixed_slides", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_mixed_slides(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The DataSet reply is rebuilt by XmlSerializer from the schema and data the service sends
        ' inline, so tables and columns are whatever the service describes.
        Dim results() As Object = Me.Invoke("fensavo_get_mixed_slides", New Object() {company_id, company_key})
        ' CType passes a Nothing result through unchanged, so callers should test for Nothing
        ' before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_mixed_slides(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-credential request started on the Begin/End path.
        Return Me.BeginInvoke("fensavo_get_mixed_slides", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_mixed_slides(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply is read, or throws the failure from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts slot 0 to DataSet. A reply with no DataSet gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mixed_slidesAsync(ByVal company_id As String, ByVal company_key As String)
        ' Starts the call with a Nothing user token.
        Me.fensavo_get_mixed_slidesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mixed_slidesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily creates and caches this action's completion delegate.
        If (Me.fensavo_get_mixed_slidesOperationCompleted Is Nothing) Then
            Me.fensavo_get_mixed_slidesOperationCompleted = AddressOf Me.Onfensavo_get_mixed_slidesOperationCompleted
        End If
        ' Background start. The DataSet reaches subscribers through the Completed event.
        Me.InvokeAsync("fensavo_get_mixed_slides", New Object() {company_id, company_key}, Me.fensavo_get_mixed_slidesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the mixed-slides action.
    ''' </summary>
    Private Sub Onfensavo_get_mixed_slidesOperationCompleted(ByVal arg As Object)
        ' No subscriber means the DataSet and any error are discarded.
        If (Not (Me.fensavo_get_mixed_slidesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed as the raw array, and the DataSet sits at index 0 of it.
            RaiseEvent fensavo_get_mixed_slidesCompleted(Me, New fensavo_get_mixed_slidesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_smartgrid_list", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_smartgrid_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only company_id and company_key.
        Dim results() As Object = Me.Invoke("fensavo_get_smartgrid_list", New Object() {company_id, company_key})
        ' The table layout comes from the service. Callers should check for the tables they use,
        ' as for fensavo_get_mixed_slides.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_smartgrid_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin path for the same two-argument request.
        Return Me.BeginInvoke("fensavo_get_smartgrid_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_smartgrid_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion if needed, then returns the results or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 cast to DataSet, which may be Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_smartgrid_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Overload with no user token.
        Me.fensavo_get_smartgrid_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_smartgrid_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Delegate created once per proxy instance for this action.
        If (Me.fensavo_get_smartgrid_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_smartgrid_listOperationCompleted = AddressOf Me.Onfensavo_get_smartgrid_listOperationCompleted
        End If
        ' Non-blocking request whose result arrives in the Completed event.
        Me.InvokeAsync("fensavo_get_smartgrid_list", New Object() {company_id, company_key}, Me.fensavo_get_smartgrid_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the smartgrid list action.
    ''' </summary>
    Private Sub Onfensavo_get_smartgrid_listOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is registered.
        If (Not (Me.fensavo_get_smartgrid_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the full result array and status flags to subscribers.
            RaiseEvent fensavo_get_smartgrid_listCompleted(Me, New fensavo_get_smartgrid_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_smartchart_list", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_smartchart_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-credential request for the smartchart list. The reply is again a DataSet whose
        ' layout comes from the service.
        Dim results() As Object = Me.Invoke("fensavo_get_smartchart_list", New Object() {company_id, company_key})
        ' Casts slot 0, so callers should expect Nothing if the reply carries no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_smartchart_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin path. Keep the IAsyncResult for Endfensavo_get_smartchart_list.
        Return Me.BeginInvoke("fensavo_get_smartchart_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_smartchart_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Collects the finished call's array, or rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking method.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_smartchart_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_smartchart_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_smartchart_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the cached completion delegate the first time only.
        If (Me.fensavo_get_smartchart_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_smartchart_listOperationCompleted = AddressOf Me.Onfensavo_get_smartchart_listOperationCompleted
        End If
        ' Starts the request. The event is raised later through the captured context.
        Me.InvokeAsync("fensavo_get_smartchart_list", New Object() {company_id, company_key}, Me.fensavo_get_smartchart_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the smartchart list action.
    ''' </summary>
    Private Sub Onfensavo_get_smartchart_listOperationCompleted(ByVal arg As Object)
        ' Drops the outcome when no handler is attached.
        If (Not (Me.fensavo_get_smartchart_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the action's own Completed event with a fresh args object.
            RaiseEvent fensavo_get_smartchart_listCompleted(Me, New fensavo_get_smartchart_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_smart_web_records", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_smart_web_records(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-credential request whose reply is deserialized into a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_smart_web_records", New Object() {company_id, company_key})
        ' Index 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_smart_web_records(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start on the IAsyncResult pattern.
        Return Me.BeginInvoke("fensavo_get_smart_web_records", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_smart_web_records(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until done, then returns results or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single reply value to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_smart_web_recordsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Uses a Nothing token.
        Me.fensavo_get_smart_web_recordsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_smart_web_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches this action's delegate on first use.
        If (Me.fensavo_get_smart_web_recordsOperationCompleted Is Nothing) Then
            Me.fensavo_get_smart_web_recordsOperationCompleted = AddressOf Me.Onfensavo_get_smart_web_recordsOperationCompleted
        End If
        ' Background call. Subscribers read the DataSet from the event args.
        Me.InvokeAsync("fensavo_get_smart_web_records", New Object() {company_id, company_key}, Me.fensavo_get_smart_web_recordsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the smart web records action.
    ''' </summary>
    Private Sub Onfensavo_get_smart_web_recordsOperationCompleted(ByVal arg As Object)
        ' Nothing is raised without a subscriber, so errors stay unseen.
        If (Not (Me.fensavo_get_smart_web_recordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards result, error, cancel flag and token unchanged.
            RaiseEvent fensavo_get_smart_web_recordsCompleted(Me, New fensavo_get_smart_web_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_attention_PDF_records", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_PDF_records(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-credential request returning a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_PDF_records", New Object() {company_id, company_key})
        ' The cast yields Nothing if the service returns no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_attention_PDF_records(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin path for this request.
        Return Me.BeginInvoke("fensavo_get_attention_PDF_records", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_attention_PDF_records(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the result array, or throws the failure from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' DataSet cast from slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_PDF_recordsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Token-free overload.
        Me.fensavo_get_attention_PDF_recordsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_attention_PDF_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate field is filled once and reused for later calls.
        If (Me.fensavo_get_attention_PDF_recordsOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_PDF_recordsOperationCompleted = AddressOf Me.Onfensavo_get_attention_PDF_recordsOperationCompleted
        End If
        ' Starts the request without blocking the caller.
        Me.InvokeAsync("fensavo_get_attention_PDF_records", New Object() {company_id, company_key}, Me.fensavo_get_attention_PDF_recordsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the attention PDF records action.
    ''' </summary>
    Private Sub Onfensavo_get_attention_PDF_recordsOperationCompleted(ByVal arg As Object)
        ' Skips everything when no handler is attached.
        If (Not (Me.fensavo_get_attention_PDF_recordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the Completed event with this call's data.
            RaiseEvent fensavo_get_attention_PDF_recordsCompleted(Me, New fensavo_get_attention_PDF_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_gauge_records", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_gauge_records(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends the two credentials for the gauge records request. The reply is a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_gauge_records", New Object() {company_id, company_key})
        ' Slot 0 cast to DataSet, which may be Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_gauge_records(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin path for the gauge records request.
        Return Me.BeginInvoke("fensavo_gauge_records", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_gauge_records(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until complete, then gives results or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_gauge_recordsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Calls the token overload with Nothing.
        Me.fensavo_gauge_recordsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_gauge_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the gauge records completion delegate once.
        If (Me.fensavo_gauge_recordsOperationCompleted Is Nothing) Then
            ' The cached delegate routes completions to this proxy's own handler method.
            Me.fensavo_gauge_recordsOperationCompleted = AddressOf Me.Onfensavo_gauge_recordsOperationCompleted
        End If
        ' Non-blocking start. The argument array order matches the blocking method's two
        ' parameters.
        Me.InvokeAsync("fensavo_gauge_records", New Object() {company_id, company_key}, Me.fensavo_gauge_recordsOperationCompleted, userState)
    End Sub
    
End Class
