' Adds client calls for a remote SOAP service to a class built on SoapHttpClientProtocol: conveyor
' step and run commands, mail alarms, alarm records, several login checks and translation lookups.
' Each remote operation is offered in three ways: a blocking call, a Begin/End pair, and
' event-based Async overloads backed by a private completion handler. All three ways send the same
' ordered argument array under the same operation name string and read the reply from index 0 of
' the result array. The Async path stores a callback delegate in a per-operation field the first
' time it is used and passes it to InvokeAsync. When the call finishes, that callback wraps the
' outcome in operation-specific event args and raises the matching Completed event. A Begin call
' must be paired with End on the same IAsyncResult to get the value or the error.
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
        ''' The attribute marks a document/literal wrapped operation: the request body is one
        ''' element named after the operation in the request namespace, with one child element per
        ''' parameter. The first URI is sent as the SOAP action. Invoke, BeginInvoke and InvokeAsync
        ''' find this attribute by looking up the method whose name equals their first string
        ''' argument. Renaming this method without changing those strings therefore breaks every way
        ''' of calling it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_Step_Conveyor_OUT", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_Step_Conveyor_OUT(ByVal company_id As String, ByVal company_key As String) As String
            ' Invoke blocks until the response arrives. A SOAP fault surfaces as a SoapException
            ' and a transport failure as a WebException, and neither is caught here. Element names
            ' are taken from this method's parameter names, so the array must list company_id
            ' before company_key.
            Dim results() As Object = Me.Invoke("fensavo_ex_Step_Conveyor_OUT", New Object() {company_id, company_key})
            ' Index 0 holds the operation's return value. If it is Nothing, the cast to String
            ' gives Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The callback, if one is
        ''' given, runs when the response is in, and asyncState is returned as the AsyncState of the
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_ex_Step_Conveyor_OUT(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_Step_Conveyor_OUT", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by the matching Begin call. It waits if the call is
        ''' still running and rethrows any fault or transport error from that call, so with this
        ''' pattern errors appear here and not in Begin.
        ''' </summary>
        Public Function Endfensavo_ex_Step_Conveyor_OUT(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Several calls made this way can be pending at once, but
        ''' none of them can be singled out for CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_ex_Step_Conveyor_OUTAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_ex_Step_Conveyor_OUTAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' A userState that is not Nothing must be unique among all calls pending on this proxy
        ''' instance. Reusing one that is still in flight makes InvokeAsync throw an
        ''' ArgumentException. The same object comes back in the Completed event args, so it can tag
        ''' which call finished.
        ''' </summary>
        Public Overloads Sub fensavo_ex_Step_Conveyor_OUTAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created once and kept in the field, so later calls reuse it instead
            ' of binding a new one each time.
            If (Me.fensavo_ex_Step_Conveyor_OUTOperationCompleted Is Nothing) Then
                Me.fensavo_ex_Step_Conveyor_OUTOperationCompleted = AddressOf Me.Onfensavo_ex_Step_Conveyor_OUTOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. In a UI or ASP.NET
            ' setting, the completion callback is therefore posted back to that context rather
            ' than run on an arbitrary thread.
            Me.InvokeAsync("fensavo_ex_Step_Conveyor_OUT", New Object() {company_id, company_key}, Me.fensavo_ex_Step_Conveyor_OUTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs typed as Object, because the completion delegate
        ''' passed to InvokeAsync takes a single Object argument.
        ''' </summary>
        Private Sub Onfensavo_ex_Step_Conveyor_OUTOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing delegate of the Completed event and is
            ' Nothing while no handler is attached. In that case the outcome is dropped and no
            ' event args are built.
            If (Not (Me.fensavo_ex_Step_Conveyor_OUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged next to Results, so a handler has to
                ' check them before trusting any returned value.
                RaiseEvent fensavo_ex_Step_Conveyor_OUTCompleted(Me, New fensavo_ex_Step_Conveyor_OUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-argument shape as the Step_Conveyor_OUT call but with its own action and
        ''' wrapper element. The service tells the two apart only by that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_Run_Conveyor_OUT", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_Run_Conveyor_OUT(ByVal company_id As String, ByVal company_key As String) As String
            ' If company_id and company_key were swapped in this array, each value would be sent
            ' under the other's element name with no local error, since both are strings.
            Dim results() As Object = Me.Invoke("fensavo_ex_Run_Conveyor_OUT", New Object() {company_id, company_key})
            ' The reply text is handed back as received; no parsing or checking is done on this
            ' side.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin and End are independent of the Async overloads. A call started here raises no
        ''' Completed event and must be finished with the End method below.
        ''' </summary>
        Public Function Beginfensavo_ex_Run_Conveyor_OUT(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_Run_Conveyor_OUT", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call is still running. Passing an IAsyncResult from a different
        ''' operation's Begin call would pair this End with a reply for another operation.
        ''' </summary>
        Public Function Endfensavo_ex_Run_Conveyor_OUT(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Calls the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_ex_Run_Conveyor_OUTAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_ex_Run_Conveyor_OUTAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState uniqueness rule covers every operation on this proxy instance. A pending
        ''' Step call and a Run call given the same userState would clash even though they report to
        ''' different events.
        ''' </summary>
        Public Overloads Sub fensavo_ex_Run_Conveyor_OUTAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This field belongs to the Run operation alone, so setting it up does not affect the
            ' Step operation's callback.
            If (Me.fensavo_ex_Run_Conveyor_OUTOperationCompleted Is Nothing) Then
                Me.fensavo_ex_Run_Conveyor_OUTOperationCompleted = AddressOf Me.Onfensavo_ex_Run_Conveyor_OUTOperationCompleted
            End If
            ' Any call still pending when the proxy is disposed or cancelled reports through the
            ' same completion path with Cancelled or Error set.
            Me.InvokeAsync("fensavo_ex_Run_Conveyor_OUT", New Object() {company_id, company_key}, Me.fensavo_ex_Run_Conveyor_OUTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync, so handlers attached from a UI thread can
        ''' touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_ex_Run_Conveyor_OUTOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_ex_Run_Conveyor_OUTCompletedEvent) Is Nothing) Then
                ' The cast assumes the argument came from InvokeAsync. Calling this handler with
                ' anything else would fail the CType.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_Run_Conveyor_OUTCompleted(Me, New fensavo_ex_Run_Conveyor_OUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the conveyor calls, this operation sends no company identifiers, only the message
        ''' parts the caller chooses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_send_mail_alarm", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_mail_alarm(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String) As Boolean
            ' The four strings go out in the order send_to, from, subject, body. Recipient, sender
            ' and text are all set by the caller, and nothing is checked locally.
            Dim results() As Object = Me.Invoke("fensavo_send_mail_alarm", New Object() {send_to, from, subject, body})
            ' If results(0) is Nothing, the cast to Boolean gives False, which cannot be told
            ' apart from a reply of False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState come after the four message fields and are not sent to the
        ''' service.
        ''' </summary>
        Public Function Beginfensavo_send_mail_alarm(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_send_mail_alarm", New Object() {send_to, from, subject, body}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same Boolean as the blocking call, and the same Nothing-to-False rule
        ''' applies.
        ''' </summary>
        Public Function Endfensavo_send_mail_alarm(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_send_mail_alarmAsync(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String)
            Me.fensavo_send_mail_alarmAsync(send_to, from, subject, body, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller's thread returns at once, and the Boolean arrives later inside the Completed
        ''' event args.
        ''' </summary>
        Public Overloads Sub fensavo_send_mail_alarmAsync(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal userState As Object)
            If (Me.fensavo_send_mail_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_send_mail_alarmOperationCompleted = AddressOf Me.Onfensavo_send_mail_alarmOperationCompleted
            End If
            ' The four values go out in the same order as in the blocking call, since element
            ' names come from that method's parameters.
            Me.InvokeAsync("fensavo_send_mail_alarm", New Object() {send_to, from, subject, body}, Me.fensavo_send_mail_alarmOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_send_mail_alarmOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a send that fails on the remote side goes unnoticed,
            ' because its error only travels in the event args.
            If (Not (Me.fensavo_send_mail_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_send_mail_alarmCompleted(Me, New fensavo_send_mail_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike fensavo_send_mail_alarm, there is no send_to here. Only company_id and
        ''' company_key identify the target, so this call names no recipient itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_send_consumption_mail_alarm", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_consumption_mail_alarm(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String) As Boolean
            ' company_id and company_key come first, as in the conveyor calls, followed by the
            ' same from, subject, body triple as the plain mail alarm.
            Dim results() As Object = Me.Invoke("fensavo_send_consumption_mail_alarm", New Object() {company_id, company_key, from, subject, body})
            ' The reply is read as Boolean, so an empty value is reported as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin takes five message fields, then the callback and the state object, which stay on
        ''' the client.
        ''' </summary>
        Public Function Beginfensavo_send_consumption_mail_alarm(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_send_consumption_mail_alarm", New Object() {company_id, company_key, from, subject, body}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_send_consumption_mail_alarm(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any fault raised while sending is rethrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_send_consumption_mail_alarmAsync(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String)
            ' Supplies Nothing as userState for callers that do not need to match or cancel this
            ' call.
            Me.fensavo_send_consumption_mail_alarmAsync(company_id, company_key, from, subject, body, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_send_consumption_mail_alarmAsync(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal userState As Object)
            If (Me.fensavo_send_consumption_mail_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_send_consumption_mail_alarmOperationCompleted = AddressOf Me.Onfensavo_send_consumption_mail_alarmOperationCompleted
            End If
            ' InvokeAsync takes the element names from fensavo_send_consumption_mail_alarm, not
            ' from this method's parameters. The array order must follow that method's declared
            ' order.
            Me.InvokeAsync("fensavo_send_consumption_mail_alarm", New Object() {company_id, company_key, from, subject, body}, Me.fensavo_send_consumption_mail_alarmOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_send_consumption_mail_alarmOperationCompleted(ByVal arg As Object)
            ' The event args are built only when at least one handler is attached.
            If (Not (Me.fensavo_send_consumption_mail_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_send_consumption_mail_alarmCompleted(Me, New fensavo_send_consumption_mail_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes seven string fields and returns a Boolean, making it the widest
        ''' argument list in this group.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_alarm_record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_alarm_record(ByVal company_id As String, ByVal machine_id As String, ByVal send_date_time As String, ByVal send_type As String, ByVal message As String, ByVal send_to As String, ByVal alarm_type As String) As Boolean
            ' All seven fields, including send_date_time, are sent as plain strings in this order.
            ' No date formatting or checking happens here, so the text must already be in the form
            ' the service accepts.
            Dim results() As Object = Me.Invoke("fensavo_create_alarm_record", New Object() {company_id, machine_id, send_date_time, send_type, message, send_to, alarm_type})
            ' A missing value casts to False, the same as a reply saying the record was not
            ' created.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The seven record fields are followed by the callback and state, which are not part of
        ''' the request.
        ''' </summary>
        Public Function Beginfensavo_create_alarm_record(ByVal company_id As String, ByVal machine_id As String, ByVal send_date_time As String, ByVal send_type As String, ByVal message As String, ByVal send_to As String, ByVal alarm_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_alarm_record", New Object() {company_id, machine_id, send_date_time, send_type, message, send_to, alarm_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the record call finishes and rethrows its fault, if any.
        ''' </summary>
        Public Function Endfensavo_create_alarm_record(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all seven fields plus Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_alarm_recordAsync(ByVal company_id As String, ByVal machine_id As String, ByVal send_date_time As String, ByVal send_type As String, ByVal message As String, ByVal send_to As String, ByVal alarm_type As String)
            Me.fensavo_create_alarm_recordAsync(company_id, machine_id, send_date_time, send_type, message, send_to, alarm_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes after all seven fields, so a positional call that leaves out alarm_type
        ''' would shift values into the wrong parameters.
        ''' </summary>
        Public Overloads Sub fensavo_create_alarm_recordAsync(ByVal company_id As String, ByVal machine_id As String, ByVal send_date_time As String, ByVal send_type As String, ByVal message As String, ByVal send_to As String, ByVal alarm_type As String, ByVal userState As Object)
            If (Me.fensavo_create_alarm_recordOperationCompleted Is Nothing) Then
                Me.fensavo_create_alarm_recordOperationCompleted = AddressOf Me.Onfensavo_create_alarm_recordOperationCompleted
            End If
            ' Same order as the blocking call: company_id, machine_id, send_date_time, send_type,
            ' message, send_to, alarm_type.
            Me.InvokeAsync("fensavo_create_alarm_record", New Object() {company_id, machine_id, send_date_time, send_type, message, send_to, alarm_type}, Me.fensavo_create_alarm_recordOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_alarm_recordOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so a failed insert reported only
            ' through the event is lost.
            If (Not (Me.fensavo_create_alarm_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_alarm_recordCompleted(Me, New fensavo_create_alarm_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a System.Data.DataSet deserialized from the response, schema included,
        ''' rather than a plain value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_login_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_login_3_0_S(ByVal username As String, ByVal password As String, ByVal IP As String) As System.Data.DataSet
            ' username, password and IP are sent in that order as plain string elements, with
            ' nothing changed before sending.
            Dim results() As Object = Me.Invoke("fensavo_verify_login_3_0_S", New Object() {username, password, IP})
            ' If no DataSet came back, the cast gives Nothing, so callers must check for Nothing
            ' before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form carries the same three inputs, and the DataSet is only available from the
        ''' End call below.
        ''' </summary>
        Public Function Beginfensavo_verify_login_3_0_S(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_verify_login_3_0_S", New Object() {username, password, IP}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the login call, so an exception here can come from the server as
        ''' well as from the network.
        ''' </summary>
        Public Function Endfensavo_verify_login_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_verify_login_3_0_SAsync(ByVal username As String, ByVal password As String, ByVal IP As String)
            Me.fensavo_verify_login_3_0_SAsync(username, password, IP, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet arrives inside the Completed event args once the call finishes.
        ''' </summary>
        Public Overloads Sub fensavo_verify_login_3_0_SAsync(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal userState As Object)
            If (Me.fensavo_verify_login_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_verify_login_3_0_SOperationCompleted = AddressOf Me.Onfensavo_verify_login_3_0_SOperationCompleted
            End If
            Me.InvokeAsync("fensavo_verify_login_3_0_S", New Object() {username, password, IP}, Me.fensavo_verify_login_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_verify_login_3_0_SOperationCompleted(ByVal arg As Object)
            ' Handlers are checked first so that no args are allocated for a login reply nobody is
            ' waiting for.
            If (Not (Me.fensavo_verify_login_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_verify_login_3_0_SCompleted(Me, New fensavo_verify_login_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as fensavo_verify_login_3_0_S plus company_id, sent as its own element in
        ''' fourth position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_login_20_0_19", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_login_20_0_19(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String) As System.Data.DataSet
            ' company_id is fourth, after IP, unlike the alarm and conveyor calls where it comes
            ' first. Placing it elsewhere sends values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_verify_login_20_0_19", New Object() {username, password, IP, company_id})
            ' Nothing comes back as Nothing, as with the other login calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_verify_login_20_0_19(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_verify_login_20_0_19", New Object() {username, password, IP, company_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_verify_login_20_0_19(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the same kind of DataSet as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_verify_login_20_0_19Async(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String)
            ' Forwards the four inputs and Nothing as userState.
            Me.fensavo_verify_login_20_0_19Async(username, password, IP, company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_verify_login_20_0_19Async(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String, ByVal userState As Object)
            If (Me.fensavo_verify_login_20_0_19OperationCompleted Is Nothing) Then
                Me.fensavo_verify_login_20_0_19OperationCompleted = AddressOf Me.Onfensavo_verify_login_20_0_19OperationCompleted
            End If
            ' Uses its own completion field and event, separate from the three-argument login
            ' call.
            Me.InvokeAsync("fensavo_verify_login_20_0_19", New Object() {username, password, IP, company_id}, Me.fensavo_verify_login_20_0_19OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_verify_login_20_0_19OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_verify_login_20_0_19CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_verify_login_20_0_19Completed(Me, New fensavo_verify_login_20_0_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_login_22_4_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_login_22_4_0(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String, ByVal domain_user As String) As System.Data.DataSet
            ' Adds domain_user as a fifth element after company_id. The first four elements match
            ' the call that takes company_id.
            Dim results() As Object = Me.Invoke("fensavo_verify_login_22_4_0", New Object() {username, password, IP, company_id, domain_user})
            ' The reply is cast to DataSet, and a missing value becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_verify_login_22_4_0(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String, ByVal domain_user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five inputs come first, then the callback and state, which stay local.
            Return Me.BeginInvoke("fensavo_verify_login_22_4_0", New Object() {username, password, IP, company_id, domain_user}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_verify_login_22_4_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault raised by this login call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_verify_login_22_4_0Async(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String, ByVal domain_user As String)
            ' Passes Nothing as userState.
            Me.fensavo_verify_login_22_4_0Async(username, password, IP, company_id, domain_user, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_verify_login_22_4_0Async(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal company_id As String, ByVal domain_user As String, ByVal userState As Object)
            If (Me.fensavo_verify_login_22_4_0OperationCompleted Is Nothing) Then
                Me.fensavo_verify_login_22_4_0OperationCompleted = AddressOf Me.Onfensavo_verify_login_22_4_0OperationCompleted
            End If
            ' Same five-value order as the blocking call, ending with domain_user.
            Me.InvokeAsync("fensavo_verify_login_22_4_0", New Object() {username, password, IP, company_id, domain_user}, Me.fensavo_verify_login_22_4_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_verify_login_22_4_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_verify_login_22_4_0CompletedEvent) Is Nothing) Then
                ' The cast only works on the InvokeCompletedEventArgs that InvokeAsync hands to
                ' this handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_verify_login_22_4_0Completed(Me, New fensavo_verify_login_22_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_eTouch_login", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_login(ByVal username As String, ByVal password As String, ByVal IP As String) As System.Data.DataSet
            ' Takes the same three values as the verify_login_3_0_S call but posts under its own
            ' action, so the server can treat the two differently.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_login", New Object() {username, password, IP})
            ' Like the other login calls, the DataSet may be Nothing and needs a check before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_eTouch_login(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Shares the argument order of the blocking call.
            Return Me.BeginInvoke("fensavo_eTouch_login", New Object() {username, password, IP}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_eTouch_login(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the eTouch_login reply and rethrows its error, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_eTouch_loginAsync(ByVal username As String, ByVal password As String, ByVal IP As String)
            Me.fensavo_eTouch_loginAsync(username, password, IP, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_eTouch_loginAsync(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal userState As Object)
            ' The callback field is set the first time this method runs and reused afterwards.
            If (Me.fensavo_eTouch_loginOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_loginOperationCompleted = AddressOf Me.Onfensavo_eTouch_loginOperationCompleted
            End If
            ' username, password, IP, in the same order as the blocking call.
            Me.InvokeAsync("fensavo_eTouch_login", New Object() {username, password, IP}, Me.fensavo_eTouch_loginOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_eTouch_loginOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_eTouch_loginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_eTouch_loginCompleted(Me, New fensavo_eTouch_loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_language_translation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_language_translation(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String) As String()
            ' The reply is a string array built from the response's repeated elements. lang_code
            ' and app are sent as given, with no check that either is known to the service.
            Dim results() As Object = Me.Invoke("fensavo_get_language_translation", New Object() {company_id, company_key, lang_code, app})
            ' The cast gives Nothing when no array came back, so callers should test for Nothing
            ' before indexing or looping.
            Return CType(results(0),String())
        End Function
        
        Public Function Beginfensavo_get_language_translation(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values as the blocking call, followed by the local callback and state.
            Return Me.BeginInvoke("fensavo_get_language_translation", New Object() {company_id, company_key, lang_code, app}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_language_translation(ByVal asyncResult As System.IAsyncResult) As String()
            ' Returns the same string array as the blocking call, or Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub fensavo_get_language_translationAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String)
            ' Passes Nothing as userState.
            Me.fensavo_get_language_translationAsync(company_id, company_key, lang_code, app, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_language_translationAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal userState As Object)
            If (Me.fensavo_get_language_translationOperationCompleted Is Nothing) Then
                Me.fensavo_get_language_translationOperationCompleted = AddressOf Me.Onfensavo_get_language_translationOperationCompleted
            End If
            ' company_id, company_key, lang_code, app, in that order.
            Me.InvokeAsync("fensavo_get_language_translation", New Object() {company_id, company_key, lang_code, app}, Me.fensavo_get_language_translationOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_language_translationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_language_translationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_language_translationCompleted(Me, New fensavo_get_language_translationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as fensavo_get_language_translation but a distinct SOAP action. Matching
        ''' signatures do not make the two interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_language_translation_2_4_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_language_translation_2_4_H(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String) As String()
            ' Argument order matches the plain translation call, so moving a caller between the
            ' two changes only the operation name string. That string must match this method's
            ' name in all three ways of calling it.
            Dim results() As Object = Me.Invoke("fensavo_get_language_translation_2_4_H", New Object() {company_id, company_key, lang_code, app})
            ' A missing array becomes Nothing, as with the plain translation call.
            Return CType(results(0),String())
        End Function
        
        Public Function Beginfensavo_get_language_translation_2_4_H(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation string as the blocking call, which InvokeAsync also relies
            ' on below.
            Return Me.BeginInvoke("fensavo_get_language_translation_2_4_H", New Object() {company_id, company_key, lang_code, app}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_language_translation_2_4_H(ByVal asyncResult As System.IAsyncResult) As String()
            ' Blocks until the reply arrives and rethrows its fault, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub fensavo_get_language_translation_2_4_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_language_translation_2_4_HAsync(company_id, company_key, lang_code, app, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_language_translation_2_4_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal userState As Object)
            If (Me.fensavo_get_language_translation_2_4_HOperationCompleted Is Nothing) Then
                Me.fensavo_get_language_translation_2_4_HOperationCompleted = AddressOf Me.Onfensavo_get_language_translation_2_4_HOperationCompleted
            End If
            ' The element names come from the blocking method of the same name, so its parameter
            ' order governs this array.
            Me.InvokeAsync("fensavo_get_language_translation_2_4_H", New Object() {company_id, company_key, lang_code, app}, Me.fensavo_get_language_translation_2_4_HOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_language_translation_2_4_HOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_language_translation_2_4_HCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned array reaches handlers through the Completed event args, together
                ' with Error and Cancelled.
                RaiseEvent fensavo_get_language_translation_2_4_HCompleted(Me, New fensavo_get_language_translation_2_4_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
