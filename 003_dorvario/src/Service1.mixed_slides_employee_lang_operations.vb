' Exposes a group of remote SOAP operations on this client proxy class, most of them in three
' calling styles: a blocking call, a Begin/End pair, and an event-based Async call whose outcome
' arrives through a completed event. Each style packs its arguments into an object array in the
' operation's parameter order and passes it, with the operation name, to the base protocol class,
' which serializes the request and parses the reply. Element 0 of the returned array is the return
' value, cast to Boolean, String or DataSet. Event-based calls share one lazily created completion
' delegate per operation, which turns the library's generic completion data into an
' operation-specific event.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Function Beginfensavo_update_finished_date_single_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the single-machine finished-date update without blocking. The returned
        ' IAsyncResult must later be handed to the matching End method to collect the outcome. If
        ' callback is not Nothing, it runs when the call completes, and asyncState comes back
        ' through the IAsyncResult.
        Return Me.BeginInvoke("fensavo_update_finished_date_single_machine", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_update_finished_date_single_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits until the call has finished. It rethrows any transport error or SOAP
        ' fault at this point, so a failed Begin call surfaces here rather than when it was
        ' started.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' results(0) carries the operation's return value. VB's Boolean conversion turns a Nothing
        ' result into False, so an absent value reads the same as a server-side False.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_update_finished_date_single_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
        ' Passes Nothing as userState. The completed event then cannot tell this call apart from
        ' other calls that also used Nothing, and CancelAsync cannot single it out.
        Me.fensavo_update_finished_date_single_machineAsync(company_id, company_key, strMachine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_update_finished_date_single_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
        ' The completion delegate is built only on the first Async call and then cached in the
        ' field. Later calls reuse the same instance instead of allocating a new delegate each
        ' time.
        If (Me.fensavo_update_finished_date_single_machineOperationCompleted Is Nothing) Then
            Me.fensavo_update_finished_date_single_machineOperationCompleted = AddressOf Me.Onfensavo_update_finished_date_single_machineOperationCompleted
        End If
        ' InvokeAsync returns at once. The library captures the caller's synchronization context,
        ' so the completion handler, and therefore the event, runs on that context (for example a
        ' UI thread). A non-Nothing userState must differ from those of calls still pending, and
        ' it is returned in the event args.
        Me.InvokeAsync("fensavo_update_finished_date_single_machine", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_update_finished_date_single_machineOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the library's untyped completion callback to this operation's own event. arg is the
    ''' InvokeCompletedEventArgs that the base class builds when the call ends.
    ''' </summary>
    Private Sub Onfensavo_update_finished_date_single_machineOperationCompleted(ByVal arg As Object)
        ' Reads the event's hidden backing field. When nobody is subscribed, the cast and the
        ' event-args allocation are skipped and the outcome is simply dropped.
        If (Not (Me.fensavo_update_finished_date_single_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
            ' cancelled call is reported through Error or Cancelled rather than thrown, so
            ' handlers should check both before using the result.
            RaiseEvent fensavo_update_finished_date_single_machineCompleted(Me, New fensavo_update_finished_date_single_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_valid_employee_number", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_is_valid_employee_number(ByVal company_id As String, ByVal company_key As String, ByVal employee As String) As Boolean
        ' The attribute above makes the request a wrapped document/literal body: one element named
        ' after the operation, holding the three arguments as child elements in this order. Invoke
        ' locates that attribute through the name string, so the string must keep matching this
        ' method's name.
        Dim results() As Object = Me.Invoke("fensavo_is_valid_employee_number", New Object() {company_id, company_key, employee})
        ' Same Boolean conversion as in the End methods: a Nothing return value becomes False.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_is_valid_employee_number(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the arguments in the synchronous method's parameter order, because
        ' the serializer matches array positions to parameters by index. Swapping company_key and
        ' employee would send each value under the wrong element.
        Return Me.BeginInvoke("fensavo_is_valid_employee_number", New Object() {company_id, company_key, employee}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_is_valid_employee_number(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Must be called exactly once per IAsyncResult from the matching Begin call. Passing a
        ' result from a different operation would parse the reply against the wrong method's
        ' metadata.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' results(0) is the single Boolean return of the employee-number check.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_is_valid_employee_numberAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String)
        ' Delegates to the overload below with userState Nothing, so the completed event's
        ' UserState will be Nothing.
        Me.fensavo_is_valid_employee_numberAsync(company_id, company_key, employee, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_is_valid_employee_numberAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal userState As Object)
        ' Lazy initialization of the cached delegate. Two threads racing here could each build a
        ' delegate, but both point to the same handler, so either value works.
        If (Me.fensavo_is_valid_employee_numberOperationCompleted Is Nothing) Then
            Me.fensavo_is_valid_employee_numberOperationCompleted = AddressOf Me.Onfensavo_is_valid_employee_numberOperationCompleted
        End If
        ' Uses the same name string and argument order as the blocking call. The reply is
        ' delivered to the cached delegate rather than returned.
        Me.InvokeAsync("fensavo_is_valid_employee_number", New Object() {company_id, company_key, employee}, Me.fensavo_is_valid_employee_numberOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the context captured by InvokeAsync once the validity check has finished, failed or
    ''' been cancelled.
    ''' </summary>
    Private Sub Onfensavo_is_valid_employee_numberOperationCompleted(ByVal arg As Object)
        ' Without subscribers the outcome is discarded, so callers that need the answer must
        ' attach a handler before calling the Async method.
        If (Not (Me.fensavo_is_valid_employee_numberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw Results array; the Boolean is element 0 of that array.
            RaiseEvent fensavo_is_valid_employee_numberCompleted(Me, New fensavo_is_valid_employee_numberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_manual_internal_activities", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_manual_internal_activities(ByVal company_id As String, ByVal company_key As String) As DataSet
        ' Sends only the company credentials. The reply is deserialized into a DataSet whose
        ' tables and columns are defined by the server's response, not by this client.
        Dim results() As Object = Me.Invoke("fensavo_get_manual_internal_activities", New Object() {company_id, company_key})
        ' For a DataSet, CType acts as a reference cast: a Nothing return stays Nothing, so
        ' callers may get Nothing instead of an empty DataSet.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_manual_internal_activities(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-argument request. The callback and asyncState are not part of the SOAP message; they
        ' only steer completion on the client.
        Return Me.BeginInvoke("fensavo_get_manual_internal_activities", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_manual_internal_activities(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the reply for the manual internal activities query has arrived, then
        ' rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A DataSet is returned as-is, with no copy made here.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_manual_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String)
        ' userState Nothing: the completed event will carry Nothing as its UserState.
        Me.fensavo_get_manual_internal_activitiesAsync(company_id, company_key, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_manual_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate cached here is used only by this operation's Async calls; each operation
        ' keeps its own field and handler.
        If (Me.fensavo_get_manual_internal_activitiesOperationCompleted Is Nothing) Then
            Me.fensavo_get_manual_internal_activitiesOperationCompleted = AddressOf Me.Onfensavo_get_manual_internal_activitiesOperationCompleted
        End If
        ' The argument array holds only company_id and company_key, which must match the
        ' synchronous method's two parameters.
        Me.InvokeAsync("fensavo_get_manual_internal_activities", New Object() {company_id, company_key}, Me.fensavo_get_manual_internal_activitiesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the generic completion data for the manual activities query into its typed event.
    ''' </summary>
    Private Sub Onfensavo_get_manual_internal_activitiesOperationCompleted(ByVal arg As Object)
        ' The null test on the backing field avoids building event args nobody will read.
        If (Not (Me.fensavo_get_manual_internal_activitiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this result to the call that started it when several
            ' queries are pending.
            RaiseEvent fensavo_get_manual_internal_activitiesCompleted(Me, New fensavo_get_manual_internal_activitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_locations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_locations(ByVal company_id As String, ByVal company_key As String) As DataSet
        ' Blocking query for machine locations. Like the other DataSet queries, it takes only the
        ' company credentials, so the server chooses the scope of the rows.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_locations", New Object() {company_id, company_key})
        ' A reply without a DataSet yields Nothing here, not an exception.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_machine_locations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the machine-locations pair. The operation name must be identical to the
        ' one in the synchronous call so that the same SOAP metadata is used.
        Return Me.BeginInvoke("fensavo_get_machine_locations", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_machine_locations(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Any SOAP fault from the locations query is thrown here, on the thread that calls End.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the deserialized DataSet.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_locationsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with userState Nothing, which lets several such calls be pending together
        ' without unique state objects.
        Me.fensavo_get_machine_locationsAsync(company_id, company_key, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_locationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the completion delegate only if no earlier locations call has done so.
        If (Me.fensavo_get_machine_locationsOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_locationsOperationCompleted = AddressOf Me.Onfensavo_get_machine_locationsOperationCompleted
        End If
        ' The reply is delivered asynchronously to the cached delegate on the captured context.
        Me.InvokeAsync("fensavo_get_machine_locations", New Object() {company_id, company_key}, Me.fensavo_get_machine_locationsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the locations query, invoked by the base class.
    ''' </summary>
    Private Sub Onfensavo_get_machine_locationsOperationCompleted(ByVal arg As Object)
        ' Nothing to raise when the event has no handlers.
        If (Not (Me.fensavo_get_machine_locationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set and Results is not usable when the call failed; handlers should branch
            ' on Error first.
            RaiseEvent fensavo_get_machine_locationsCompleted(Me, New fensavo_get_machine_locationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_system_language", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_company_system_language(ByVal company_id As String, ByVal company_key As String) As String
        ' Returns the company's system language as a string. The format of that string is whatever
        ' the server sends; this proxy passes it through untouched.
        Dim results() As Object = Me.Invoke("fensavo_get_company_system_language", New Object() {company_id, company_key})
        ' A String cast keeps Nothing as Nothing, so an absent value comes back as Nothing rather
        ' than an empty string.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_company_system_language(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the language query. The returned IAsyncResult ties the later End call to this
        ' request.
        Return Me.BeginInvoke("fensavo_get_company_system_language", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_company_system_language(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the language reply and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same String conversion as the blocking call.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_company_system_languageAsync(ByVal company_id As String, ByVal company_key As String)
        ' Calls the four-argument overload with userState Nothing.
        Me.fensavo_get_company_system_languageAsync(company_id, company_key, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_company_system_languageAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the handler delegate on first use for the language query.
        If (Me.fensavo_get_company_system_languageOperationCompleted Is Nothing) Then
            Me.fensavo_get_company_system_languageOperationCompleted = AddressOf Me.Onfensavo_get_company_system_languageOperationCompleted
        End If
        ' Asynchronous form of the language query with identical arguments.
        Me.InvokeAsync("fensavo_get_company_system_language", New Object() {company_id, company_key}, Me.fensavo_get_company_system_languageOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed completion event for the language query.
    ''' </summary>
    Private Sub Onfensavo_get_company_system_languageOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody listens.
        If (Not (Me.fensavo_get_company_system_languageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args expose the outcome, error, cancellation flag and userState from the
            ' raw library args.
            RaiseEvent fensavo_get_company_system_languageCompleted(Me, New fensavo_get_company_system_languageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_lang_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_employee_lang_code(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String) As String
        ' Adds employee_number as a third argument after the company credentials. The order must
        ' match the server's declared parameters because the body is wrapped by position.
        Dim results() As Object = Me.Invoke("fensavo_get_employee_lang_code", New Object() {company_id, company_key, employee_number})
        ' The language code string is returned as received; Nothing is possible when the reply
        ' holds no value.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_employee_lang_code(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the employee language code lookup. The argument order is the same as in
        ' the blocking call.
        Return Me.BeginInvoke("fensavo_get_employee_lang_code", New Object() {company_id, company_key, employee_number}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_employee_lang_code(ByVal asyncResult As System.IAsyncResult) As String
        ' Completes the lookup started by the Begin call, rethrowing any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' results(0) is the language code string.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_employee_lang_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String)
        ' Uses Nothing as the userState.
        Me.fensavo_get_employee_lang_codeAsync(company_id, company_key, employee_number, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_employee_lang_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String, ByVal userState As Object)
        ' Lazily creates the shared completion delegate for the language code lookup.
        If (Me.fensavo_get_employee_lang_codeOperationCompleted Is Nothing) Then
            Me.fensavo_get_employee_lang_codeOperationCompleted = AddressOf Me.Onfensavo_get_employee_lang_codeOperationCompleted
        End If
        ' Sends the same three arguments without blocking.
        Me.InvokeAsync("fensavo_get_employee_lang_code", New Object() {company_id, company_key, employee_number}, Me.fensavo_get_employee_lang_codeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the library callback into the employee language code event.
    ''' </summary>
    Private Sub Onfensavo_get_employee_lang_codeOperationCompleted(ByVal arg As Object)
        ' Avoids the cast when no subscriber exists.
        If (Not (Me.fensavo_get_employee_lang_codeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the code inside the typed args, with Error and Cancelled alongside
            ' it.
            RaiseEvent fensavo_get_employee_lang_codeCompleted(Me, New fensavo_get_employee_lang_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_user_attention_mixed_slides", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_user_attention_mixed_slides(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As DataSet
        ' Fetches the attention mixed slides for one username within the company. The rows and
        ' columns of the resulting DataSet are defined by the server.
        Dim results() As Object = Me.Invoke("fensavo_get_user_attention_mixed_slides", New Object() {company_id, company_key, username})
        ' A Nothing reply stays Nothing.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_user_attention_mixed_slides(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the per-user slide query.
        Return Me.BeginInvoke("fensavo_get_user_attention_mixed_slides", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_user_attention_mixed_slides(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the slide query finishes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts element 0 to DataSet.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_user_attention_mixed_slidesAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        ' Passes Nothing as userState to the full overload.
        Me.fensavo_get_user_attention_mixed_slidesAsync(company_id, company_key, username, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_user_attention_mixed_slidesAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        ' Caches the completion delegate for the slide query.
        If (Me.fensavo_get_user_attention_mixed_slidesOperationCompleted Is Nothing) Then
            Me.fensavo_get_user_attention_mixed_slidesOperationCompleted = AddressOf Me.Onfensavo_get_user_attention_mixed_slidesOperationCompleted
        End If
        ' Starts the slide query on the event-based pattern.
        Me.InvokeAsync("fensavo_get_user_attention_mixed_slides", New Object() {company_id, company_key, username}, Me.fensavo_get_user_attention_mixed_slidesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion bridge for the per-user slide query.
    ''' </summary>
    Private Sub Onfensavo_get_user_attention_mixed_slidesOperationCompleted(ByVal arg As Object)
        ' Does nothing when the event has no handlers.
        If (Not (Me.fensavo_get_user_attention_mixed_slidesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet is carried inside Results and surfaces through the typed args.
            RaiseEvent fensavo_get_user_attention_mixed_slidesCompleted(Me, New fensavo_get_user_attention_mixed_slidesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_user_attention_mixed_slide", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_user_attention_mixed_slide(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal slide_id As Integer, ByVal display_name As String) As Boolean
        ' Creates a slide entry for a user. slide_id is an Integer and is serialized as a numeric
        ' element, while display_name travels as text; all five values must stay in this order.
        Dim results() As Object = Me.Invoke("fensavo_create_user_attention_mixed_slide", New Object() {company_id, company_key, username, slide_id, display_name})
        ' The Boolean outcome reported by the server, with a Nothing reply read as False.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_create_user_attention_mixed_slide(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal slide_id As Integer, ByVal display_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the slide creation, carrying the same five arguments.
        Return Me.BeginInvoke("fensavo_create_user_attention_mixed_slide", New Object() {company_id, company_key, username, slide_id, display_name}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_create_user_attention_mixed_slide(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Collects the creation outcome and rethrows failures.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts the creation result to Boolean.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_create_user_attention_mixed_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal slide_id As Integer, ByVal display_name As String)
        ' Forwards the five creation arguments with userState Nothing.
        Me.fensavo_create_user_attention_mixed_slideAsync(company_id, company_key, username, slide_id, display_name, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_create_user_attention_mixed_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal slide_id As Integer, ByVal display_name As String, ByVal userState As Object)
        ' Creation has its own cached delegate, separate from the query's.
        If (Me.fensavo_create_user_attention_mixed_slideOperationCompleted Is Nothing) Then
            Me.fensavo_create_user_attention_mixed_slideOperationCompleted = AddressOf Me.Onfensavo_create_user_attention_mixed_slideOperationCompleted
        End If
        ' Asynchronous slide creation. The server's Boolean arrives later through the completed
        ' event.
        Me.InvokeAsync("fensavo_create_user_attention_mixed_slide", New Object() {company_id, company_key, username, slide_id, display_name}, Me.fensavo_create_user_attention_mixed_slideOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Reports the end of an asynchronous slide creation.
    ''' </summary>
    Private Sub Onfensavo_create_user_attention_mixed_slideOperationCompleted(ByVal arg As Object)
        ' Unobserved creations complete silently.
        If (Not (Me.fensavo_create_user_attention_mixed_slideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers learn the Boolean outcome, or the error, from these args.
            RaiseEvent fensavo_create_user_attention_mixed_slideCompleted(Me, New fensavo_create_user_attention_mixed_slideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_user_attention_mixed_slide", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_user_attention_mixed_slide(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal display_name As String) As Boolean
        ' Removes a user's slide entry. The request identifies it by username and display_name
        ' only, with no slide_id, so the display name is the key the server receives.
        Dim results() As Object = Me.Invoke("fensavo_delete_user_attention_mixed_slide", New Object() {company_id, company_key, username, display_name})
        ' Boolean deletion outcome; a Nothing reply reads as False.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_delete_user_attention_mixed_slide(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal display_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the deletion with the same four arguments.
        Return Me.BeginInvoke("fensavo_delete_user_attention_mixed_slide", New Object() {company_id, company_key, username, display_name}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_delete_user_attention_mixed_slide(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Completes the deletion started by the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' results(0) converted to Boolean.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_delete_user_attention_mixed_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal display_name As String)
        ' Calls the full overload with userState Nothing.
        Me.fensavo_delete_user_attention_mixed_slideAsync(company_id, company_key, username, display_name, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_delete_user_attention_mixed_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal display_name As String, ByVal userState As Object)
        ' Lazily sets the deletion's completion delegate.
        If (Me.fensavo_delete_user_attention_mixed_slideOperationCompleted Is Nothing) Then
            Me.fensavo_delete_user_attention_mixed_slideOperationCompleted = AddressOf Me.Onfensavo_delete_user_attention_mixed_slideOperationCompleted
        End If
        ' Deletes without blocking; the outcome comes through the completed event.
        Me.InvokeAsync("fensavo_delete_user_attention_mixed_slide", New Object() {company_id, company_key, username, display_name}, Me.fensavo_delete_user_attention_mixed_slideOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion bridge for the asynchronous deletion.
    ''' </summary>
    Private Sub Onfensavo_delete_user_attention_mixed_slideOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached.
        If (Not (Me.fensavo_delete_user_attention_mixed_slideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean or the error reaches handlers through the typed args.
            RaiseEvent fensavo_delete_user_attention_mixed_slideCompleted(Me, New fensavo_delete_user_attention_mixed_slideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_n_top_deviations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_n_top_deviations(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String) As DataSet
        ' Sends thirteen values: credentials, the Integer top_n, then from/to pairs for machine,
        ' department, category, zone and date, all as strings. The server interprets the range
        ' bounds and date text; this proxy does no validation or formatting.
        Dim results() As Object = Me.Invoke("fensavo_get_n_top_deviations", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date})
        ' The deviation rows come back as a DataSet, or Nothing if the reply holds none.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_n_top_deviations(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with all thirteen values in the same order. A single swapped pair would
        ' silently send, for example, the zone range as the category range.
        Return Me.BeginInvoke("fensavo_get_n_top_deviations", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_n_top_deviations(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the deviation report arrives and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the report to DataSet.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_n_top_deviationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String)
        ' Forwards the thirteen values with userState Nothing.
        Me.fensavo_get_n_top_deviationsAsync(company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_n_top_deviationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
        ' The deviations query caches its own completion delegate on first use.
        If (Me.fensavo_get_n_top_deviationsOperationCompleted Is Nothing) Then
            Me.fensavo_get_n_top_deviationsOperationCompleted = AddressOf Me.Onfensavo_get_n_top_deviationsOperationCompleted
        End If
        ' Starts the deviations query asynchronously with the same argument order.
        Me.InvokeAsync("fensavo_get_n_top_deviations", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, Me.fensavo_get_n_top_deviationsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion bridge for the deviations query.
    ''' </summary>
    Private Sub Onfensavo_get_n_top_deviationsOperationCompleted(ByVal arg As Object)
        ' No allocation happens when nobody listens.
        If (Not (Me.fensavo_get_n_top_deviationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The report DataSet, error and cancellation state reach handlers here.
            RaiseEvent fensavo_get_n_top_deviationsCompleted(Me, New fensavo_get_n_top_deviationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_efficiency_production_report_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_efficiency_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String) As DataSet
        ' Takes the same thirteen-value signature as the deviations query, but calls a different
        ' operation name and therefore returns that operation's efficiency report.
        Dim results() As Object = Me.Invoke("fensavo_get_efficiency_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date})
        ' A Nothing reply remains Nothing after the DataSet cast.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_efficiency_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the efficiency report with identical argument order.
        Return Me.BeginInvoke("fensavo_get_efficiency_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_efficiency_production_report_machine(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Waits for the efficiency report and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the report DataSet.
        Return CType(results(0),DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_efficiency_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String)
        ' Passes Nothing as userState to the fourteen-parameter overload for the efficiency
        ' report.
        Me.fensavo_get_efficiency_production_report_machineAsync(company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date, Nothing)
    End Sub

End Class
