' Wraps remote SOAP operations as methods of a SoapHttpClientProtocol subclass, each offered four
' ways: a blocking call, a Begin/End pair for the IAsyncResult pattern, and two event-based Async
' overloads. The blocking and Begin forms hand the base class the operation name and an Object
' array of arguments in parameter order, and the first element of the returned results array is
' cast to the declared return type. The event-based forms keep one callback delegate per operation
' in a field of this class, pass it to InvokeAsync, and that callback raises the operation's
' Completed event with results, error, cancellation flag and user state. Operations send a company
' id, sometimes a key and a third string or DataSet, and return a DataSet, a String or an untyped
' Object.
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
        ''' Event-based call: the completion is posted back through the synchronization context
        ''' captured when this call starts, so when one exists (a UI thread, for example)
        ''' fensavo_update_erp_usersCompleted handlers run there rather than on a pool thread.
        ''' </summary>
        Public Overloads Sub fensavo_update_erp_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsErp_users As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is built only on the first event-based call and then kept in the field,
            ' so each later call for this operation hands the same instance to InvokeAsync instead
            ' of allocating a new one.
            If (Me.fensavo_update_erp_usersOperationCompleted Is Nothing) Then
                Me.fensavo_update_erp_usersOperationCompleted = AddressOf Me.Onfensavo_update_erp_usersOperationCompleted
            End If
            ' Arguments go in the order company_id, company_key, dsErp_users; the base class finds
            ' the method with this operation name on the class and serializes the array against
            ' its parameters by position. userState must differ from that of every call still
            ' running on this instance, or InvokeAsync throws.
            Me.InvokeAsync("fensavo_update_erp_users", New Object() {company_id, company_key, dsErp_users}, Me.fensavo_update_erp_usersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because the callback is a SendOrPostCallback; the base class posts it once
        ''' per call, when the response, a failure or a cancellation ends that call.
        ''' </summary>
        Private Sub Onfensavo_update_erp_usersOperationCompleted(ByVal arg As Object)
            ' VB keeps each event's handler list in a hidden field named after the event plus
            ' Event; it is Nothing while no handler is attached.
            If (Not (Me.fensavo_update_erp_usersCompletedEvent) Is Nothing) Then
                ' InvokeAsync always posts an InvokeCompletedEventArgs, so this cast holds for
                ' calls started through the Async method above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on rather than only element 0; a failed call
                ' arrives with Error set instead of throwing here, and Cancelled is set when
                ' CancelAsync was called with this call's userState.
                RaiseEvent fensavo_update_erp_usersCompleted(Me, New fensavo_update_erp_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped: the body is one element named after the method, in
        ''' RequestNamespace, holding company_id and company_key as children, and the first URI goes
        ''' out as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_get_empty_erp_users", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_erp_users(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the reply arrives; a SOAP fault from the service surfaces here as a
            ' SoapException and a transport failure as a WebException, so callers need to catch
            ' both.
            Dim results() As Object = Me.Invoke("fensavo_get_empty_erp_users", New Object() {company_id, company_key})
            ' Element 0 is the deserialized return value; when the reply carries no value it is
            ' Nothing and Nothing is returned, while a value of another type throws
            ' InvalidCastException at this cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns at once; callback runs when the reply arrives, and asyncState comes back as the
        ''' AsyncState of the returned IAsyncResult so the callback can tell calls apart.
        ''' </summary>
        Public Function Beginfensavo_get_empty_erp_users(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_empty_erp_users", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by Beginfensavo_get_empty_erp_users; it waits if that
        ''' call is still running.
        ''' </summary>
        Public Function Endfensavo_get_empty_erp_users(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault or transport error from the call is raised here rather than in Begin or in
            ' the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, which counts as one shared key: a second call started this
        ''' way while the first is still running throws instead of queueing.
        ''' </summary>
        Public Overloads Sub fensavo_get_empty_erp_usersAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_empty_erp_usersAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_empty_erp_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The field belongs to this instance, so each Service1 object builds its own delegate
            ' once and never replaces it.
            If (Me.fensavo_get_empty_erp_usersOperationCompleted Is Nothing) Then
                Me.fensavo_get_empty_erp_usersOperationCompleted = AddressOf Me.Onfensavo_get_empty_erp_usersOperationCompleted
            End If
            ' Returns immediately; the DataSet reaches the caller only through
            ' fensavo_get_empty_erp_usersCompleted.
            Me.InvokeAsync("fensavo_get_empty_erp_users", New Object() {company_id, company_key}, Me.fensavo_get_empty_erp_usersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dropped without building arguments when no handler is attached to
        ''' fensavo_get_empty_erp_usersCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_empty_erp_usersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_empty_erp_usersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet sits at index 0 of invokeArgs.Results; the event args get the array
                ' as is.
                RaiseEvent fensavo_get_empty_erp_usersCompleted(Me, New fensavo_get_empty_erp_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wrapper element takes its name from the method, so renaming fensavo_pj_ws_template
        ''' changes the request element sent even though the SOAPAction URI stays fixed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_pj_ws_template", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_pj_ws_template(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array has Length 2: index 0 becomes company_id and index 1 company_key; swapping
            ' them would send each value under the other's element.
            Dim results() As Object = Me.Invoke("fensavo_pj_ws_template", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_pj_ws_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' No request is sent until the base class starts it here; nothing is read back until
            ' Endfensavo_pj_ws_template is called.
            Return Me.BeginInvoke("fensavo_pj_ws_template", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_pj_ws_template(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks the calling thread if the reply has not yet arrived, so calling it straight
            ' after Begin gives no gain over the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_pj_ws_templateAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_pj_ws_templateAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_pj_ws_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Same lazy setup as the other operations, but the field is separate, so completions
            ' of this operation never reach another operation's handler.
            If (Me.fensavo_pj_ws_templateOperationCompleted Is Nothing) Then
                Me.fensavo_pj_ws_templateOperationCompleted = AddressOf Me.Onfensavo_pj_ws_templateOperationCompleted
            End If
            ' A new argument array is built on each call, so arguments of overlapping calls are
            ' not shared.
            Me.InvokeAsync("fensavo_pj_ws_template", New Object() {company_id, company_key}, Me.fensavo_pj_ws_templateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_pj_ws_templateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_pj_ws_templateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when CancelAsync was given this call's userState before
                ' the reply arrived.
                RaiseEvent fensavo_pj_ws_templateCompleted(Me, New fensavo_pj_ws_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-parameter request shape as fensavo_pj_ws_template; the two differ only in
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_pj_test_logging", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_pj_test_logging(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two arguments, company_id at index 0 and company_key at index 1, under this
            ' operation's own SOAPAction.
            Dim results() As Object = Me.Invoke("fensavo_pj_test_logging", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_pj_test_logging(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array passed here must have the same order as in the blocking form, as both are
            ' matched against the method fensavo_pj_test_logging.
            Return Me.BeginInvoke("fensavo_pj_test_logging", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_pj_test_logging(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_pj_test_loggingAsync(ByVal company_id As String, ByVal company_key As String)
            ' With Nothing as userState this overload cannot be used to run two of these calls at
            ' once on one instance.
            Me.fensavo_pj_test_loggingAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is delivered through fensavo_pj_test_loggingCompleted and nowhere else.
        ''' </summary>
        Public Overloads Sub fensavo_pj_test_loggingAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_pj_test_loggingOperationCompleted Is Nothing) Then
                Me.fensavo_pj_test_loggingOperationCompleted = AddressOf Me.Onfensavo_pj_test_loggingOperationCompleted
            End If
            Me.InvokeAsync("fensavo_pj_test_logging", New Object() {company_id, company_key}, Me.fensavo_pj_test_loggingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_pj_test_loggingOperationCompleted(ByVal arg As Object)
            ' With no handler attached the completion is ignored, including any error, so a failed
            ' call then goes unnoticed.
            If (Not (Me.fensavo_pj_test_loggingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_pj_test_loggingCompleted(Me, New fensavo_pj_test_loggingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type is Object, so the value is whatever the XML serializer builds for an
        ''' untyped element and the caller must check its type before use.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_alive", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_alive(ByVal company_id As String) As Object
            ' A one-element array: company_id alone is sent, with no key.
            Dim results() As Object = Me.Invoke("fensavo_alive", New Object() {company_id})
            ' Returned without a cast, so unlike the typed operations no InvalidCastException can
            ' occur here; Nothing comes back when the reply has no value.
            Return results(0)
        End Function
        
        Public Function Beginfensavo_alive(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_alive", New Object() {company_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Object for the same reason as fensavo_alive; the caller decides how to read it.
        ''' </summary>
        Public Function Endfensavo_alive(ByVal asyncResult As System.IAsyncResult) As Object
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return results(0)
        End Function
        
        Public Overloads Sub fensavo_aliveAsync(ByVal company_id As String)
            ' Delegates to the two-argument overload with Nothing as userState.
            Me.fensavo_aliveAsync(company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_aliveAsync(ByVal company_id As String, ByVal userState As Object)
            If (Me.fensavo_aliveOperationCompleted Is Nothing) Then
                Me.fensavo_aliveOperationCompleted = AddressOf Me.Onfensavo_aliveOperationCompleted
            End If
            ' company_id is the only argument, so the array has Length 1.
            Me.InvokeAsync("fensavo_alive", New Object() {company_id}, Me.fensavo_aliveOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_aliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_aliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result of this operation is untyped; handlers read it from the Results array
                ' inside the event args.
                RaiseEvent fensavo_aliveCompleted(Me, New fensavo_aliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the wrapper element is sent empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_get_current_directory", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_directory() As String
            ' New Object(-1) {} has upper bound -1, that is Length 0, matching the method's zero
            ' parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_current_directory", New Object(-1) {})
            ' A reply with no value gives Nothing; a string comes back unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_current_directory(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same empty array is passed, since Begin must describe the request exactly as the
            ' blocking form does.
            Return Me.BeginInvoke("fensavo_get_current_directory", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_current_directory(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_current_directoryAsync()
            Me.fensavo_get_current_directoryAsync(Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_current_directoryAsync(ByVal userState As Object)
            ' The delegate is reused across calls, so handlers attached later still receive
            ' completions of calls already started.
            If (Me.fensavo_get_current_directoryOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_directoryOperationCompleted = AddressOf Me.Onfensavo_get_current_directoryOperationCompleted
            End If
            ' Each call must still have its own userState when calls overlap, even though no
            ' arguments are sent.
            Me.InvokeAsync("fensavo_get_current_directory", New Object(-1) {}, Me.fensavo_get_current_directoryOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_current_directoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_current_directoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result is at index 0 of the Results array given to the event args.
                RaiseEvent fensavo_get_current_directoryCompleted(Me, New fensavo_get_current_directoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless like fensavo_get_current_directory; the response is read as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_compiled_ws_version", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_compiled_ws_version() As String
            ' No arguments; the reply is read from element 0 of the results array.
            Dim results() As Object = Me.Invoke("fensavo_compiled_ws_version", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_compiled_ws_version(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is handed back unchanged and is not sent to the service.
            Return Me.BeginInvoke("fensavo_compiled_ws_version", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_compiled_ws_version(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Raises any fault from the call here, on the thread that calls End.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_compiled_ws_versionAsync()
            Me.fensavo_compiled_ws_versionAsync(Nothing)
        End Sub
        
        Public Overloads Sub fensavo_compiled_ws_versionAsync(ByVal userState As Object)
            ' First call for this operation sets the field; calls after that skip the assignment.
            If (Me.fensavo_compiled_ws_versionOperationCompleted Is Nothing) Then
                Me.fensavo_compiled_ws_versionOperationCompleted = AddressOf Me.Onfensavo_compiled_ws_versionOperationCompleted
            End If
            ' userState is only a local key for this call and its completion; it never goes into
            ' the request.
            Me.InvokeAsync("fensavo_compiled_ws_version", New Object(-1) {}, Me.fensavo_compiled_ws_versionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_compiled_ws_versionOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_compiled_ws_versionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_compiled_ws_versionCompleted(Me, New fensavo_compiled_ws_versionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless like the two operations above; only the operation name differs in the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_ws_machine_name", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ws_machine_name() As String
            ' The empty array has Length 0, so the request wrapper has no children.
            Dim results() As Object = Me.Invoke("fensavo_ws_machine_name", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_ws_machine_name(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End must be paired: every Begin needs a matching End to obtain the result
            ' or the error.
            Return Me.BeginInvoke("fensavo_ws_machine_name", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ws_machine_name(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A non-string value in element 0 is converted by CType under Option Strict Off where
            ' a conversion exists, and otherwise throws.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ws_machine_nameAsync()
            Me.fensavo_ws_machine_nameAsync(Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ws_machine_nameAsync(ByVal userState As Object)
            ' The lazy assignment here runs once per instance, on the first call to this overload.
            If (Me.fensavo_ws_machine_nameOperationCompleted Is Nothing) Then
                Me.fensavo_ws_machine_nameOperationCompleted = AddressOf Me.Onfensavo_ws_machine_nameOperationCompleted
            End If
            ' Returns at once; the String result is delivered later through
            ' fensavo_ws_machine_nameCompleted.
            Me.InvokeAsync("fensavo_ws_machine_name", New Object(-1) {}, Me.fensavo_ws_machine_nameOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ws_machine_nameOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_ws_machine_nameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get Error rather than an exception when the call fails.
                RaiseEvent fensavo_ws_machine_nameCompleted(Me, New fensavo_ws_machine_nameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request as fensavo_alive, but the return type is String, so a non-string response
        ''' throws at the cast instead of being passed through.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_alive2", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_alive2(ByVal company_id As String) As String
            ' One argument, company_id, at index 0.
            Dim results() As Object = Me.Invoke("fensavo_alive2", New Object() {company_id})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_alive2(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only company_id is sent; callback and asyncState stay on the client.
            Return Me.BeginInvoke("fensavo_alive2", New Object() {company_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_alive2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, element 0 is cast to String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_alive2Async(ByVal company_id As String)
            ' Passes Nothing as userState; overlapping calls started this way throw.
            Me.fensavo_alive2Async(company_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is raised as fensavo_alive2Completed, separate from fensavo_aliveCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_alive2Async(ByVal company_id As String, ByVal userState As Object)
            If (Me.fensavo_alive2OperationCompleted Is Nothing) Then
                Me.fensavo_alive2OperationCompleted = AddressOf Me.Onfensavo_alive2OperationCompleted
            End If
            ' The argument array for this operation always has Length 1.
            Me.InvokeAsync("fensavo_alive2", New Object() {company_id}, Me.fensavo_alive2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_alive2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_alive2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only if a handler is attached at the moment the completion is posted.
                RaiseEvent fensavo_alive2Completed(Me, New fensavo_alive2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and returns a String, like fensavo_alive2; only the operation name
        ''' tells the service which one is meant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_central_alive", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_central_alive(ByVal company_id As String) As String
            ' company_id at index 0 is the whole request body; no key is sent.
            Dim results() As Object = Me.Invoke("fensavo_central_alive", New Object() {company_id})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_central_alive(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here must be passed to Endfensavo_central_alive, not to
            ' End of another operation.
            Return Me.BeginInvoke("fensavo_central_alive", New Object() {company_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_central_alive(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for the call if it is still running, then returns element 0 as String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_central_aliveAsync(ByVal company_id As String)
            Me.fensavo_central_aliveAsync(company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_central_aliveAsync(ByVal company_id As String, ByVal userState As Object)
            ' The callback field is created once and then reused by every later call on this
            ' instance.
            If (Me.fensavo_central_aliveOperationCompleted Is Nothing) Then
                Me.fensavo_central_aliveOperationCompleted = AddressOf Me.Onfensavo_central_aliveOperationCompleted
            End If
            ' userState must be unique among calls still running on this instance.
            Me.InvokeAsync("fensavo_central_alive", New Object() {company_id}, Me.fensavo_central_aliveOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_central_aliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_central_aliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry invokeArgs.UserState, so a handler can match the completion
                ' to the call that started it.
                RaiseEvent fensavo_central_aliveCompleted(Me, New fensavo_central_aliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' jalvonor travels as a string element; the XML serializer escapes markup characters in it, so
        ''' the service receives the text as given rather than as XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_receive_data", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            ' The order id, key, jalvonor must match the parameter order of this method.
            Dim results() As Object = Me.Invoke("fensavo_receive_data", New Object() {company_id, company_key, jalvonor})
            ' The String from the service is returned as is; any status it carries must be read by
            ' the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The extra jalvonor parameter comes before callback and asyncState, which are always last.
        ''' </summary>
        Public Function Beginfensavo_receive_data(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order company_id, company_key, jalvonor, the same as in the blocking form.
            Return Me.BeginInvoke("fensavo_receive_data", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0 of the reply cast to String, or raises the call's failure.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            ' Forwards all three arguments and adds Nothing as userState.
            Me.fensavo_receive_dataAsync(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            If (Me.fensavo_receive_dataOperationCompleted Is Nothing) Then
                Me.fensavo_receive_dataOperationCompleted = AddressOf Me.Onfensavo_receive_dataOperationCompleted
            End If
            ' Three-element array; index 2 holds jalvonor, serialized as a string element like the
            ' other two.
            Me.InvokeAsync("fensavo_receive_data", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result is a String at index 0 of the Results array given to the event args.
                RaiseEvent fensavo_receive_dataCompleted(Me, New fensavo_receive_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as fensavo_receive_data; only the operation name, and so the SOAPAction
        ''' and the wrapper element, tells the service which one is meant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_receive_data_3_0", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_3_0(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            ' Three arguments at indexes 0 to 2 under this operation's own SOAPAction and wrapper
            ' element.
            Dim results() As Object = Me.Invoke("fensavo_receive_data_3_0", New Object() {company_id, company_key, jalvonor})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_receive_data_3_0(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must keep the blocking form's order, since both are matched by position to
            ' the parameters of fensavo_receive_data_3_0.
            Return Me.BeginInvoke("fensavo_receive_data_3_0", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_3_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Raises any fault from the call here; otherwise returns the reply as String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            ' Nothing as userState means only one call through this overload may be running at
            ' once.
            Me.fensavo_receive_data_3_0Async(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is raised as fensavo_receive_data_3_0Completed only.
        ''' </summary>
        Public Overloads Sub fensavo_receive_data_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            If (Me.fensavo_receive_data_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_3_0OperationCompleted = AddressOf Me.Onfensavo_receive_data_3_0OperationCompleted
            End If
            ' Arguments are the same three as the other receive operations, sent under this
            ' operation's name.
            Me.InvokeAsync("fensavo_receive_data_3_0", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_data_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion is routed only to this operation's event.
                RaiseEvent fensavo_receive_data_3_0Completed(Me, New fensavo_receive_data_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.erp-gateway.example/ws/Service1/fensavo_receive_data_3_0_S", RequestNamespace:="http://www.erp-gateway.example/ws/Service1", ResponseNamespace:="http://www.erp-gateway.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            ' Argument order id, key, jalvonor, as in the other receive operations.
            Dim results() As Object = Me.Invoke("fensavo_receive_data_3_0_S", New Object() {company_id, company_key, jalvonor})
            ' Element 0 is cast to String; Nothing comes back when the reply carries no value.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_receive_data_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState follow the three request arguments and are not sent to the
            ' service.
            Return Me.BeginInvoke("fensavo_receive_data_3_0_S", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Must be given the IAsyncResult from Beginfensavo_receive_data_3_0_S.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            ' Passes Nothing as userState, so overlapping calls through this overload throw.
            Me.fensavo_receive_data_3_0_SAsync(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is raised as fensavo_receive_data_3_0_SCompleted; handlers on the other
        ''' receive events are not called.
        ''' </summary>
        Public Overloads Sub fensavo_receive_data_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            If (Me.fensavo_receive_data_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_3_0_SOperationCompleted = AddressOf Me.Onfensavo_receive_data_3_0_SOperationCompleted
            End If
            ' A new three-element array is built for every call, indexes 0 to 2 holding
            ' company_id, company_key and jalvonor.
            Me.InvokeAsync("fensavo_receive_data_3_0_S", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_3_0_SOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_data_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the base class's record; Results
                ' is passed as the whole array.
                RaiseEvent fensavo_receive_data_3_0_SCompleted(Me, New fensavo_receive_data_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
