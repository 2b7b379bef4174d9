' Exposes remote SOAP operations of a web service as methods on Service1, which inherits the
' framework's SOAP-over-HTTP client behaviour. Most operations come in three forms: a blocking
' call, a Begin/End pair built on IAsyncResult, and event-based Async overloads whose completion
' flows through a private callback into a matching Completed event. Every form packs its arguments
' into an object array in declared order, passes it to the base class with the proxy method's
' name, and casts the first element of the returned array to the declared type. The per-operation
' state here is a lazily cached completion delegate and the Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion callback that raises pelrobex_test_wsCompleted, so handlers on that event receive
    ''' the outcome of any call that uses this callback. With no handler attached, the outcome,
    ''' including any error, is discarded.
    ''' </summary>
    Private Sub Onjbm_test_wsOperationCompleted(ByVal arg As Object)
        If (Not (Me.pelrobex_test_wsCompletedEvent) Is Nothing) Then
            ' The base class hands this callback the InvokeCompletedEventArgs it built for the
            ' finished call, so the cast holds for any call that registered this method with
            ' InvokeAsync; the four values read below are passed on unchanged into the typed event
            ' args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent pelrobex_test_wsCompleted(Me, New pelrobex_test_wsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI travels as the SOAPAction header. Literal use with Wrapped style puts each
    ''' parameter in an element named after it, inside a wrapper element in the request namespace.
    ''' Renaming company_id, or changing the namespaces, therefore changes the message the server
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_user_domain_code", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_user_domain_code(ByVal company_id As String) As String
        ' Invoke looks up this proxy method by the name string, not by the SOAPAction, so the
        ' literal must match the VB function name exactly. Server faults and transport failures
        ' surface as exceptions here, not as a return value.
        Dim results() As Object = Me.Invoke("fensavo_get_user_domain_code", New Object() {company_id})
        ' With Wrapped style the operation's return value is the first element of the results
        ' array. If the decoded value is Nothing, the cast to String returns Nothing rather than
        ' throwing.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the same request without waiting. When the response arrives, callback runs on a
    ''' worker thread, not the caller's synchronization context, and asyncState is available to it
    ''' as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_user_domain_code(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_user_domain_code", New Object() {company_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_user_domain_code(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits until the call started by Beginfensavo_get_user_domain_code finishes and
        ' rethrows any failure from that request. The IAsyncResult must be the one that Begin
        ' returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so the completion args carry no tag for telling overlapping
    ''' calls apart; use the other overload to tag each call.
    ''' </summary>
    Public Overloads Sub fensavo_get_user_domain_codeAsync(ByVal company_id As String)
        Me.fensavo_get_user_domain_codeAsync(company_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_user_domain_codeAsync(ByVal company_id As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and kept in the field, so
        ' later calls reuse one instance instead of allocating a new delegate each time.
        If (Me.fensavo_get_user_domain_codeOperationCompleted Is Nothing) Then
            Me.fensavo_get_user_domain_codeOperationCompleted = AddressOf Me.Onfensavo_get_user_domain_codeOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the callback, and with it
        ' the Completed event, runs on the thread that started the call, for example a forms UI
        ' thread. userState comes back in the event args, and a non-null userState equal to one of
        ' a call still pending is rejected.
        Me.InvokeAsync("fensavo_get_user_domain_code", New Object() {company_id}, Me.fensavo_get_user_domain_codeOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_user_domain_codeOperationCompleted(ByVal arg As Object)
        ' fensavo_get_user_domain_codeCompletedEvent is the delegate field VB creates for the
        ' fensavo_get_user_domain_codeCompleted event. It is Nothing while no handler is attached,
        ' and in that case the outcome, including any error, is dropped.
        If (Not (Me.fensavo_get_user_domain_codeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure arrives in Error instead of being thrown, so a handler must check Error
            ' and Cancelled before it relies on the result.
            RaiseEvent fensavo_get_user_domain_codeCompleted(Me, New fensavo_get_user_domain_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding as the other operations. The two parameters become company_id and company_key
    ''' elements, in that order, inside the wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_server_admin_refresh_all_views", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_server_admin_refresh_all_views(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Array positions match the declared parameters. A call with ("C1", "K1") builds {"C1",
        ' "K1"}, and swapping the two elements would send the key value under the company_id
        ' element.
        Dim results() As Object = Me.Invoke("fensavo_server_admin_refresh_all_views", New Object() {company_id, company_key})
        ' The DataSet is rebuilt on the client from the XML response, so edits to it stay local. A
        ' Nothing result passes through the cast unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The argument array is built here at call time. Changing the two strings after Begin returns
    ''' does not affect the request.
    ''' </summary>
    Public Function Beginfensavo_server_admin_refresh_all_views(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_server_admin_refresh_all_views", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_server_admin_refresh_all_views(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the request started by Beginfensavo_server_admin_refresh_all_views finishes
        ' and rethrows its failure. The cast follows the same rule as the blocking version.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_server_admin_refresh_all_viewsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with a Nothing userState, so callers that need to tell overlapping refresh
        ' calls apart should use the three-argument overload.
        Me.fensavo_server_admin_refresh_all_viewsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Same pattern as the other async overloads: the delegate is cached once, and completion is
    ''' raised through fensavo_server_admin_refresh_all_viewsCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_server_admin_refresh_all_viewsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_server_admin_refresh_all_viewsOperationCompleted Is Nothing) Then
            Me.fensavo_server_admin_refresh_all_viewsOperationCompleted = AddressOf Me.Onfensavo_server_admin_refresh_all_viewsOperationCompleted
        End If
        ' Builds a new argument array for each call, so overlapping Async calls do not share
        ' parameter values; only the cached delegate is shared.
        Me.InvokeAsync("fensavo_server_admin_refresh_all_views", New Object() {company_id, company_key}, Me.fensavo_server_admin_refresh_all_viewsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_server_admin_refresh_all_viewsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_server_admin_refresh_all_viewsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_server_admin_refresh_all_viewsCompleted(Me, New fensavo_server_admin_refresh_all_viewsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Four string parameters map by name to company_id, company_key, user and org_code elements.
    ''' The response element carries a single Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/IFS_user_is_allowed_to_sign_in", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IFS_user_is_allowed_to_sign_in(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal org_code As String) As Boolean
        ' For ("C", "K", "u", "o") the array is {"C", "K", "u", "o"}. Order matters because the
        ' base class pairs elements with the declared parameters by position.
        Dim results() As Object = Me.Invoke("IFS_user_is_allowed_to_sign_in", New Object() {company_id, company_key, user, org_code})
        ' If the decoded value is Nothing, CType converts it to False instead of throwing. A
        ' missing value therefore reads the same as a denial, while server faults still arrive as
        ' exceptions.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Returns at once. The Boolean is only available through EndIFS_user_is_allowed_to_sign_in,
    ''' called from callback or after waiting on the returned IAsyncResult.
    ''' </summary>
    Public Function BeginIFS_user_is_allowed_to_sign_in(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal org_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("IFS_user_is_allowed_to_sign_in", New Object() {company_id, company_key, user, org_code}, callback, asyncState)
    End Function

    Public Function EndIFS_user_is_allowed_to_sign_in(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Any SOAP fault or transport error from the request is rethrown here rather than from the
        ' Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Convenience overload that forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub IFS_user_is_allowed_to_sign_inAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal org_code As String)
        Me.IFS_user_is_allowed_to_sign_inAsync(company_id, company_key, user, org_code, Nothing)
    End Sub

    Public Overloads Sub IFS_user_is_allowed_to_sign_inAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal org_code As String, ByVal userState As Object)
        ' Checked on each call, so the delegate is assigned only once per Service1 instance.
        If (Me.IFS_user_is_allowed_to_sign_inOperationCompleted Is Nothing) Then
            Me.IFS_user_is_allowed_to_sign_inOperationCompleted = AddressOf Me.OnIFS_user_is_allowed_to_sign_inOperationCompleted
        End If
        ' Completion reaches IFS_user_is_allowed_to_sign_inCompleted through the callback below.
        ' Attach handlers before this line runs, or the outcome of a fast call can be missed.
        Me.InvokeAsync("IFS_user_is_allowed_to_sign_in", New Object() {company_id, company_key, user, org_code}, Me.IFS_user_is_allowed_to_sign_inOperationCompleted, userState)
    End Sub

    Private Sub OnIFS_user_is_allowed_to_sign_inOperationCompleted(ByVal arg As Object)
        ' Without a handler the result is discarded, including an Error, so a failed check would
        ' go unnoticed.
        If (Not (Me.IFS_user_is_allowed_to_sign_inCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IFS_user_is_allowed_to_sign_inCompleted(Me, New IFS_user_is_allowed_to_sign_inCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only machine_id, with no company_key, so this operation's message carries a single
    ''' parameter element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/test_zallevio_M3_call", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function test_zallevio_M3_call(ByVal machine_id As String) As System.Data.DataSet
        ' Sent as a one-element array. The machine_id value is not checked on the client.
        Dim results() As Object = Me.Invoke("test_zallevio_M3_call", New Object() {machine_id})
        ' Nothing from the server stays Nothing after the cast, so callers must test before
        ' reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Begintest_zallevio_M3_call(ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("test_zallevio_M3_call", New Object() {machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from Begintest_zallevio_M3_call, and it rethrows any failure
    ''' of that request.
    ''' </summary>
    Public Function Endtest_zallevio_M3_call(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub test_zallevio_M3_callAsync(ByVal machine_id As String)
        Me.test_zallevio_M3_callAsync(machine_id, Nothing)
    End Sub

    Public Overloads Sub test_zallevio_M3_callAsync(ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is cached per Service1 instance, so repeated Async calls on one instance
        ' reuse it.
        If (Me.test_zallevio_M3_callOperationCompleted Is Nothing) Then
            Me.test_zallevio_M3_callOperationCompleted = AddressOf Me.Ontest_zallevio_M3_callOperationCompleted
        End If
        Me.InvokeAsync("test_zallevio_M3_call", New Object() {machine_id}, Me.test_zallevio_M3_callOperationCompleted, userState)
    End Sub

    Private Sub Ontest_zallevio_M3_callOperationCompleted(ByVal arg As Object)
        If (Not (Me.test_zallevio_M3_callCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent test_zallevio_M3_callCompleted(Me, New test_zallevio_M3_callCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' JSON_OPWO_row goes over as a plain string element. The proxy neither parses nor checks the
    ''' JSON, so its shape is agreed with the server only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/update_or_create_OPWO_row", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function update_or_create_OPWO_row(ByVal company_id As String, ByVal company_key As String, ByVal JSON_OPWO_row As String) As Boolean
        ' Three arguments in declared order: company_id, company_key, then the JSON text.
        Dim results() As Object = Me.Invoke("update_or_create_OPWO_row", New Object() {company_id, company_key, JSON_OPWO_row})
        ' A Nothing result converts to False, indistinguishable here from a server-reported False.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginupdate_or_create_OPWO_row(ByVal company_id As String, ByVal company_key As String, ByVal JSON_OPWO_row As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is not sent to the server. It only rides along in the IAsyncResult for the
        ' caller's callback.
        Return Me.BeginInvoke("update_or_create_OPWO_row", New Object() {company_id, company_key, JSON_OPWO_row}, callback, asyncState)
    End Function

    Public Function Endupdate_or_create_OPWO_row(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean rule as the blocking form: Nothing becomes False.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub update_or_create_OPWO_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal JSON_OPWO_row As String)
        Me.update_or_create_OPWO_rowAsync(company_id, company_key, JSON_OPWO_row, Nothing)
    End Sub

    Public Overloads Sub update_or_create_OPWO_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal JSON_OPWO_row As String, ByVal userState As Object)
        If (Me.update_or_create_OPWO_rowOperationCompleted Is Nothing) Then
            Me.update_or_create_OPWO_rowOperationCompleted = AddressOf Me.Onupdate_or_create_OPWO_rowOperationCompleted
        End If
        ' Overlapping calls with distinct non-null userState values can each be told apart in the
        ' Completed handler through UserState.
        Me.InvokeAsync("update_or_create_OPWO_row", New Object() {company_id, company_key, JSON_OPWO_row}, Me.update_or_create_OPWO_rowOperationCompleted, userState)
    End Sub

    Private Sub Onupdate_or_create_OPWO_rowOperationCompleted(ByVal arg As Object)
        If (Not (Me.update_or_create_OPWO_rowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent update_or_create_OPWO_rowCompleted(Me, New update_or_create_OPWO_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' record_no and printer are sent as strings after company_id and company_key. Any numeric
    ''' meaning of record_no is up to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/generate_SF90_Bartender_file", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function generate_SF90_Bartender_file(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal printer As String) As Boolean
        ' The four values map by position to the four declared parameters.
        Dim results() As Object = Me.Invoke("generate_SF90_Bartender_file", New Object() {company_id, company_key, record_no, printer})
        ' True or False comes from the server's response; a Nothing value converts to False.
        Return CType(results(0),Boolean)
    End Function

    Public Function Begingenerate_SF90_Bartender_file(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal printer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("generate_SF90_Bartender_file", New Object() {company_id, company_key, record_no, printer}, callback, asyncState)
    End Function

    Public Function Endgenerate_SF90_Bartender_file(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast is the same as in the blocking call; errors of the request are rethrown by
        ' EndInvoke first.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub generate_SF90_Bartender_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal printer As String)
        Me.generate_SF90_Bartender_fileAsync(company_id, company_key, record_no, printer, Nothing)
    End Sub

    Public Overloads Sub generate_SF90_Bartender_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal printer As String, ByVal userState As Object)
        If (Me.generate_SF90_Bartender_fileOperationCompleted Is Nothing) Then
            Me.generate_SF90_Bartender_fileOperationCompleted = AddressOf Me.Ongenerate_SF90_Bartender_fileOperationCompleted
        End If
        ' The array is built per call, and completion is raised through
        ' generate_SF90_Bartender_fileCompleted on the caller's context.
        Me.InvokeAsync("generate_SF90_Bartender_file", New Object() {company_id, company_key, record_no, printer}, Me.generate_SF90_Bartender_fileOperationCompleted, userState)
    End Sub

    Private Sub Ongenerate_SF90_Bartender_fileOperationCompleted(ByVal arg As Object)
        If (Not (Me.generate_SF90_Bartender_fileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent generate_SF90_Bartender_fileCompleted(Me, New generate_SF90_Bartender_fileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same two-parameter shape as the refresh operation, but with its own action URI and wrapper
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/dummy", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dummy(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The method name string selects this proxy method and its SOAP binding; it must match the
        ' function name.
        Dim results() As Object = Me.Invoke("dummy", New Object() {company_id, company_key})
        ' The returned DataSet may be Nothing; the cast does not throw in that case.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Begindummy(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("dummy", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Enddummy(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub dummyAsync(ByVal company_id As String, ByVal company_key As String)
        Me.dummyAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub dummyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.dummyOperationCompleted Is Nothing) Then
            Me.dummyOperationCompleted = AddressOf Me.OndummyOperationCompleted
        End If
        ' Uses the cached dummyOperationCompleted delegate, so completion is raised through
        ' dummyCompleted.
        Me.InvokeAsync("dummy", New Object() {company_id, company_key}, Me.dummyOperationCompleted, userState)
    End Sub

    Private Sub OndummyOperationCompleted(ByVal arg As Object)
        If (Not (Me.dummyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dummyCompleted(Me, New dummyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes company_id, company_key and wo. The Boolean response is the server's own report of the
    ''' outcome.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_Rennenor_delete_planned_order_and_materials", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Rennenor_delete_planned_order_and_materials(ByVal company_id As String, ByVal company_key As String, ByVal wo As String) As Boolean
        ' For ("C", "K", "W1") the array is {"C", "K", "W1"}, sent as three elements in that
        ' order.
        Dim results() As Object = Me.Invoke("fensavo_Rennenor_delete_planned_order_and_materials", New Object() {company_id, company_key, wo})
        ' Nothing converts to False, so a False result may mean either a missing value or a
        ' server-reported False.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_Rennenor_delete_planned_order_and_materials(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_Rennenor_delete_planned_order_and_materials", New Object() {company_id, company_key, wo}, callback, asyncState)
    End Function

    Public Function Endfensavo_Rennenor_delete_planned_order_and_materials(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_Rennenor_delete_planned_order_and_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String)
        Me.fensavo_Rennenor_delete_planned_order_and_materialsAsync(company_id, company_key, wo, Nothing)
    End Sub

    Public Overloads Sub fensavo_Rennenor_delete_planned_order_and_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal userState As Object)
        If (Me.fensavo_Rennenor_delete_planned_order_and_materialsOperationCompleted Is Nothing) Then
            Me.fensavo_Rennenor_delete_planned_order_and_materialsOperationCompleted = AddressOf Me.Onfensavo_Rennenor_delete_planned_order_and_materialsOperationCompleted
        End If
        ' Runs asynchronously. A caller must not assume the server-side change has happened until
        ' fensavo_Rennenor_delete_planned_order_and_materialsCompleted reports no Error.
        Me.InvokeAsync("fensavo_Rennenor_delete_planned_order_and_materials", New Object() {company_id, company_key, wo}, Me.fensavo_Rennenor_delete_planned_order_and_materialsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_Rennenor_delete_planned_order_and_materialsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_Rennenor_delete_planned_order_and_materialsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_Rennenor_delete_planned_order_and_materialsCompleted(Me, New fensavo_Rennenor_delete_planned_order_and_materialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Four string parameters, including tblName and pwd, are sent as ordinary elements in the SOAP
    ''' body alongside the company values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_table", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_table(ByVal company_id As String, ByVal company_key As String, ByVal tblName As String, ByVal pwd As String) As System.Data.DataSet
        ' The table name and pwd travel as given; the proxy applies no checks or escaping beyond
        ' XML serialization.
        Dim results() As Object = Me.Invoke("fensavo_get_table", New Object() {company_id, company_key, tblName, pwd})
        ' The DataSet is rebuilt from the response on the client; Nothing passes through
        ' unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_table(ByVal company_id As String, ByVal company_key As String, ByVal tblName As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_table", New Object() {company_id, company_key, tblName, pwd}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_table(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_tableAsync(ByVal company_id As String, ByVal company_key As String, ByVal tblName As String, ByVal pwd As String)
        Me.fensavo_get_tableAsync(company_id, company_key, tblName, pwd, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_tableAsync(ByVal company_id As String, ByVal company_key As String, ByVal tblName As String, ByVal pwd As String, ByVal userState As Object)
        If (Me.fensavo_get_tableOperationCompleted Is Nothing) Then
            Me.fensavo_get_tableOperationCompleted = AddressOf Me.Onfensavo_get_tableOperationCompleted
        End If
        ' Four arguments in declared order, with the cached delegate routing completion to
        ' fensavo_get_tableCompleted.
        Me.InvokeAsync("fensavo_get_table", New Object() {company_id, company_key, tblName, pwd}, Me.fensavo_get_tableOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_tableOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_tableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_tableCompleted(Me, New fensavo_get_tableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes company_id, company_key and wo, like the other wo-based operation, but binds to a
    ''' separate action URI.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_delete_OPWO_and_OPWOM_by_wo", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_OPWO_and_OPWOM_by_wo(ByVal company_id As String, ByVal company_key As String, ByVal wo As String) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_delete_OPWO_and_OPWOM_by_wo", New Object() {company_id, company_key, wo})
        ' The cast to Boolean turns a Nothing value into False rather than throwing.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_delete_OPWO_and_OPWOM_by_wo(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_OPWO_and_OPWOM_by_wo", New Object() {company_id, company_key, wo}, callback, asyncState)
    End Function

    Public Function Endfensavo_delete_OPWO_and_OPWOM_by_wo(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_delete_OPWO_and_OPWOM_by_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String)
        Me.fensavo_delete_OPWO_and_OPWOM_by_woAsync(company_id, company_key, wo, Nothing)
    End Sub

    Public Overloads Sub fensavo_delete_OPWO_and_OPWOM_by_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal userState As Object)
        If (Me.fensavo_delete_OPWO_and_OPWOM_by_woOperationCompleted Is Nothing) Then
            Me.fensavo_delete_OPWO_and_OPWOM_by_woOperationCompleted = AddressOf Me.Onfensavo_delete_OPWO_and_OPWOM_by_woOperationCompleted
        End If
        ' Completion is reported only through fensavo_delete_OPWO_and_OPWOM_by_woCompleted, so
        ' without a handler a failed call goes unnoticed.
        Me.InvokeAsync("fensavo_delete_OPWO_and_OPWOM_by_wo", New Object() {company_id, company_key, wo}, Me.fensavo_delete_OPWO_and_OPWOM_by_woOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_OPWO_and_OPWOM_by_woOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_OPWO_and_OPWOM_by_woCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_OPWO_and_OPWOM_by_woCompleted(Me, New fensavo_delete_OPWO_and_OPWOM_by_woCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two parameters, company_id and company_key; the response carries a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_unique_erp_resources", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_unique_erp_resources(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks until the server answers, so on a UI thread the interface waits for the full
        ' round trip.
        Dim results() As Object = Me.Invoke("fensavo_get_unique_erp_resources", New Object() {company_id, company_key})
        ' A Nothing DataSet from the server passes through the cast unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_unique_erp_resources(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_unique_erp_resources", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_unique_erp_resources(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_unique_erp_resourcesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_unique_erp_resourcesAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_unique_erp_resourcesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_unique_erp_resourcesOperationCompleted Is Nothing) Then
            Me.fensavo_get_unique_erp_resourcesOperationCompleted = AddressOf Me.Onfensavo_get_unique_erp_resourcesOperationCompleted
        End If
        ' Uses the same userState rules as the other Async overloads: a non-null value must not
        ' match a call still pending.
        Me.InvokeAsync("fensavo_get_unique_erp_resources", New Object() {company_id, company_key}, Me.fensavo_get_unique_erp_resourcesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_unique_erp_resourcesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_unique_erp_resourcesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged to the typed args
            ' for the handler.
            RaiseEvent fensavo_get_unique_erp_resourcesCompleted(Me, New fensavo_get_unique_erp_resourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The binding puts company_id and company_key in a wrapper element named sp_who in the request
    ''' namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/sp_who", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function sp_who(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocking call: the caller waits for the round trip, and faults or transport errors are
        ' thrown from here.
        Dim results() As Object = Me.Invoke("sp_who", New Object() {company_id, company_key})
        ' The first result element is cast to DataSet; Nothing stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

End Class
