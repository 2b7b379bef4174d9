' Wraps a set of remote SOAP operations as client calls on the base protocol class, most of them
' offered in up to three styles: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based call through InvokeAsync. Each style sends its
' arguments as a positional object array whose order must match the operation's wire parameters.
' Each result is read from slot 0 of the returned array and cast to a DataSet or, for the machine
' transfer call, a Boolean. The event-based calls cache one completion delegate per operation in a
' field, and that delegate raises the operation's own Completed event. Option Strict Off allows
' implicit narrowing and late binding here, though every conversion shown is an explicit CType.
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
        ''' Convenience overload that forwards to the full overload with a Nothing userState, so
        ''' handlers of the Completed event see UserState as Nothing and cannot use it to tell
        ''' concurrent calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_export_part_info_orgAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String)
            Me.fensavo_export_part_info_orgAsync(company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the org export without blocking. The six strings go in the same order as the main
        ''' export call, and userState comes back unchanged in the Completed event's arguments so a
        ''' caller can match a reply to its request.
        ''' </summary>
        Public Overloads Sub fensavo_export_part_info_orgAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal userState As Object)
            ' The completion delegate is created only on first use and then kept in the field, so
            ' later calls reuse that one delegate instead of allocating a new one each time.
            If (Me.fensavo_export_part_info_orgOperationCompleted Is Nothing) Then
                Me.fensavo_export_part_info_orgOperationCompleted = AddressOf Me.Onfensavo_export_part_info_orgOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the cached delegate with an
            ' InvokeCompletedEventArgs. The operation name string is how the base class finds the
            ' SOAP method, so it must follow any rename.
            Me.InvokeAsync("fensavo_export_part_info_org", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no}, Me.fensavo_export_part_info_orgOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when the asynchronous org export finishes, on the synchronization context captured
        ''' when the call started, such as a UI thread. It turns the generic completion arguments
        ''' into this operation's typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_export_part_info_orgOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is test, so the event is raised only when at least one
            ' handler is attached. With no subscribers the outcome, including any error, is
            ' dropped silently.
            If (Not (Me.fensavo_export_part_info_orgCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing this callback an
                ' InvokeCompletedEventArgs; any other object would throw InvalidCastException
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' failed remote call reaches handlers through Error rather than as an exception
                ' thrown on this thread.
                RaiseEvent fensavo_export_part_info_orgCompleted(Me, New fensavo_export_part_info_orgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Document/literal, wrapped style: the request is one element named after the operation in
        ''' the request namespace, with one child element per parameter named after the VB
        ''' parameter. Renaming a parameter therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_change_password_valraro_app", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_change_password_valraro_app(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String, ByVal old_pwd As String, ByVal new_pwd As String, ByVal verified_pwd As String) As System.Data.DataSet
            ' The base class resolves this string to the proxy method of the same name and reads
            ' the SOAP action and namespaces from its attribute, so the string and the method name
            ' must change together. Slots 0 to 5 hold company_id through verified_pwd.
            Dim results() As Object = Me.Invoke("fensavo_change_password_valraro_app", New Object() {company_id, company_key, strUser, old_pwd, new_pwd, verified_pwd})
            ' The response is deserialized into a one-element array with the DataSet in slot 0. A
            ' SOAP fault makes Invoke throw before this line, so the cast runs only on a
            ' successful reply.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the IAsyncResult pattern: it returns at once, the callback (if one is
        ''' given) runs when the reply arrives, and asyncState is exposed as the result's
        ''' AsyncState.
        ''' </summary>
        Public Function Beginfensavo_change_password_valraro_app(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String, ByVal old_pwd As String, ByVal new_pwd As String, ByVal verified_pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_change_password_valraro_app", New Object() {company_id, company_key, strUser, old_pwd, new_pwd, verified_pwd}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call. EndInvoke waits if the call
        ''' has not finished and rethrows any failure from it before the cast runs.
        ''' </summary>
        Public Function Endfensavo_change_password_valraro_app(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Sends the password change without state. The outcome is reported only through the
        ''' Completed event, so a handler must be attached by the time the reply arrives.
        ''' </summary>
        Public Overloads Sub fensavo_change_password_valraro_appAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String, ByVal old_pwd As String, ByVal new_pwd As String, ByVal verified_pwd As String)
            Me.fensavo_change_password_valraro_appAsync(company_id, company_key, strUser, old_pwd, new_pwd, verified_pwd, Nothing)
        End Sub

        ''' <summary>
        ''' Uses the same argument order as the blocking password call; userState may be any object
        ''' and is returned untouched in the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_change_password_valraro_appAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String, ByVal old_pwd As String, ByVal new_pwd As String, ByVal verified_pwd As String, ByVal userState As Object)
            ' One-time lazy assignment: once the field holds the handler, this If is skipped on
            ' every later call.
            If (Me.fensavo_change_password_valraro_appOperationCompleted Is Nothing) Then
                Me.fensavo_change_password_valraro_appOperationCompleted = AddressOf Me.Onfensavo_change_password_valraro_appOperationCompleted
            End If
            ' The three password strings occupy slots 3, 4 and 5 in parameter order, with strUser
            ' in slot 2.
            Me.InvokeAsync("fensavo_change_password_valraro_app", New Object() {company_id, company_key, strUser, old_pwd, new_pwd, verified_pwd}, Me.fensavo_change_password_valraro_appOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous password change, called by the base class
        ''' through the cached delegate.
        ''' </summary>
        Private Sub Onfensavo_change_password_valraro_appOperationCompleted(ByVal arg As Object)
            ' Reads the hidden field that VB keeps behind the Completed event. It is Nothing until
            ' a handler is added with AddHandler or Handles.
            If (Not (Me.fensavo_change_password_valraro_appCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this proxy as sender, so one handler shared by several proxies
                ' can still tell which proxy finished.
                RaiseEvent fensavo_change_password_valraro_appCompleted(Me, New fensavo_change_password_valraro_appCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same six-string wire shape as the org and test variants; the SOAP action differs from
        ''' theirs only in its last path segment.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_export_part_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_export_part_info(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Slots: 0 company_id, 1 company_key, 2 strCustomer_code, 3 strEmail_adress, 4
            ' strSession_id, 5 strPart_no. Customer code comes before the email here, the reverse
            ' of the gradated prices call.
            Dim results() As Object = Me.Invoke("fensavo_export_part_info", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no})
            ' If slot 0 is Nothing, CType returns Nothing instead of throwing, so callers that
            ' read Tables need a Nothing check.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Arguments are packed in the same order as the blocking call. The callback and asyncState
        ''' are never sent to the server; they only drive local completion.
        ''' </summary>
        Public Function Beginfensavo_export_part_info(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_export_part_info", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Casts the same way as the blocking call, because EndInvoke returns the same one-element
        ''' result array that Invoke would.
        ''' </summary>
        Public Function Endfensavo_export_part_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload; the Nothing it passes on is what handlers see as UserState.
        ''' </summary>
        Public Overloads Sub fensavo_export_part_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String)
            Me.fensavo_export_part_infoAsync(company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no, Nothing)
        End Sub

        Public Overloads Sub fensavo_export_part_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal userState As Object)
            ' The cached delegate is kept per operation, so each remote method routes to its own
            ' completion handler.
            If (Me.fensavo_export_part_infoOperationCompleted Is Nothing) Then
                Me.fensavo_export_part_infoOperationCompleted = AddressOf Me.Onfensavo_export_part_infoOperationCompleted
            End If
            ' Control returns to the caller immediately, and the reply is delivered later through
            ' the cached delegate.
            Me.InvokeAsync("fensavo_export_part_info", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no}, Me.fensavo_export_part_infoOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous main export.
        ''' </summary>
        Private Sub Onfensavo_export_part_infoOperationCompleted(ByVal arg As Object)
            ' A handler attached after the call started still receives the event, as long as it is
            ' attached before this check runs.
            If (Not (Me.fensavo_export_part_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds this operation's own event arguments type from the four generic
                ' completion values.
                RaiseEvent fensavo_export_part_infoCompleted(Me, New fensavo_export_part_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Test variant with the same six parameters as the main export. The client code is
        ''' identical apart from the operation name and SOAP action, so any difference in behaviour
        ''' lies on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_export_part_info_test", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_export_part_info_test(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Arguments are packed exactly as in the main export call, with strPart_no in slot 5.
            Dim results() As Object = Me.Invoke("fensavo_export_part_info_test", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half for the test export; it sends the same six-slot array as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_export_part_info_test(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_export_part_info_test", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any failure of the test export through EndInvoke before reading slot 0.
        ''' </summary>
        Public Function Endfensavo_export_part_info_test(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload of the test export; its completion carries a Nothing UserState.
        ''' </summary>
        Public Overloads Sub fensavo_export_part_info_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String)
            Me.fensavo_export_part_info_testAsync(company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based test export. userState lets a caller tell apart several test exports that
        ''' are running at once.
        ''' </summary>
        Public Overloads Sub fensavo_export_part_info_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal userState As Object)
            ' Creates the test export's completion delegate on first use only.
            If (Me.fensavo_export_part_info_testOperationCompleted Is Nothing) Then
                Me.fensavo_export_part_info_testOperationCompleted = AddressOf Me.Onfensavo_export_part_info_testOperationCompleted
            End If
            ' Sends the same six-slot array as the blocking test export and returns without
            ' waiting.
            Me.InvokeAsync("fensavo_export_part_info_test", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no}, Me.fensavo_export_part_info_testOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous test export.
        ''' </summary>
        Private Sub Onfensavo_export_part_info_testOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached; otherwise the reply is discarded.
            If (Not (Me.fensavo_export_part_info_testCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through, so handlers must check them before trusting
                ' the result.
                RaiseEvent fensavo_export_part_info_testCompleted(Me, New fensavo_export_part_info_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only company credentials and a user name, and returns a DataSet in slot 0 like the
        ''' other query calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_reportlist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_reportlist(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Three-slot argument array: 0 company_id, 1 company_key, 2 username.
            Dim results() As Object = Me.Invoke("fensavo_get_reportlist", New Object() {company_id, company_key, username})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half for the report list; callback and asyncState stay local to this proxy.
        ''' </summary>
        Public Function Beginfensavo_get_reportlist(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_reportlist", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the report list reply if needed, then returns the DataSet from slot 0.
        ''' </summary>
        Public Function Endfensavo_get_reportlist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload; the Completed event will report a Nothing UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_reportlistAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_get_reportlistAsync(company_id, company_key, username, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based report list call; completion arrives through the cached delegate.
        ''' </summary>
        Public Overloads Sub fensavo_get_reportlistAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Lazily creates the report list completion delegate, once per proxy instance.
            If (Me.fensavo_get_reportlistOperationCompleted Is Nothing) Then
                Me.fensavo_get_reportlistOperationCompleted = AddressOf Me.Onfensavo_get_reportlistOperationCompleted
            End If
            ' Sends the three-slot array and returns immediately.
            Me.InvokeAsync("fensavo_get_reportlist", New Object() {company_id, company_key, username}, Me.fensavo_get_reportlistOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous report list.
        ''' </summary>
        Private Sub Onfensavo_get_reportlistOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_get_reportlistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four generic completion values into the report list's typed
                ' arguments.
                RaiseEvent fensavo_get_reportlistCompleted(Me, New fensavo_get_reportlistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Second report list operation with the same three parameters. It shares no code with the
        ''' first, so a change to one call's shape is not picked up by the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_reportlist_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_reportlist_2(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Slots 0 to 2 hold company_id, company_key and username, in the same order as the
            ' first report list.
            Dim results() As Object = Me.Invoke("fensavo_get_reportlist_2", New Object() {company_id, company_key, username})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the second report list, packing the same three-slot array.
        ''' </summary>
        Public Function Beginfensavo_get_reportlist_2(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_reportlist_2", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the second report list call and casts slot 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_reportlist_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload of the second report list.
        ''' </summary>
        Public Overloads Sub fensavo_get_reportlist_2Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_get_reportlist_2Async(company_id, company_key, username, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based second report list; userState is returned untouched in the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_get_reportlist_2Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Creates this operation's own cached delegate on first use.
            If (Me.fensavo_get_reportlist_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_reportlist_2OperationCompleted = AddressOf Me.Onfensavo_get_reportlist_2OperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("fensavo_get_reportlist_2", New Object() {company_id, company_key, username}, Me.fensavo_get_reportlist_2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous second report list.
        ''' </summary>
        Private Sub Onfensavo_get_reportlist_2OperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.fensavo_get_reportlist_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sends the typed arguments to handlers, with this proxy as sender.
                RaiseEvent fensavo_get_reportlist_2Completed(Me, New fensavo_get_reportlist_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Four parameters: company credentials, an email string and a session id, sent in that
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_customer_list_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_customer_list_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal strSession_id As String) As System.Data.DataSet
            ' Slots: 0 company_id, 1 company_key, 2 strEmail, 3 strSession_id.
            Dim results() As Object = Me.Invoke("fensavo_get_customer_list_Monitor", New Object() {company_id, company_key, strEmail, strSession_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the customer list call, packing the same four-slot array.
        ''' </summary>
        Public Function Beginfensavo_get_customer_list_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal strSession_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_customer_list_Monitor", New Object() {company_id, company_key, strEmail, strSession_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any failure of the customer list call, then returns the DataSet from slot 0.
        ''' </summary>
        Public Function Endfensavo_get_customer_list_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload of the customer list call.
        ''' </summary>
        Public Overloads Sub fensavo_get_customer_list_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal strSession_id As String)
            Me.fensavo_get_customer_list_MonitorAsync(company_id, company_key, strEmail, strSession_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based customer list call; userState comes back unchanged in the Completed event's
        ''' arguments.
        ''' </summary>
        Public Overloads Sub fensavo_get_customer_list_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal strSession_id As String, ByVal userState As Object)
            ' Creates the delegate on first use, after which the If is skipped.
            If (Me.fensavo_get_customer_list_MonitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_customer_list_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_customer_list_MonitorOperationCompleted
            End If
            ' Sends the four-slot array and returns at once.
            Me.InvokeAsync("fensavo_get_customer_list_Monitor", New Object() {company_id, company_key, strEmail, strSession_id}, Me.fensavo_get_customer_list_MonitorOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous customer list call.
        ''' </summary>
        Private Sub Onfensavo_get_customer_list_MonitorOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error are discarded.
            If (Not (Me.fensavo_get_customer_list_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the customer list's typed event arguments.
                RaiseEvent fensavo_get_customer_list_MonitorCompleted(Me, New fensavo_get_customer_list_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameter order here is email before customer code, unlike the export calls. In wrapped
        ''' style the element order follows the VB parameter order, so swapping these parameters
        ''' would also swap the wire elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_gradate_prices", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_gradate_prices(ByVal company_id As String, ByVal company_key As String, ByVal strEmail_adress As String, ByVal strCustomer_code As String, ByVal strSession_id As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Slots: 0 company_id, 1 company_key, 2 strEmail_adress, 3 strCustomer_code, 4
            ' strSession_id, 5 strPart_no.
            Dim results() As Object = Me.Invoke("fensavo_gradate_prices", New Object() {company_id, company_key, strEmail_adress, strCustomer_code, strSession_id, strPart_no})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half for the gradated prices call, using the same email-first slot order as the
        ''' blocking call.
        ''' </summary>
        Public Function Beginfensavo_gradate_prices(ByVal company_id As String, ByVal company_key As String, ByVal strEmail_adress As String, ByVal strCustomer_code As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_gradate_prices", New Object() {company_id, company_key, strEmail_adress, strCustomer_code, strSession_id, strPart_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the gradated prices call and casts slot 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_gradate_prices(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload of the gradated prices call, keeping the email-first order.
        ''' </summary>
        Public Overloads Sub fensavo_gradate_pricesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmail_adress As String, ByVal strCustomer_code As String, ByVal strSession_id As String, ByVal strPart_no As String)
            Me.fensavo_gradate_pricesAsync(company_id, company_key, strEmail_adress, strCustomer_code, strSession_id, strPart_no, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based gradated prices call; the six strings keep the order of the blocking call.
        ''' </summary>
        Public Overloads Sub fensavo_gradate_pricesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmail_adress As String, ByVal strCustomer_code As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal userState As Object)
            ' The gradated prices delegate is created only once per proxy instance.
            If (Me.fensavo_gradate_pricesOperationCompleted Is Nothing) Then
                Me.fensavo_gradate_pricesOperationCompleted = AddressOf Me.Onfensavo_gradate_pricesOperationCompleted
            End If
            ' Sends the email-first six-slot array and returns without waiting.
            Me.InvokeAsync("fensavo_gradate_prices", New Object() {company_id, company_key, strEmail_adress, strCustomer_code, strSession_id, strPart_no}, Me.fensavo_gradate_pricesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous gradated prices call.
        ''' </summary>
        Private Sub Onfensavo_gradate_pricesOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a subscriber is attached.
            If (Not (Me.fensavo_gradate_pricesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error, Cancelled and UserState through unchanged.
                RaiseEvent fensavo_gradate_pricesCompleted(Me, New fensavo_gradate_pricesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Besides the company credentials, the caller is identified only by the session id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_signed_in_user_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_signed_in_user_info(ByVal company_id As String, ByVal company_key As String, ByVal strSession_id As String) As System.Data.DataSet
            ' Three-slot array: 0 company_id, 1 company_key, 2 strSession_id.
            Dim results() As Object = Me.Invoke("fensavo_get_signed_in_user_info", New Object() {company_id, company_key, strSession_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half for the signed-in user lookup.
        ''' </summary>
        Public Function Beginfensavo_get_signed_in_user_info(ByVal company_id As String, ByVal company_key As String, ByVal strSession_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_signed_in_user_info", New Object() {company_id, company_key, strSession_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits if needed, rethrows any failure, then returns the DataSet in slot 0.
        ''' </summary>
        Public Function Endfensavo_get_signed_in_user_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload of the signed-in user lookup.
        ''' </summary>
        Public Overloads Sub fensavo_get_signed_in_user_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSession_id As String)
            Me.fensavo_get_signed_in_user_infoAsync(company_id, company_key, strSession_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based signed-in user lookup; userState is echoed back in the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_get_signed_in_user_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSession_id As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for this operation.
            If (Me.fensavo_get_signed_in_user_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_signed_in_user_infoOperationCompleted = AddressOf Me.Onfensavo_get_signed_in_user_infoOperationCompleted
            End If
            ' Sends the three-slot array and returns at once.
            Me.InvokeAsync("fensavo_get_signed_in_user_info", New Object() {company_id, company_key, strSession_id}, Me.fensavo_get_signed_in_user_infoOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous user lookup.
        ''' </summary>
        Private Sub Onfensavo_get_signed_in_user_infoOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached.
            If (Not (Me.fensavo_get_signed_in_user_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the user lookup's typed event arguments, with this proxy as sender.
                RaiseEvent fensavo_get_signed_in_user_infoCompleted(Me, New fensavo_get_signed_in_user_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The only operation here that returns a Boolean instead of a DataSet; it takes the
        ''' company credentials and a machine id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_force_monitor_transfer_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_force_monitor_transfer_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_force_monitor_transfer_by_machine", New Object() {company_id, company_key, machine_id})
            ' CType unboxes slot 0. Under VB conversion rules, a Nothing slot would become False
            ' rather than throw.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin half of the machine transfer call, sending the same three-slot array.
        ''' </summary>
        Public Function Beginfensavo_force_monitor_transfer_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_force_monitor_transfer_by_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' The End half also casts to Boolean, so callers using Begin/End get the same value as the
        ''' blocking call.
        ''' </summary>
        Public Function Endfensavo_force_monitor_transfer_by_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Stateless overload of the machine transfer call.
        ''' </summary>
        Public Overloads Sub fensavo_force_monitor_transfer_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_force_monitor_transfer_by_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based machine transfer call; userState comes back unchanged in the Completed
        ''' event's arguments.
        ''' </summary>
        Public Overloads Sub fensavo_force_monitor_transfer_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates this operation's completion delegate on first use.
            If (Me.fensavo_force_monitor_transfer_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_force_monitor_transfer_by_machineOperationCompleted = AddressOf Me.Onfensavo_force_monitor_transfer_by_machineOperationCompleted
            End If
            ' Slots: 0 company_id, 1 company_key, 2 machine_id.
            Me.InvokeAsync("fensavo_force_monitor_transfer_by_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_force_monitor_transfer_by_machineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous machine transfer call.
        ''' </summary>
        Private Sub Onfensavo_force_monitor_transfer_by_machineOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_force_monitor_transfer_by_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the generic Results array on; the typed arguments are built from it and
                ' the three other values.
                RaiseEvent fensavo_force_monitor_transfer_by_machineCompleted(Me, New fensavo_force_monitor_transfer_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Needs only the company credentials and sends a two-slot array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_names", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_report_names(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Slots 0 and 1 hold company_id and company_key; the DataSet comes back in slot 0 of
            ' the results.
            Dim results() As Object = Me.Invoke("fensavo_get_report_names", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the report names query.
        ''' </summary>
        Public Function Beginfensavo_get_report_names(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_report_names", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the report names query, rethrowing any failure before the cast.
        ''' </summary>
        Public Function Endfensavo_get_report_names(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Stateless overload; handlers will see a Nothing UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_report_namesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_report_namesAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based report names query; the delegate is shared by every call of this operation
        ''' on the same proxy.
        ''' </summary>
        Public Overloads Sub fensavo_get_report_namesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the delegate once and then reuses it.
            If (Me.fensavo_get_report_namesOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_namesOperationCompleted = AddressOf Me.Onfensavo_get_report_namesOperationCompleted
            End If
            ' Sends the two-slot array and returns without waiting.
            Me.InvokeAsync("fensavo_get_report_names", New Object() {company_id, company_key}, Me.fensavo_get_report_namesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the asynchronous report names query.
        ''' </summary>
        Private Sub Onfensavo_get_report_namesOperationCompleted(ByVal arg As Object)
            ' The reply is discarded if no handler is attached.
            If (Not (Me.fensavo_get_report_namesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the report names query's typed arguments from the generic completion
                ' values.
                RaiseEvent fensavo_get_report_namesCompleted(Me, New fensavo_get_report_namesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Two-parameter query that returns a DataSet; the blocking call and the Begin call send
        ''' the same two-slot array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_operation_status_update", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_check_operation_status_update(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Slots: 0 company_id, 1 company_key; a SOAP fault makes Invoke throw before the cast
            ' below.
            Dim results() As Object = Me.Invoke("fensavo_check_operation_status_update", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the status update check. It returns at once, and the reply is collected by
        ''' passing the returned IAsyncResult to the base EndInvoke and reading slot 0, as the other
        ''' End methods here do.
        ''' </summary>
        Public Function Beginfensavo_check_operation_status_update(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_operation_status_update", New Object() {company_id, company_key}, callback, asyncState)
        End Function

    End Class


End Namespace
