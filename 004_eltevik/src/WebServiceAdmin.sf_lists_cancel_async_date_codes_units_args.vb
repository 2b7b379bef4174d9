' Exposes a group of remote admin SOAP operations on the WebServiceAdmin proxy, each in three
' calling styles: a blocking call, a Begin/End pair, and an event-based Async call that reports
' through a Completed event. Every style packs its arguments into an object array in parameter
' order and reads the reply's return value from index 0 of the array that comes back. The
' event-based path caches one SendOrPostCallback per operation and hands it to InvokeAsync. The
' matching On...OperationCompleted handler then rewraps the base InvokeCompletedEventArgs into an
' operation-specific args class. The remaining classes are those args types: each keeps the raw
' reply array and rethrows any call error or cancellation before it returns a typed value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate for background calendar calls, filled in lazily by
    ''' fensavo_get_calendarsAsync.
    ''' </summary>
    Private fensavo_get_calendarsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion callback for fensavo_get_translated_SF_listAsync. It stays Nothing until
    ''' the first async call on this instance, and that same delegate is reused for every later
    ''' call.
    ''' </summary>
    Private fensavo_get_translated_SF_listOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion callback for fensavo_get_machine_SF_settingsAsync, created on first use in
    ''' the same way as the other cached callbacks.
    ''' </summary>
    Private fensavo_get_machine_SF_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Raised once per finished asynchronous fensavo_update_machine_by_deviation_code call by
    ''' Onfensavo_update_machine_by_deviation_codeOperationCompleted. Handlers should test Error and
    ''' Cancelled before reading any typed value from the args.
    ''' </summary>
    Public Event fensavo_update_machine_by_deviation_codeCompleted As fensavo_update_machine_by_deviation_codeCompletedEventHandler
    
    ''' <summary>
    ''' Raised by Onfensavo_get_calendarsOperationCompleted after a fensavo_get_calendarsAsync call
    ''' ends, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Public Event fensavo_get_calendarsCompleted As fensavo_get_calendarsCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each fensavo_get_translated_SF_listAsync call ends. The args carry the same
    ''' userState object that was passed to the Async overload, so one handler can tell overlapping
    ''' calls apart.
    ''' </summary>
    Public Event fensavo_get_translated_SF_listCompleted As fensavo_get_translated_SF_listCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each fensavo_get_machine_SF_settingsAsync call ends, success or not. Reading
    ''' Result on a failed call throws instead of returning Nothing.
    ''' </summary>
    Public Event fensavo_get_machine_SF_settingsCompleted As fensavo_get_machine_SF_settingsCompletedEventHandler
    
    ''' <summary>
    ''' The base class passes completion data as Object. This handler reshapes it into
    ''' fensavo_update_machine_by_deviation_codeCompletedEventArgs and passes Results, Error,
    ''' Cancelled and UserState through unchanged.
    ''' </summary>
    Private Sub Onfensavo_update_machine_by_deviation_codeOperationCompleted(ByVal arg As Object)
        ' fensavo_update_machine_by_deviation_codeCompletedEvent is the backing field Visual Basic
        ' creates for the event. When no handler is attached it is Nothing, so the reply is
        ' dropped without building an args object.
        If (Not (Me.fensavo_update_machine_by_deviation_codeCompletedEvent) Is Nothing) Then
            ' The completion data handed to this callback by InvokeAsync is an
            ' InvokeCompletedEventArgs, which is why a direct CType is used instead of TryCast.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_machine_by_deviation_codeCompleted(Me, New fensavo_update_machine_by_deviation_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is the SOAPAction header value. With Literal use and Wrapped style, the
    ''' request body is one element named after the operation in the request namespace. Its children
    ''' are company_id and company_key, named after these parameters, so renaming a parameter
    ''' changes what is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/adminws/fensavo_get_calendars", RequestNamespace:="http://vendor.example/adminws/", ResponseNamespace:="http://vendor.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_calendars(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The string must match the name of the method carrying the SoapDocumentMethod attribute,
        ' because Invoke looks up the serialization metadata by that name. Invoke blocks until the
        ' reply arrives, and a server fault or transport failure is thrown from here rather than
        ' returned.
        Dim results() As Object = Me.Invoke("fensavo_get_calendars", New Object() {company_id, company_key})
        ' Index 0 of the reply array is the operation's return value. The cast returns Nothing if
        ' that slot is Nothing, and throws InvalidCastException if it holds anything other than a
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the call without blocking. Pass the returned IAsyncResult to Endfensavo_get_calendars
    ''' to collect the DataSet.
    ''' </summary>
    Public Function Beginfensavo_get_calendars(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array has to list values in the same order as the synchronous method's
        ' parameters, because they are serialized by position against that method's signature.
        Return Me.BeginInvoke("fensavo_get_calendars", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the call started by Beginfensavo_get_calendars has not finished yet. A server
    ''' fault or transport error surfaces here, not in the Begin call.
    ''' </summary>
    Public Function Endfensavo_get_calendars(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the userState. Handlers of fensavo_get_calendarsCompleted therefore
    ''' cannot tell apart overlapping calls started through this overload, and CancelAsync cannot
    ''' single one of them out.
    ''' </summary>
    Public Overloads Sub fensavo_get_calendarsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_calendarsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' A distinct userState per call lets several calls run at once and lets CancelAsync pick one.
    ''' The same object comes back as UserState in the completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_calendarsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is built only on the first async call. If two threads race here, each
        ' stores a delegate to the same handler, so whichever assignment lands still routes to
        ' Onfensavo_get_calendarsOperationCompleted.
        If (Me.fensavo_get_calendarsOperationCompleted Is Nothing) Then
            Me.fensavo_get_calendarsOperationCompleted = AddressOf Me.Onfensavo_get_calendarsOperationCompleted
        End If
        ' Returns at once. Completion is routed through the cached delegate to
        ' Onfensavo_get_calendarsOperationCompleted, and errors arrive in the event args instead
        ' of being thrown here.
        Me.InvokeAsync("fensavo_get_calendars", New Object() {company_id, company_key}, Me.fensavo_get_calendarsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_calendarsOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed, the finished call's DataSet is discarded at this point.
        If (Not (Me.fensavo_get_calendarsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the raw reply array. The args object only reads index 0 when a handler
            ' asks for Result, and only after checking for an error or cancellation.
            RaiseEvent fensavo_get_calendarsCompleted(Me, New fensavo_get_calendarsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal shape as fensavo_get_calendars, with a third child element, lang_code,
    ''' following company_key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/adminws/fensavo_get_translated_SF_list", RequestNamespace:="http://vendor.example/adminws/", ResponseNamespace:="http://vendor.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_translated_SF_list(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String) As System.Data.DataSet
        ' Example: fensavo_get_translated_SF_list("C1", "K1", "en") sends the array {"C1", "K1",
        ' "en"}, which is serialized as the company_id, company_key and lang_code elements in that
        ' order.
        Dim results() As Object = Me.Invoke("fensavo_get_translated_SF_list", New Object() {company_id, company_key, lang_code})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The callback runs when the call completes. It is not posted back to the caller's
    ''' synchronization context the way the Async overloads' events are, so UI code must marshal its
    ''' own updates.
    ''' </summary>
    Public Function Beginfensavo_get_translated_SF_list(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with Endfensavo_get_translated_SF_list using the IAsyncResult returned here.
        Return Me.BeginInvoke("fensavo_get_translated_SF_list", New Object() {company_id, company_key, lang_code}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from Beginfensavo_get_translated_SF_list. EndInvoke rethrows
    ''' any failure from the background call.
    ''' </summary>
    Public Function Endfensavo_get_translated_SF_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, with the same limits on telling calls apart and cancelling them
    ''' as the other single-overload forms.
    ''' </summary>
    Public Overloads Sub fensavo_get_translated_SF_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String)
        Me.fensavo_get_translated_SF_listAsync(company_id, company_key, lang_code, Nothing)
    End Sub
    
    ''' <summary>
    ''' lang_code is sent as the third wrapped element, after company_id and company_key, exactly as
    ''' in the blocking call.
    ''' </summary>
    Public Overloads Sub fensavo_get_translated_SF_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal userState As Object)
        ' Builds and caches the delegate on first use only, so repeated calls on this instance
        ' reuse one callback object.
        If (Me.fensavo_get_translated_SF_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_translated_SF_listOperationCompleted = AddressOf Me.Onfensavo_get_translated_SF_listOperationCompleted
        End If
        ' The operation name and argument order here must stay in step with
        ' fensavo_get_translated_SF_list, or the async request will not match the declared method.
        Me.InvokeAsync("fensavo_get_translated_SF_list", New Object() {company_id, company_key, lang_code}, Me.fensavo_get_translated_SF_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_translated_SF_listOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result is not wrapped and nothing is raised.
        If (Not (Me.fensavo_get_translated_SF_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied as received. A failed call still raises the event,
            ' and the failure is rethrown only when a handler reads Result.
            RaiseEvent fensavo_get_translated_SF_listCompleted(Me, New fensavo_get_translated_SF_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike fensavo_get_translated_SF_list, the third parameter here is named strLang_code. Under
    ''' wrapped style the request element is therefore strLang_code, not lang_code, and renaming the
    ''' parameter would change what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/adminws/fensavo_get_machine_SF_settings", RequestNamespace:="http://vendor.example/adminws/", ResponseNamespace:="http://vendor.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_SF_settings(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String) As System.Data.DataSet
        ' The argument array mirrors the parameter list in order: company_id, company_key,
        ' strLang_code.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_SF_settings", New Object() {company_id, company_key, strLang_code})
        ' Takes the DataSet from index 0. Nothing in that slot comes back as Nothing rather than
        ' as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The callback and asyncState are handed straight to BeginInvoke. asyncState comes back on the
    ''' returned IAsyncResult's AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_machine_SF_settings(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with Endfensavo_get_machine_SF_settings using the IAsyncResult returned here.
        Return Me.BeginInvoke("fensavo_get_machine_SF_settings", New Object() {company_id, company_key, strLang_code}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this exactly once per Beginfensavo_get_machine_SF_settings. It blocks until the reply
    ''' is in if the call is still running.
    ''' </summary>
    Public Function Endfensavo_get_machine_SF_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Omits userState, which sends Nothing to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_SF_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String)
        Me.fensavo_get_machine_SF_settingsAsync(company_id, company_key, strLang_code, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState object should differ from that of any other outstanding async call on this
    ''' proxy if those calls are to be cancelled or identified separately.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_SF_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String, ByVal userState As Object)
        ' Lazily binds Onfensavo_get_machine_SF_settingsOperationCompleted on the first async call
        ' and keeps it for the proxy's lifetime.
        If (Me.fensavo_get_machine_SF_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_SF_settingsOperationCompleted = AddressOf Me.Onfensavo_get_machine_SF_settingsOperationCompleted
        End If
        ' Non-blocking. The reply, error or cancellation is delivered later through the cached
        ' callback.
        Me.InvokeAsync("fensavo_get_machine_SF_settings", New Object() {company_id, company_key, strLang_code}, Me.fensavo_get_machine_SF_settingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_SF_settingsOperationCompleted(ByVal arg As Object)
        ' Skips wrapping when no handler is attached to fensavo_get_machine_SF_settingsCompleted.
        If (Not (Me.fensavo_get_machine_SF_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args class rethrows a stored error only when its Result property is read, so a
            ' handler that ignores Result never sees the exception.
            RaiseEvent fensavo_get_machine_SF_settingsCompleted(Me, New fensavo_get_machine_SF_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows replaces the base member so that cancellation is callable from outside the class. It
    ''' cancels the pending Async-overload call whose userState matches, and that call's Completed
    ''' event then reports Cancelled.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class

''' <summary>
''' Outcome of an asynchronous fensavo_update_BELVOZA_date_codes call: a Boolean return value plus a
''' string named code taken from the second slot of the reply. DebuggerStepThrough makes the
''' debugger step over these members, so breakpoints belong in the event handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_BELVOZA_date_codesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply array. Index 0 is the return value, and later indexes hold the extra values the
    ''' operation sends back, in reply order.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly, such as the proxy's completion handlers, can build
    ''' one. The base class stores the error, the cancel flag and the user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when the
            ' call failed, or an InvalidOperationException when it was cancelled, so check Error
            ' and Cancelled first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property code() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a reply array {True, "A1"} gives Result = True and code = "A1". An array
            ' with fewer than two entries makes this line throw IndexOutOfRangeException even
            ' after a successful call.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout as fensavo_update_BELVOZA_date_codesCompletedEventArgs: a Boolean at index
''' 0 and code at index 1, for the save operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_BELVOZA_date_codesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Like Result, this throws on a failed or cancelled call instead of returning a placeholder
    ''' string.
    ''' </summary>
    Public ReadOnly Property code() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_BELVOZA_date_notes. Only the Boolean at index 0 is exposed,
''' with no code value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_BELVOZA_date_notesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_recreate_history, carrying a Boolean plus a Date returned as a
''' second value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_recreate_historyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property date_from() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' The Date comes from index 1. A reply with a Boolean but no second entry throws
            ' IndexOutOfRangeException here.
            Return CType(Me.results(1),Date)
        End Get
    End Property
End Class

''' <summary>
''' Wraps the DataSet returned by fensavo_admin_get_available_stopreasons. The table layout is
''' whatever the server sends.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_admin_get_available_stopreasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws instead of returning Nothing when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_get_history_per_day, read from index 0 on demand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_history_per_dayCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_perform_company_id_change, guarded by the same error and cancellation
''' check as the other args types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_perform_company_id_changeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_get_code_layouts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_code_layoutsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_create_code_layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_code_layoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_update_code_layouts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_code_layoutsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_delete_code_layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_code_layoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_get_daytype_schedule_admin.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_daytype_schedule_adminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_get_available_default_part_settings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_available_default_part_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_get_selected_default_part_settings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_selected_default_part_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_add_default_part_setting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_add_default_part_settingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_delete_default_part_setting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_default_part_settingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_save_pivot_pivot_graph_overview. The copy, update and delete pivot
''' args below share exactly this shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_pivot_pivot_graph_overviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_copy_pivot_pivot_graph_overview.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_copy_pivot_pivot_graph_overviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_update_pivot_pivot_graph_overview.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_pivot_pivot_graph_overviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_delete_pivot_pivot_graph_overview.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_pivot_pivot_graph_overviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_get_units.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_unitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' For fensavo_create_units the reply's first value is a DataSet, not a Boolean, so Result exposes
''' that DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_unitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Separate args type for fensavo_create_units_21_10_0. Its Result is also a DataSet read from
''' index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_units_21_10_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' For fensavo_update_units, Result is likewise a DataSet from index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_unitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result of fensavo_update_units_21_10_0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_units_21_10_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' For fensavo_delete_units, Result is a DataSet rather than a success flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_unitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Boolean result of fensavo_create_event_21_5_0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_event_21_5_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' String result of fensavo_get_erp_resource_from_machine_id, read from index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_erp_resource_from_machine_idCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing. Callers comparing the value should allow
            ' for that as well as for an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
