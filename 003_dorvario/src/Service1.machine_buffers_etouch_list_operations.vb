' Wraps operations of one remote SOAP web service as methods on the Service1 client, which
' inherits SoapHttpClientProtocol. Each call packs its arguments into an object array, sends them
' as a document/literal wrapped request, and turns element 0 of the reply into the typed result.
' Most operations come in three forms that share one wire definition: a blocking call, a Begin/End
' pair for the IAsyncResult pattern, and an event-based Async pair. The Async pair's completion
' goes through a private On...OperationCompleted handler, which raises a matching Completed event.
' The Begin, End and Async forms name the blocking method as a string, so that method and its
' attribute decide the wire format for all of them.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Runs when an event-based call to fensavo_create_cancel_records_for_p_order finishes.
    ''' InvokeAsync supplies arg as an InvokeCompletedEventArgs and posts this handler to the
    ''' synchronization context that was current when the call started, so a call started on a UI
    ''' thread completes on that thread.
    ''' </summary>
    Private Sub Onfensavo_create_cancel_records_for_p_orderOperationCompleted(ByVal arg As Object)
        ' fensavo_create_cancel_records_for_p_orderCompletedEvent is the backing field VB creates
        ' for the event. Testing it for Nothing skips the cast and the allocation of the event
        ' args when no handler is attached, and in that case the reply is simply dropped.
        If (Not (fensavo_create_cancel_records_for_p_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. The userState given
            ' to the Async call comes back here, which is how a handler tells overlapping calls
            ' apart.
            RaiseEvent fensavo_create_cancel_records_for_p_orderCompleted(Me, New fensavo_create_cancel_records_for_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The SOAPAction and the namespaces fix the wire contract. With Literal use and Wrapped style,
    ''' the body is one element named after the operation in RequestNamespace, with one child per
    ''' parameter named exactly as the parameter. Renaming a parameter such as sconnection_choice_2
    ''' therefore changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_wo_row_SF290", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_wo_row_SF290(ByVal company_id As String, ByVal machine_id As String, ByVal card_no As String, ByVal sconnection_choice_2 As String) As Boolean
        ' Invoke finds this method by its string name, reads its attribute and parameter list, and
        ' matches the array to those parameters by position, so the array must follow declaration
        ' order. The call blocks until the reply arrives, and a SOAP fault or transport error is
        ' thrown here rather than returned.
        Dim results() As Object = Me.Invoke("fensavo_update_wo_row_SF290", New Object() {company_id, machine_id, card_no, sconnection_choice_2})
        ' results holds the return value at index 0, and this operation has no out parameters
        ' after it. If results(0) is Nothing, CType(Nothing, Boolean) gives False, so an absent
        ' value reads the same as a reported failure.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Starts the same request and returns at once without waiting. callback, if not Nothing, runs
    ''' on a background thread when the reply arrives, not on the caller's thread, and asyncState is
    ''' exposed as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_update_wo_row_SF290(ByVal company_id As String, ByVal machine_id As String, ByVal card_no As String, ByVal sconnection_choice_2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_wo_row_SF290", New Object() {company_id, machine_id, card_no, sconnection_choice_2}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_wo_row_SF290(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the call has finished and rethrows any failure from it.
        ' asyncResult must be the value returned by Beginfensavo_update_wo_row_SF290 on this same
        ' instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The unpacking is the same as in the blocking call: index 0 is the Boolean return, and
        ' Nothing converts to False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' This overload passes Nothing as userState. Completed handlers then cannot tell this call
    ''' from another one running at the same time, so use the other overload when calls may overlap.
    ''' </summary>
    Public Overloads Sub fensavo_update_wo_row_SF290Async(ByVal company_id As String, ByVal machine_id As String, ByVal card_no As String, ByVal sconnection_choice_2 As String)
        Me.fensavo_update_wo_row_SF290Async(company_id, machine_id, card_no, sconnection_choice_2, Nothing)
    End Sub

    ''' <summary>
    ''' Returns immediately and later raises fensavo_update_wo_row_SF290Completed through
    ''' Onfensavo_update_wo_row_SF290OperationCompleted. userState is carried into the event args
    ''' and is also the key that CancelAsync uses to abort this particular call.
    ''' </summary>
    Public Overloads Sub fensavo_update_wo_row_SF290Async(ByVal company_id As String, ByVal machine_id As String, ByVal card_no As String, ByVal sconnection_choice_2 As String, ByVal userState As Object)
        ' The callback delegate is created on the first Async call and stored in the field. Later
        ' calls reuse it instead of building a new delegate each time.
        If (Me.fensavo_update_wo_row_SF290OperationCompleted Is Nothing) Then
            Me.fensavo_update_wo_row_SF290OperationCompleted = AddressOf Me.Onfensavo_update_wo_row_SF290OperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context and posts the completion
        ' callback to it. A handler attached on a UI thread can therefore update controls without
        ' marshalling.
        Me.InvokeAsync("fensavo_update_wo_row_SF290", New Object() {company_id, machine_id, card_no, sconnection_choice_2}, Me.fensavo_update_wo_row_SF290OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs after an event-based fensavo_update_wo_row_SF290 call completes, successfully or not.
    ''' Failures arrive in invokeArgs.Error rather than as a thrown exception.
    ''' </summary>
    Private Sub Onfensavo_update_wo_row_SF290OperationCompleted(ByVal arg As Object)
        ' With no handler attached, the Boolean outcome and any error are discarded silently.
        ' Attach to fensavo_update_wo_row_SF290Completed before calling the Async method to
        ' receive them.
        If (Not (fensavo_update_wo_row_SF290CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args get the raw Results array, with the Boolean at index 0 just as in the
            ' blocking call.
            RaiseEvent fensavo_update_wo_row_SF290Completed(Me, New fensavo_update_wo_row_SF290CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same wire conventions as the other operations in this class. The reply is a
    ''' DataSet, which the XML serializer rebuilds from the schema and data the server sends inside
    ''' the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_eTouch_machine_list_form_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_eTouch_machine_list_form_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tablename As String) As System.Data.DataSet
        ' tablename is sent as a plain string. The proxy does not check it, so an empty or Nothing
        ' value goes to the serializer as is, and the server decides what it means.
        Dim results() As Object = Me.Invoke("fensavo_get_eTouch_machine_list_form_settings", New Object() {company_id, company_key, machine_id, tablename})
        ' CType to DataSet is a reference cast, so if results(0) is Nothing this returns Nothing.
        ' Test the result before reading its Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' This is the Begin half of the IAsyncResult pattern. Match each call with one
    ''' Endfensavo_get_eTouch_machine_list_form_settings on the returned IAsyncResult, or the reply
    ''' and any failure are never read.
    ''' </summary>
    Public Function Beginfensavo_get_eTouch_machine_list_form_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tablename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_eTouch_machine_list_form_settings", New Object() {company_id, company_key, machine_id, tablename}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_eTouch_machine_list_form_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking call, a Nothing reply gives Nothing here rather than an empty
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState, so concurrent calls of this operation cannot be told
    ''' apart in the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_eTouch_machine_list_form_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tablename As String)
        Me.fensavo_get_eTouch_machine_list_form_settingsAsync(company_id, company_key, machine_id, tablename, Nothing)
    End Sub

    ''' <summary>
    ''' The event-based form of the settings read. The DataSet arrives in
    ''' fensavo_get_eTouch_machine_list_form_settingsCompleted, delivered on the context that was
    ''' current at this call.
    ''' </summary>
    Public Overloads Sub fensavo_get_eTouch_machine_list_form_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tablename As String, ByVal userState As Object)
        ' The handler delegate is created once on the first use and kept in the field for later
        ' calls.
        If (Me.fensavo_get_eTouch_machine_list_form_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_eTouch_machine_list_form_settingsOperationCompleted = AddressOf Me.Onfensavo_get_eTouch_machine_list_form_settingsOperationCompleted
        End If
        ' The argument array repeats the blocking method's order: company_id, company_key,
        ' machine_id, tablename.
        Me.InvokeAsync("fensavo_get_eTouch_machine_list_form_settings", New Object() {company_id, company_key, machine_id, tablename}, Me.fensavo_get_eTouch_machine_list_form_settingsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_eTouch_machine_list_form_settingsOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is attached, so the DataSet is dropped.
        If (Not (fensavo_get_eTouch_machine_list_form_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler should check Error and Cancelled before using the DataSet carried in
            ' Results.
            RaiseEvent fensavo_get_eTouch_machine_list_form_settingsCompleted(Me, New fensavo_get_eTouch_machine_list_form_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The seven parameters become seven child elements of the request, in this order. width and
    ''' height go as integer values, while location is a free string whose format the server sets,
    ''' not this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_write_eTouch_machine_list_form_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_write_eTouch_machine_list_form_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal width As Integer, ByVal height As Integer, ByVal location As String, ByVal tablename As String) As Boolean
        ' width and height are boxed into the Object array, and Invoke serializes them by this
        ' method's declared Integer parameter types. If this array is edited, those entries must
        ' stay Integers.
        Dim results() As Object = Me.Invoke("fensavo_write_eTouch_machine_list_form_settings", New Object() {company_id, company_key, machine_id, width, height, location, tablename})
        ' Returns the server's True or False. If results(0) is Nothing it converts to False, which
        ' looks the same as a refused write.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Non-blocking form of the settings write. The Boolean is read later through
    ''' Endfensavo_write_eTouch_machine_list_form_settings.
    ''' </summary>
    Public Function Beginfensavo_write_eTouch_machine_list_form_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal width As Integer, ByVal height As Integer, ByVal location As String, ByVal tablename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_write_eTouch_machine_list_form_settings", New Object() {company_id, company_key, machine_id, width, height, location, tablename}, callback, asyncState)
    End Function

    Public Function Endfensavo_write_eTouch_machine_list_form_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' asyncResult must be the value returned by the matching Begin call on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking write: Nothing becomes False.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_write_eTouch_machine_list_form_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal width As Integer, ByVal height As Integer, ByVal location As String, ByVal tablename As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_write_eTouch_machine_list_form_settingsAsync(company_id, company_key, machine_id, width, height, location, tablename, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once. The write's Boolean arrives in
    ''' fensavo_write_eTouch_machine_list_form_settingsCompleted, and only if a handler is attached.
    ''' </summary>
    Public Overloads Sub fensavo_write_eTouch_machine_list_form_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal width As Integer, ByVal height As Integer, ByVal location As String, ByVal tablename As String, ByVal userState As Object)
        ' The completion delegate is stored on first use and reused on every later call.
        If (Me.fensavo_write_eTouch_machine_list_form_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_write_eTouch_machine_list_form_settingsOperationCompleted = AddressOf Me.Onfensavo_write_eTouch_machine_list_form_settingsOperationCompleted
        End If
        ' The array order must match the seven parameters of the blocking method, or values end up
        ' in the wrong XML elements.
        Me.InvokeAsync("fensavo_write_eTouch_machine_list_form_settings", New Object() {company_id, company_key, machine_id, width, height, location, tablename}, Me.fensavo_write_eTouch_machine_list_form_settingsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the captured context after the write's reply, error or cancellation.
    ''' </summary>
    Private Sub Onfensavo_write_eTouch_machine_list_form_settingsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the outcome of the write is never reported.
        If (Not (fensavo_write_eTouch_machine_list_form_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through untouched for the handler to
            ' inspect.
            RaiseEvent fensavo_write_eTouch_machine_list_form_settingsCompleted(Me, New fensavo_write_eTouch_machine_list_form_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation returns one String rather than a DataSet, and takes only company and machine
    ''' arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF292_stopcode_21_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_SF292_stopcode_21_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' Blocks until the server replies and throws on any SOAP fault or transport failure.
        Dim results() As Object = Me.Invoke("fensavo_get_SF292_stopcode_21_3_0", New Object() {company_id, company_key, machine_id})
        ' CType(Nothing, String) is Nothing, so an absent return comes back as Nothing. Callers
        ' must tell that apart from an empty string.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the stop-code request without blocking. Finish it with
    ''' Endfensavo_get_SF292_stopcode_21_3_0.
    ''' </summary>
    Public Function Beginfensavo_get_SF292_stopcode_21_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_SF292_stopcode_21_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_SF292_stopcode_21_3_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Nothing stays Nothing after the String conversion.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF292_stopcode_21_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_SF292_stopcode_21_3_0Async(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' The string result is later delivered through fensavo_get_SF292_stopcode_21_3_0Completed.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF292_stopcode_21_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is created lazily once and kept for reuse.
        If (Me.fensavo_get_SF292_stopcode_21_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_SF292_stopcode_21_3_0OperationCompleted = AddressOf Me.Onfensavo_get_SF292_stopcode_21_3_0OperationCompleted
        End If
        ' Posts completion to the context captured here, so the event is raised on this caller's
        ' thread type.
        Me.InvokeAsync("fensavo_get_SF292_stopcode_21_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_SF292_stopcode_21_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_SF292_stopcode_21_3_0OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the string result is discarded.
        If (Not (fensavo_get_SF292_stopcode_21_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string sits at index 0 of the Results passed on.
            RaiseEvent fensavo_get_SF292_stopcode_21_3_0Completed(Me, New fensavo_get_SF292_stopcode_21_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation adds card_no to the company and machine arguments, and its reply is a
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf291_operationslist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sf291_operationslist(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
        ' The argument order company_id, company_key, machine_id, card_no must match the parameter
        ' list above.
        Dim results() As Object = Me.Invoke("fensavo_get_sf291_operationslist", New Object() {company_id, company_key, machine_id, card_no})
        ' Returns Nothing when the reply carries no DataSet, so guard before use.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The IAsyncResult form of the operations-list request.
    ''' </summary>
    Public Function Beginfensavo_get_sf291_operationslist(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_sf291_operationslist", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sf291_operationslist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply is unpacked the same way as in the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_sf291_operationslistAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
        Me.fensavo_get_sf291_operationslistAsync(company_id, company_key, machine_id, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet is later delivered through fensavo_get_sf291_operationslistCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_sf291_operationslistAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
        ' The delegate is assigned once and reused afterwards.
        If (Me.fensavo_get_sf291_operationslistOperationCompleted Is Nothing) Then
            Me.fensavo_get_sf291_operationslistOperationCompleted = AddressOf Me.Onfensavo_get_sf291_operationslistOperationCompleted
        End If
        ' Completion is posted back to the synchronization context captured here.
        Me.InvokeAsync("fensavo_get_sf291_operationslist", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_sf291_operationslistOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sf291_operationslistOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the DataSet and any error are dropped.
        If (Not (fensavo_get_sf291_operationslistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw Results, with the DataSet at index 0.
            RaiseEvent fensavo_get_sf291_operationslistCompleted(Me, New fensavo_get_sf291_operationslistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a log entry with caller and jalvonor as two strings, and the reply is a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ws_log_from_app", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_ws_log_from_app(ByVal company_id As String, ByVal company_key As String, ByVal caller As String, ByVal jalvonor As String) As Boolean
        ' Both strings are sent unchanged: nothing on this side trims, limits or checks their
        ' length.
        Dim results() As Object = Me.Invoke("fensavo_ws_log_from_app", New Object() {company_id, company_key, caller, jalvonor})
        ' Returns False when the server reports False or when results(0) is Nothing.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' A non-blocking log send. Pair it with Endfensavo_ws_log_from_app to learn the result.
    ''' </summary>
    Public Function Beginfensavo_ws_log_from_app(ByVal company_id As String, ByVal company_key As String, ByVal caller As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_ws_log_from_app", New Object() {company_id, company_key, caller, jalvonor}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Fails here if the log call itself failed.
    ''' </summary>
    Public Function Endfensavo_ws_log_from_app(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' With userState Nothing and no handler on fensavo_ws_log_from_appCompleted, a failed log call
    ''' is never noticed by anyone.
    ''' </summary>
    Public Overloads Sub fensavo_ws_log_from_appAsync(ByVal company_id As String, ByVal company_key As String, ByVal caller As String, ByVal jalvonor As String)
        Me.fensavo_ws_log_from_appAsync(company_id, company_key, caller, jalvonor, Nothing)
    End Sub

    Public Overloads Sub fensavo_ws_log_from_appAsync(ByVal company_id As String, ByVal company_key As String, ByVal caller As String, ByVal jalvonor As String, ByVal userState As Object)
        ' The delegate is created on the first log call and reused.
        If (Me.fensavo_ws_log_from_appOperationCompleted Is Nothing) Then
            Me.fensavo_ws_log_from_appOperationCompleted = AddressOf Me.Onfensavo_ws_log_from_appOperationCompleted
        End If
        ' Returns without waiting for the reply. Whether the message was stored is seen only
        ' through the Boolean in fensavo_ws_log_from_appCompleted.
        Me.InvokeAsync("fensavo_ws_log_from_app", New Object() {company_id, company_key, caller, jalvonor}, Me.fensavo_ws_log_from_appOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs on the captured context once the log call has finished.
    ''' </summary>
    Private Sub Onfensavo_ws_log_from_appOperationCompleted(ByVal arg As Object)
        If (Not (fensavo_ws_log_from_appCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean and any error reach the handler unchanged.
            RaiseEvent fensavo_ws_log_from_appCompleted(Me, New fensavo_ws_log_from_appCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only company_id and company_key, so the list it returns is not limited to one machine.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_WISE_machine_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_WISE_machine_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks until the list arrives and throws on a fault.
        Dim results() As Object = Me.Invoke("fensavo_get_WISE_machine_list", New Object() {company_id, company_key})
        ' A Nothing reply becomes Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin form of the machine-list request.
    ''' </summary>
    Public Function Beginfensavo_get_WISE_machine_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_WISE_machine_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_WISE_machine_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any failure of the request surfaces here when the call is ended.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_WISE_machine_listAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_WISE_machine_listAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Delivers the list through fensavo_get_WISE_machine_listCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_WISE_machine_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created lazily and stored for reuse.
        If (Me.fensavo_get_WISE_machine_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_WISE_machine_listOperationCompleted = AddressOf Me.Onfensavo_get_WISE_machine_listOperationCompleted
        End If
        ' Only two arguments travel here, matching the blocking method's two parameters.
        Me.InvokeAsync("fensavo_get_WISE_machine_list", New Object() {company_id, company_key}, Me.fensavo_get_WISE_machine_listOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_WISE_machine_listOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the list is discarded.
        If (Not (fensavo_get_WISE_machine_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args wrap the Results array, with the DataSet at index 0.
            RaiseEvent fensavo_get_WISE_machine_listCompleted(Me, New fensavo_get_WISE_machine_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' SF_no is an Integer, unlike the string identifiers, and is serialized as an integer element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf_state", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sf_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF_no As Integer) As Boolean
        ' SF_no is boxed into the array and must stay an Integer to match the declared parameter.
        Dim results() As Object = Me.Invoke("fensavo_get_sf_state", New Object() {company_id, company_key, machine_id, SF_no})
        ' Nothing converts to False, so a missing value reads as state False.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_get_sf_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the state query without blocking.
        Return Me.BeginInvoke("fensavo_get_sf_state", New Object() {company_id, company_key, machine_id, SF_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sf_state(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same Boolean unpacking as the blocking call.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_sf_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF_no As Integer)
        Me.fensavo_get_sf_stateAsync(company_id, company_key, machine_id, SF_no, Nothing)
    End Sub

    ''' <summary>
    ''' The state arrives through fensavo_get_sf_stateCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_sf_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal SF_no As Integer, ByVal userState As Object)
        ' The delegate is created once and kept.
        If (Me.fensavo_get_sf_stateOperationCompleted Is Nothing) Then
            Me.fensavo_get_sf_stateOperationCompleted = AddressOf Me.Onfensavo_get_sf_stateOperationCompleted
        End If
        ' The argument order matches the blocking method: company_id, company_key, machine_id,
        ' SF_no.
        Me.InvokeAsync("fensavo_get_sf_state", New Object() {company_id, company_key, machine_id, SF_no}, Me.fensavo_get_sf_stateOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sf_stateOperationCompleted(ByVal arg As Object)
        ' Without a handler, the state result is dropped.
        If (Not (fensavo_get_sf_stateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the Boolean at index 0 of Results, plus Error and Cancelled.
            RaiseEvent fensavo_get_sf_stateCompleted(Me, New fensavo_get_sf_stateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameters here are named strCompany_id and strCompany_key, and those names are the XML
    ''' element names sent. They must not be unified with the company_id spelling used by other
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_all_buffers", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_reset_all_buffers(ByVal strCompany_id As String, ByVal strCompany_key As String) As System.Data.DataSet
        ' Blocks until the reset reply arrives, which is a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_reset_all_buffers", New Object() {strCompany_id, strCompany_key})
        ' Returns Nothing if the reply holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the reset without blocking.
    ''' </summary>
    Public Function Beginfensavo_reset_all_buffers(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_reset_all_buffers", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_reset_all_buffers(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must receive the IAsyncResult from Beginfensavo_reset_all_buffers on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_reset_all_buffersAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
        Me.fensavo_reset_all_buffersAsync(strCompany_id, strCompany_key, Nothing)
    End Sub

    ''' <summary>
    ''' The reset runs without blocking. Its DataSet reply arrives only through
    ''' fensavo_reset_all_buffersCompleted, and only if a handler is attached.
    ''' </summary>
    Public Overloads Sub fensavo_reset_all_buffersAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
        ' The delegate is stored on the first reset call.
        If (Me.fensavo_reset_all_buffersOperationCompleted Is Nothing) Then
            Me.fensavo_reset_all_buffersOperationCompleted = AddressOf Me.Onfensavo_reset_all_buffersOperationCompleted
        End If
        ' Completion is posted to the context captured at this call.
        Me.InvokeAsync("fensavo_reset_all_buffers", New Object() {strCompany_id, strCompany_key}, Me.fensavo_reset_all_buffersOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_reset_all_buffersOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the reset's DataSet and any error are discarded.
        If (Not (fensavo_reset_all_buffersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet is at index 0 of the Results handed to the event.
            RaiseEvent fensavo_reset_all_buffersCompleted(Me, New fensavo_reset_all_buffersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' force_buffer_reset is sent as a Boolean element alongside the machine id. What it does is
    ''' decided by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_machine_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
        ' The Boolean is boxed into the array in the fourth position, matching the parameter
        ' order.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset})
        ' Returns Nothing when results(0) is Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the buffered-data request without blocking.
    ''' </summary>
    Public Function Beginfensavo_get_machine_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_buffered(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The reply is unpacked as in the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean)
        Me.fensavo_get_machine_bufferedAsync(strCompany_id, strCompany_key, strMachine_id, force_buffer_reset, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet arrives through fensavo_get_machine_bufferedCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_bufferedAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal force_buffer_reset As Boolean, ByVal userState As Object)
        ' The delegate is created lazily and reused.
        If (Me.fensavo_get_machine_bufferedOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_bufferedOperationCompleted = AddressOf Me.Onfensavo_get_machine_bufferedOperationCompleted
        End If
        ' The four arguments keep the blocking method's order.
        Me.InvokeAsync("fensavo_get_machine_buffered", New Object() {strCompany_id, strCompany_key, strMachine_id, force_buffer_reset}, Me.fensavo_get_machine_bufferedOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_bufferedOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the result is silently dropped.
        If (Not (fensavo_get_machine_bufferedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled reach the handler alongside the DataSet in Results.
            RaiseEvent fensavo_get_machine_bufferedCompleted(Me, New fensavo_get_machine_bufferedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The same wire conventions apply, with strCompany_id and strCompany_key as the element names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_machine_buffered", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_all_machine_buffered(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal force_buffer_reset As Boolean) As System.Data.DataSet
        ' Takes the same arguments as fensavo_get_machine_buffered minus the machine id, so the
        ' reply is not tied to one machine.
        Dim results() As Object = Me.Invoke("fensavo_get_all_machine_buffered", New Object() {strCompany_id, strCompany_key, force_buffer_reset})
        ' The reference cast yields Nothing when the reply holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

End Class
