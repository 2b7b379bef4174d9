' Client-side SOAP proxy members that send calls to a remote web service and return its replies,
' with each call identified by a company_id and company_key pair. Most operations come in three
' calling styles over the same SoapHttpClientProtocol machinery: a blocking call through Invoke, a
' Begin/End pair over BeginInvoke and EndInvoke, and an event style through InvokeAsync. In the
' event style, an Async overload first caches a callback delegate in a per-operation field.
' InvokeAsync later calls the private On...OperationCompleted handler, which wraps the outcome in
' an operation-specific event-args object and raises the matching Completed event. A reply comes
' back as an object array whose element 0 is the return value, cast to DataSet or Boolean.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_narrow_log_tablesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on the first event-style call and kept in this field. Later
        ' calls on the same proxy instance reuse it instead of building a new callback each time.
        If (Me.fensavo_get_narrow_log_tablesOperationCompleted Is Nothing) Then
            ' The cached delegate points at the private handler below. That handler is the only
            ' place where the raw completion data is turned into the typed Completed event.
            Me.fensavo_get_narrow_log_tablesOperationCompleted = AddressOf Me.Onfensavo_get_narrow_log_tablesOperationCompleted
        End If
        ' This call queues the request and returns at once. The string must match the name of a
        ' proxy method that carries this operation's SOAP method attribute, because InvokeAsync
        ' looks up how to serialize the call by that name. userState comes back unchanged in the
        ' completion args and also identifies the call to CancelAsync.
        Me.InvokeAsync("fensavo_get_narrow_log_tables", New Object() {company_id, company_key}, Me.fensavo_get_narrow_log_tablesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync runs this handler when the queued call finishes. It runs on the synchronization
    ''' context captured at the start, such as a forms UI thread, so Completed handlers can work
    ''' with that context's objects.
    ''' </summary>
    Private Sub Onfensavo_get_narrow_log_tablesOperationCompleted(ByVal arg As Object)
        ' fensavo_get_narrow_log_tablesCompletedEvent is the event's backing delegate and is
        ' Nothing while no handler is attached. In that case the result, any error and the
        ' cancellation flag are dropped without notice.
        If (Not (Me.fensavo_get_narrow_log_tablesCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
            ' what the delegate set up above receives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation's own
            ' event-args type. A server fault or transport failure arrives here in Error rather
            ' than being thrown, so handlers have to check it before using the result.
            RaiseEvent fensavo_get_narrow_log_tablesCompleted(Me, New fensavo_get_narrow_log_tablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_performance_monitor_get_sql_load", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_performance_monitor_get_sql_load(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' This blocks the calling thread until the reply arrives. Invoke writes the two values as
        ' child elements of a wrapped, literal request element and pairs them with this method's
        ' parameters by position. A SOAP fault from the server surfaces here as a thrown
        ' exception, not as a return value.
        Dim results() As Object = Me.Invoke("fensavo_performance_monitor_get_sql_load", New Object() {company_id, company_key})
        ' With no ByRef parameters, the reply array holds only the return value at index 0. The
        ' cast to DataSet hands back whatever tables the server sent, and the cast itself checks
        ' none of their content.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_performance_monitor_get_sql_load(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the same request without blocking and returns an IAsyncResult at once.
        ' callback, if given, runs when the reply is in. The caller must then pass that
        ' IAsyncResult to Endfensavo_performance_monitor_get_sql_load to collect the DataSet or
        ' the exception.
        Return Me.BeginInvoke("fensavo_performance_monitor_get_sql_load", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_performance_monitor_get_sql_load(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the call is still running, EndInvoke waits for it, then rethrows any fault or
        ' transport error. The IAsyncResult must come from
        ' Beginfensavo_performance_monitor_get_sql_load, because a result from another operation
        ' yields that operation's reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' For example, if asyncResult came from Beginfensavo_check_escalation_level, results(0)
        ' would be a Boolean and this cast to DataSet would throw InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_performance_monitor_get_sql_loadAsync(ByVal company_id As String, ByVal company_key As String)
        ' This overload passes Nothing as the user state. The call then carries no token, so the
        ' Completed handler cannot tell it apart from other such calls and CancelAsync cannot
        ' single it out.
        Me.fensavo_performance_monitor_get_sql_loadAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_performance_monitor_get_sql_loadAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Only the first event-style call for this operation assigns the delegate; each later call
        ' finds the field already set.
        If (Me.fensavo_performance_monitor_get_sql_loadOperationCompleted Is Nothing) Then
            Me.fensavo_performance_monitor_get_sql_loadOperationCompleted = AddressOf Me.Onfensavo_performance_monitor_get_sql_loadOperationCompleted
        End If
        ' company_id goes in at index 0 and company_key at index 1. InvokeAsync pairs the array
        ' with the parameters of the proxy method named in the first argument, so the order here
        ' must follow that method's signature.
        Me.InvokeAsync("fensavo_performance_monitor_get_sql_load", New Object() {company_id, company_key}, Me.fensavo_performance_monitor_get_sql_loadOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion handler for the event-style sql_load call. It checks nothing in the
    ''' reply itself and only forwards the outcome.
    ''' </summary>
    Private Sub Onfensavo_performance_monitor_get_sql_loadOperationCompleted(ByVal arg As Object)
        ' When no handler is attached the reply is discarded. To see the DataSet, a caller must
        ' attach to the Completed event before calling the Async method.
        If (Not (Me.fensavo_performance_monitor_get_sql_loadCompletedEvent) Is Nothing) Then
            ' The general completion args are cast back from Object because the callback delegate
            ' type takes a single Object argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raised args carry the reply array as received. When Error is set or Cancelled is
            ' true, the array holds no usable DataSet, so handlers should check those two first.
            RaiseEvent fensavo_performance_monitor_get_sql_loadCompleted(Me, New fensavo_performance_monitor_get_sql_loadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_performance_monitor_get_sql_unuse"& _ 
        "d_indexes", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_performance_monitor_get_sql_unused_indexes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The operation name must stay in step with the Visual Basic method name, not the SOAP
        ' action in the attribute. That action text is split across two lines by string
        ' concatenation, and Invoke finds the method's serialization details by this name.
        Dim results() As Object = Me.Invoke("fensavo_performance_monitor_get_sql_unused_indexes", New Object() {company_id, company_key})
        ' Index 0 holds the returned DataSet. The cast does not check whether the DataSet holds
        ' any tables, so callers reading Tables(0) depend on what the server sent.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_performance_monitor_get_sql_unused_indexes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This is the non-blocking start of the unused-indexes request. Pass the returned
        ' IAsyncResult to Endfensavo_performance_monitor_get_sql_unused_indexes to finish the
        ' call.
        Return Me.BeginInvoke("fensavo_performance_monitor_get_sql_unused_indexes", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_performance_monitor_get_sql_unused_indexes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the request is still in flight, then throws any SOAP fault or network
        ' error that the Begin call deferred.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply array is indexed the same way as in the blocking form, with the DataSet at
        ' position 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_performance_monitor_get_sql_unused_indexesAsync(ByVal company_id As String, ByVal company_key As String)
        ' This forwards to the three-argument overload with Nothing as the user state.
        Me.fensavo_performance_monitor_get_sql_unused_indexesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_performance_monitor_get_sql_unused_indexesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate for this operation is cached on first use, in its own field
        ' separate from the other operations'.
        If (Me.fensavo_performance_monitor_get_sql_unused_indexesOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance's handler, so the Completed event is raised on the
            ' same proxy object that started the call.
            Me.fensavo_performance_monitor_get_sql_unused_indexesOperationCompleted = AddressOf Me.Onfensavo_performance_monitor_get_sql_unused_indexesOperationCompleted
        End If
        ' The request array holds the company pair in the same order as the blocking call, and
        ' userState is passed through unchanged for the handler and for CancelAsync.
        Me.InvokeAsync("fensavo_performance_monitor_get_sql_unused_indexes", New Object() {company_id, company_key}, Me.fensavo_performance_monitor_get_sql_unused_indexesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this handler once the unused-indexes call completes, fails or is
    ''' cancelled.
    ''' </summary>
    Private Sub Onfensavo_performance_monitor_get_sql_unused_indexesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached to
        ' fensavo_performance_monitor_get_sql_unused_indexesCompleted, nothing is raised and the
        ' outcome is lost.
        If (Not (Me.fensavo_performance_monitor_get_sql_unused_indexesCompletedEvent) Is Nothing) Then
            ' The Object argument is cast back to the general completion args before its four
            ' parts are read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the reply array, the error, the cancellation flag and the
            ' caller's userState in that order, which matches the parameter order of the
            ' event-args constructor.
            RaiseEvent fensavo_performance_monitor_get_sql_unused_indexesCompleted(Me, New fensavo_performance_monitor_get_sql_unused_indexesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_update_machine_settings_20_0_21", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_settings_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String) As Boolean
        ' All 31 values are packed by position: company_id at index 0, email_starttime at 7,
        ' sms_starttime at 8, remaining_time_order_ready at 18, and
        ' escalation_level3_message_group at 30. Many neighbouring entries share a type. Swapping
        ' two of them, such as email1 and email2 or two escalation minute counts, still compiles
        ' but sends each value under the other parameter's element name.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_settings_20_0_21", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group})
        ' The Boolean reply sits at index 0 of the result array. The server decides what True or
        ' False means, and this method passes the value on unchanged.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_machine_settings_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' email_starttime and sms_starttime are Date values, written as xs:dateTime. How the
        ' offset appears depends on each value's Kind: a Local value carries the machine's UTC
        ' offset, a Utc value ends in Z, and an Unspecified value carries none.
        Return Me.BeginInvoke("fensavo_update_machine_settings_20_0_21", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_machine_settings_20_0_21(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke returns once the settings update has finished, or rethrows the fault it
        ' produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The success flag is read from index 0 just as in the blocking form.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_settings_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String)
        ' This forwards all 31 arguments unchanged and adds Nothing as the user state.
        Me.fensavo_update_machine_settings_20_0_21Async(company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_settings_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String, ByVal userState As Object)
        ' The delegate for this update operation is cached on the first event-style call.
        If (Me.fensavo_update_machine_settings_20_0_21OperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_settings_20_0_21OperationCompleted = AddressOf Me.Onfensavo_update_machine_settings_20_0_21OperationCompleted
        End If
        ' The 31-value list is repeated in full in the blocking, Begin and Async forms. A change
        ' to the parameter list has to be made in all of them together, or the calling styles will
        ' send different requests.
        Me.InvokeAsync("fensavo_update_machine_settings_20_0_21", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group}, Me.fensavo_update_machine_settings_20_0_21OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler runs when the 20_0_21 settings update completes and turns the outcome into the
    ''' typed Completed event.
    ''' </summary>
    Private Sub Onfensavo_update_machine_settings_20_0_21OperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the Boolean result and any error from the update are
        ' dropped.
        If (Not (Me.fensavo_update_machine_settings_20_0_21CompletedEvent) Is Nothing) Then
            ' The completion data arrives as Object and is cast to the general args type before
            ' use.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the update's Boolean in the reply array together with Error and
            ' Cancelled. A failed call leaves no Boolean to read, so Error should be checked
            ' first.
            RaiseEvent fensavo_update_machine_settings_20_0_21Completed(Me, New fensavo_update_machine_settings_20_0_21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_update_machine_settings_21_9_0", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_settings_21_9_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As String, ByVal sms_starttime As String, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String) As Boolean
        ' The 31 values follow the same positional layout as
        ' fensavo_update_machine_settings_20_0_21. The only difference is that email_starttime and
        ' sms_starttime are String here, so they go out as the text the caller built rather than
        ' as a serialized xs:dateTime, and the server has to parse them.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_settings_21_9_0", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group})
        ' The reply is a Boolean at index 0, as in the other update form. Nothing in this proxy
        ' checks the format of the two start-time strings, so the caller must build text the
        ' server can parse.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_machine_settings_21_9_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As String, ByVal sms_starttime As String, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the string-based update without blocking, with the same 31-value array
        ' followed by callback and asyncState.
        Return Me.BeginInvoke("fensavo_update_machine_settings_21_9_0", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_machine_settings_21_9_0(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the update has finished, then rethrows any fault it produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Boolean reply is read from index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_settings_21_9_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As String, ByVal sms_starttime As String, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String)
        ' This forwards to the overload with a user state, passing Nothing.
        Me.fensavo_update_machine_settings_21_9_0Async(company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_settings_21_9_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As String, ByVal sms_starttime As String, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal escalation_active As Boolean, ByVal escalation_mail_on_de_escalation As Boolean, ByVal escalation_level1_minutes As Integer, ByVal escalation_level2_minutes As Integer, ByVal escalation_level3_minutes As Integer, ByVal escalation_level1_message_group As String, ByVal escalation_level2_message_group As String, ByVal escalation_level3_message_group As String, ByVal userState As Object)
        ' This field is separate from the 20_0_21 one, so each update form has its own callback
        ' delegate and its own Completed event.
        If (Me.fensavo_update_machine_settings_21_9_0OperationCompleted Is Nothing) Then
            ' The delegate points at the handler that raises
            ' fensavo_update_machine_settings_21_9_0Completed.
            Me.fensavo_update_machine_settings_21_9_0OperationCompleted = AddressOf Me.Onfensavo_update_machine_settings_21_9_0OperationCompleted
        End If
        ' The array matches the blocking call entry for entry. The start times go out as the
        ' caller's strings, not as serialized dates.
        Me.InvokeAsync("fensavo_update_machine_settings_21_9_0", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, escalation_active, escalation_mail_on_de_escalation, escalation_level1_minutes, escalation_level2_minutes, escalation_level3_minutes, escalation_level1_message_group, escalation_level2_message_group, escalation_level3_message_group}, Me.fensavo_update_machine_settings_21_9_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler runs when the 21_9_0 update completes, fails or is cancelled.
    ''' </summary>
    Private Sub Onfensavo_update_machine_settings_21_9_0OperationCompleted(ByVal arg As Object)
        ' The check skips raising when no handler is attached, and the outcome is then discarded.
        If (Not (Me.fensavo_update_machine_settings_21_9_0CompletedEvent) Is Nothing) Then
            ' The general completion args are recovered from the Object parameter.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry Results, Error, Cancelled and UserState in that order.
            RaiseEvent fensavo_update_machine_settings_21_9_0Completed(Me, New fensavo_update_machine_settings_21_9_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_check_escalation_level", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_check_escalation_level(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Only the company pair is sent, and a single Boolean comes back. No machine or level
        ' value travels in the request, so everything that decides the answer lies on the server
        ' side.
        Dim results() As Object = Me.Invoke("fensavo_check_escalation_level", New Object() {company_id, company_key})
        ' The Boolean sits at index 0 of the reply array.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_check_escalation_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the escalation check without blocking and returns an IAsyncResult for
        ' Endfensavo_check_escalation_level.
        Return Me.BeginInvoke("fensavo_check_escalation_level", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_check_escalation_level(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits for the check to finish and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast expects a Boolean at index 0. An IAsyncResult from a DataSet operation would
        ' make it throw InvalidCastException.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_escalation_levelAsync(ByVal company_id As String, ByVal company_key As String)
        ' The overload without a user state passes Nothing.
        Me.fensavo_check_escalation_levelAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_escalation_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate is stored on first use for this operation only.
        If (Me.fensavo_check_escalation_levelOperationCompleted Is Nothing) Then
            Me.fensavo_check_escalation_levelOperationCompleted = AddressOf Me.Onfensavo_check_escalation_levelOperationCompleted
        End If
        ' The company pair goes in at indexes 0 and 1, and userState is carried through for the
        ' Completed handler.
        Me.InvokeAsync("fensavo_check_escalation_level", New Object() {company_id, company_key}, Me.fensavo_check_escalation_levelOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler raises fensavo_check_escalation_levelCompleted once the check finishes.
    ''' </summary>
    Private Sub Onfensavo_check_escalation_levelOperationCompleted(ByVal arg As Object)
        ' With no attached handler the check's result and any error go unseen.
        If (Not (Me.fensavo_check_escalation_levelCompletedEvent) Is Nothing) Then
            ' The Object argument is cast to the general completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean reply travels inside Results. Error and Cancelled tell the handler
            ' whether it is there to read.
            RaiseEvent fensavo_check_escalation_levelCompleted(Me, New fensavo_check_escalation_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_send_message_to_message_group", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_send_message_to_message_group(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal subject As String, ByVal message As String) As Boolean
        ' Five strings are sent in order: company_id, company_key, group_id, subject and message.
        ' subject and message go out as element text, so the XML serializer escapes characters
        ' such as < and &, and the caller needs no extra encoding.
        Dim results() As Object = Me.Invoke("fensavo_send_message_to_message_group", New Object() {company_id, company_key, group_id, subject, message})
        ' The server's Boolean answer is read from index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_send_message_to_message_group(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal subject As String, ByVal message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same five strings go into the Begin request, followed by callback and asyncState.
        Return Me.BeginInvoke("fensavo_send_message_to_message_group", New Object() {company_id, company_key, group_id, subject, message}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_send_message_to_message_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits for the send request to finish and rethrows any fault from the server.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result at index 0 is cast to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_send_message_to_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal subject As String, ByVal message As String)
        ' This forwards the five strings with Nothing as the user state.
        Me.fensavo_send_message_to_message_groupAsync(company_id, company_key, group_id, subject, message, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_send_message_to_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal subject As String, ByVal message As String, ByVal userState As Object)
        ' The delegate is cached on the first event-style send.
        If (Me.fensavo_send_message_to_message_groupOperationCompleted Is Nothing) Then
            Me.fensavo_send_message_to_message_groupOperationCompleted = AddressOf Me.Onfensavo_send_message_to_message_groupOperationCompleted
        End If
        ' The array order must match the blocking call, or group_id, subject and message would go
        ' out under each other's element names.
        Me.InvokeAsync("fensavo_send_message_to_message_group", New Object() {company_id, company_key, group_id, subject, message}, Me.fensavo_send_message_to_message_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler raises fensavo_send_message_to_message_groupCompleted when the send request
    ''' finishes.
    ''' </summary>
    Private Sub Onfensavo_send_message_to_message_groupOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.fensavo_send_message_to_message_groupCompletedEvent) Is Nothing) Then
            ' The general completion args are cast from the Object parameter.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the Boolean in Results together with Error, Cancelled and the
            ' caller's userState.
            RaiseEvent fensavo_send_message_to_message_groupCompleted(Me, New fensavo_send_message_to_message_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/ws/Service1/fensavo_get_last_order_with_tool_on_machine", RequestNamespace:="http://www.service-host.example/ws/Service1", ResponseNamespace:="http://www.service-host.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_last_order_with_tool_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String) As System.Data.DataSet
        ' machine_id and tool_id go at indexes 2 and 3, after the company pair. The reply DataSet
        ' is returned as sent, so the server decides how a case with no matching order appears.
        Dim results() As Object = Me.Invoke("fensavo_get_last_order_with_tool_on_machine", New Object() {company_id, company_key, machine_id, tool_id})
        ' The DataSet at index 0 is cast without any check on its tables or rows.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_last_order_with_tool_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This starts the lookup without blocking. The IAsyncResult must later go to
        ' Endfensavo_get_last_order_with_tool_on_machine.
        Return Me.BeginInvoke("fensavo_get_last_order_with_tool_on_machine", New Object() {company_id, company_key, machine_id, tool_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_last_order_with_tool_on_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the lookup and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is read from index 0 of the reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_last_order_with_tool_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String)
        ' This forwards the four strings with Nothing as the user state.
        Me.fensavo_get_last_order_with_tool_on_machineAsync(company_id, company_key, machine_id, tool_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_last_order_with_tool_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal userState As Object)
        ' The completion delegate for this lookup is cached on first use.
        If (Me.fensavo_get_last_order_with_tool_on_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_last_order_with_tool_on_machineOperationCompleted = AddressOf Me.Onfensavo_get_last_order_with_tool_on_machineOperationCompleted
        End If
        ' The four values are passed in the same order as the blocking call, with userState
        ' carried through.
        Me.InvokeAsync("fensavo_get_last_order_with_tool_on_machine", New Object() {company_id, company_key, machine_id, tool_id}, Me.fensavo_get_last_order_with_tool_on_machineOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler raises fensavo_get_last_order_with_tool_on_machineCompleted when the lookup
    ''' finishes.
    ''' </summary>
    Private Sub Onfensavo_get_last_order_with_tool_on_machineOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the returned DataSet is discarded.
        If (Not (Me.fensavo_get_last_order_with_tool_on_machineCompletedEvent) Is Nothing) Then
            ' The Object argument is cast to the general completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the reply array, which holds the DataSet, along with Error,
            ' Cancelled and userState.
            RaiseEvent fensavo_get_last_order_with_tool_on_machineCompleted(Me, New fensavo_get_last_order_with_tool_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
