' Client calls to an admin SOAP web service that cover machine-template checks, target schedules,
' history, document groups and per-user stop reasons, all sent through the inherited
' SoapHttpClientProtocol. An operation comes in up to three forms: a blocking method over Invoke,
' a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async form whose completion
' delegate raises a Completed event. Every call packs company_id and company_key first, then its
' own values, into an Object array whose order must match the attributed blocking method's
' parameters. The first element of the reply array is converted with CType to Boolean, String or
' DataSet.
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
    ''' Blocks until the request started by the matching BeginInvoke finishes, then returns its
    ''' reply. An exception raised during the call, such as a SoapException for a server fault, is
    ''' rethrown here and not in the callback.
    ''' </summary>
    Public Function Endfensavo_get_erp_resource_from_machine_id(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply arrives as an Object array whose first element is the operation's return
        ' value. CType turns a Nothing element into a Nothing String instead of failing.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so a Completed handler sees Nothing in UserState and cannot use
    ''' it to tell overlapping calls apart. Use the overload that takes userState when several
    ''' requests may be in flight at once.
    ''' </summary>
    Public Overloads Sub fensavo_get_erp_resource_from_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_erp_resource_from_machine_idAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_erp_resource_from_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The completion delegate is built on the first Async call and then kept in the field, so
        ' later calls reuse the same instance instead of allocating a new one each time.
        If (Me.fensavo_get_erp_resource_from_machine_idOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_resource_from_machine_idOperationCompleted = AddressOf Me.Onfensavo_get_erp_resource_from_machine_idOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the framework posts the delegate
        ' through the synchronization context that was current at this point, so a call started on
        ' a UI thread has its Completed event raised back on that thread.
        Me.InvokeAsync("fensavo_get_erp_resource_from_machine_id", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_erp_resource_from_machine_idOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_erp_resource_from_machine_idOperationCompleted(ByVal arg As Object)
        ' fensavo_get_erp_resource_from_machine_idCompletedEvent is the backing field VB creates
        ' for the event. It is Nothing when no handler is attached, and then the outcome of the
        ' call, including any error, is discarded.
        If (Not (Me.fensavo_get_erp_resource_from_machine_idCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this delegate an InvokeCompletedEventArgs boxed as Object, so the
            ' cast holds for calls started by the Async overloads above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call does not throw here. Its outcome travels in Error and
            ' Cancelled alongside Results, and UserState returns whatever object the caller passed
            ' to the Async overload.
            RaiseEvent fensavo_get_erp_resource_from_machine_idCompleted(Me, New fensavo_get_erp_resource_from_machine_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal, wrapped: the request body is one element named after the operation in the
    ''' request namespace, with one child per parameter named after that parameter, and the
    ''' SOAPAction header carries the first string. Renaming a parameter therefore changes the XML
    ''' that is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_check_template_machine", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_check_template_machine(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal strMachine_id As String) As Boolean
        ' Invoke looks this method up by the name string to read its attribute and parameter list,
        ' so the string must stay equal to the method name. The call blocks until the reply
        ' arrives. A SOAP fault comes back as a SoapException, and a transport failure comes back
        ' as a WebException.
        Dim results() As Object = Me.Invoke("fensavo_check_template_machine", New Object() {company_id, company_key, strType, strMachine_id})
        ' CType from Object to Boolean converts at runtime, and a Nothing element yields False. A
        ' missing value therefore looks the same as a real False answer.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_check_template_machine(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This returns at once, and the result or error is obtained only through
        ' Endfensavo_check_template_machine. callback runs when the reply arrives, and asyncState
        ' is exposed as IAsyncResult.AsyncState.
        Return Me.BeginInvoke("fensavo_check_template_machine", New Object() {company_id, company_key, strType, strMachine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pass the IAsyncResult returned by Beginfensavo_check_template_machine. This blocks if the
    ''' reply has not arrived yet and rethrows any error the call hit, then converts the result as
    ''' the blocking form does.
    ''' </summary>
    Public Function Endfensavo_check_template_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards to the five-argument overload with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_check_template_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal strMachine_id As String)
        Me.fensavo_check_template_machineAsync(company_id, company_key, strType, strMachine_id, Nothing)
    End Sub

    ''' <summary>
    ''' strType and strMachine_id go on the wire after the credentials, in that order. The array
    ''' below must follow the blocking method's signature, because the framework maps values to
    ''' parameters by position.
    ''' </summary>
    Public Overloads Sub fensavo_check_template_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal strMachine_id As String, ByVal userState As Object)
        If (Me.fensavo_check_template_machineOperationCompleted Is Nothing) Then
            Me.fensavo_check_template_machineOperationCompleted = AddressOf Me.Onfensavo_check_template_machineOperationCompleted
        End If
        ' The same delegate field serves every pending call of this operation. Calls are told
        ' apart only by the userState each one carries back.
        Me.InvokeAsync("fensavo_check_template_machine", New Object() {company_id, company_key, strType, strMachine_id}, Me.fensavo_check_template_machineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_check_template_machineOperationCompleted(ByVal arg As Object)
        ' The event field is read when the reply arrives, not when the call starts, so a handler
        ' attached in between still receives this result.
        If (Not (Me.fensavo_check_template_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_check_template_machineCompleted(Me, New fensavo_check_template_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Only the credentials are sent. The tables and columns of the returned DataSet come entirely
    ''' from the service's reply, so code that reads them depends on names the service chooses.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_target_schedules", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_target_schedules(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_target_schedules", New Object() {company_id, company_key})
        ' Changes made to the returned DataSet are never sent back by this class. Saving goes
        ' field by field through fensavo_save_target_schedules.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' callback runs on whatever thread completes the request and is not posted back to the
    ''' caller's synchronization context, unlike the Completed event of the Async form. asyncState
    ''' is exposed on the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_target_schedules(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_target_schedules", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_target_schedules(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType to DataSet is a reference conversion. A DataSet passes through unchanged, Nothing
        ' stays Nothing, and any other type throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_target_schedulesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_target_schedulesAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' userState is not sent to the service. It is held with the pending call and handed back
    ''' unchanged in the Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_target_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_target_schedulesOperationCompleted Is Nothing) Then
            Me.fensavo_get_target_schedulesOperationCompleted = AddressOf Me.Onfensavo_get_target_schedulesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_target_schedules", New Object() {company_id, company_key}, Me.fensavo_get_target_schedulesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Copies Results, Error, Cancelled and UserState from the framework args into this operation's
    ''' own event args type before raising fensavo_get_target_schedulesCompleted.
    ''' </summary>
    Private Sub Onfensavo_get_target_schedulesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_target_schedulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_target_schedulesCompleted(Me, New fensavo_get_target_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Fourteen values go out: the credentials, two Integer record numbers, a start time as a
    ''' String, an Integer minutes_forward, six descriptive strings, target_data_type and a Double
    ''' target_quantity. Because target_Start_time is a String, whatever format the caller builds is
    ''' sent as is, and nothing here parses or checks it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_save_target_schedules", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_target_schedules(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal schedule_record_link As Integer, ByVal target_Start_time As String, ByVal minutes_forward As Integer, ByVal target_type As String, ByVal production_type As String, ByVal machine As String, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal target_data_type As String, ByVal target_quantity As Double) As System.Data.DataSet
        ' Positions matter here. record_no and schedule_record_link are both Integer, and machine,
        ' department, category and zone are neighbouring Strings, so swapping any of them still
        ' compiles but sends each value under the other's element name.
        Dim results() As Object = Me.Invoke("fensavo_save_target_schedules", New Object() {company_id, company_key, record_no, schedule_record_link, target_Start_time, minutes_forward, target_type, production_type, machine, department, category, zone, target_data_type, target_quantity})
        ' The reply is a DataSet rather than a success flag, so callers learn the outcome from its
        ' contents. A Nothing reply stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The argument list must stay identical to fensavo_save_target_schedules, because BeginInvoke
    ''' maps the array onto that method's parameters by position.
    ''' </summary>
    Public Function Beginfensavo_save_target_schedules(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal schedule_record_link As Integer, ByVal target_Start_time As String, ByVal minutes_forward As Integer, ByVal target_type As String, ByVal production_type As String, ByVal machine As String, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal target_data_type As String, ByVal target_quantity As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_target_schedules", New Object() {company_id, company_key, record_no, schedule_record_link, target_Start_time, minutes_forward, target_type, production_type, machine, department, category, zone, target_data_type, target_quantity}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the same DataSet the blocking save would return, once the request begun by
    ''' Beginfensavo_save_target_schedules has completed. Any error from that request is rethrown at
    ''' this point.
    ''' </summary>
    Public Function Endfensavo_save_target_schedules(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards all fourteen values unchanged and adds Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_target_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal schedule_record_link As Integer, ByVal target_Start_time As String, ByVal minutes_forward As Integer, ByVal target_type As String, ByVal production_type As String, ByVal machine As String, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal target_data_type As String, ByVal target_quantity As Double)
        Me.fensavo_save_target_schedulesAsync(company_id, company_key, record_no, schedule_record_link, target_Start_time, minutes_forward, target_type, production_type, machine, department, category, zone, target_data_type, target_quantity, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_target_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal schedule_record_link As Integer, ByVal target_Start_time As String, ByVal minutes_forward As Integer, ByVal target_type As String, ByVal production_type As String, ByVal machine As String, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal target_data_type As String, ByVal target_quantity As Double, ByVal userState As Object)
        If (Me.fensavo_save_target_schedulesOperationCompleted Is Nothing) Then
            Me.fensavo_save_target_schedulesOperationCompleted = AddressOf Me.Onfensavo_save_target_schedulesOperationCompleted
        End If
        ' The array repeats the fourteen values in the order of the blocking method's signature.
        ' Invoke, BeginInvoke and InvokeAsync each build their own copy, so all three must be kept
        ' in step when a parameter is added or moved.
        Me.InvokeAsync("fensavo_save_target_schedules", New Object() {company_id, company_key, record_no, schedule_record_link, target_Start_time, minutes_forward, target_type, production_type, machine, department, category, zone, target_data_type, target_quantity}, Me.fensavo_save_target_schedulesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_target_schedulesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the save completes, the returned DataSet and any error
        ' are not delivered anywhere.
        If (Not (Me.fensavo_save_target_schedulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_target_schedulesCompleted(Me, New fensavo_save_target_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Only record_no follows the credentials. The Boolean reply carries the service's answer, and
    ''' CType turns a Nothing reply into False.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_target_schedules", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_target_schedules(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_delete_target_schedules", New Object() {company_id, company_key, record_no})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Sends the same three values as the blocking delete. The Boolean result is available only
    ''' through Endfensavo_delete_target_schedules.
    ''' </summary>
    Public Function Beginfensavo_delete_target_schedules(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_target_schedules", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_delete_target_schedules(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A Nothing first element converts to False, exactly as in the blocking form.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_delete_target_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_target_schedulesAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' record_no is boxed into the Object array as an Integer and serialized as an int element. The
    ''' lazily built delegate routes the reply to
    ''' Onfensavo_delete_target_schedulesOperationCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_delete_target_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_target_schedulesOperationCompleted Is Nothing) Then
            Me.fensavo_delete_target_schedulesOperationCompleted = AddressOf Me.Onfensavo_delete_target_schedulesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_target_schedules", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_target_schedulesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_target_schedulesOperationCompleted(ByVal arg As Object)
        ' The check keeps the cast and the event args allocation from running when nobody listens
        ' for fensavo_delete_target_schedulesCompleted.
        If (Not (Me.fensavo_delete_target_schedulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_target_schedulesCompleted(Me, New fensavo_delete_target_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' bolAll is sent as an XML boolean element after the credentials. Which rows come back for
    ''' True or False is decided entirely by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_sf_history", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_sf_history(ByVal company_id As String, ByVal company_key As String, ByVal bolAll As Boolean) As System.Data.DataSet
        ' Blocks until the history DataSet arrives. A transport failure surfaces here as an
        ' exception rather than as an empty result.
        Dim results() As Object = Me.Invoke("fensavo_get_sf_history", New Object() {company_id, company_key, bolAll})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Boolean bolAll is boxed into the array at the same position it holds in the blocking
    ''' method, so the service sees the same request either way.
    ''' </summary>
    Public Function Beginfensavo_get_sf_history(ByVal company_id As String, ByVal company_key As String, ByVal bolAll As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_sf_history", New Object() {company_id, company_key, bolAll}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sf_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casting the reply's first element to DataSet leaves Nothing as Nothing, and any other
        ' type throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_sf_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolAll As Boolean)
        Me.fensavo_get_sf_historyAsync(company_id, company_key, bolAll, Nothing)
    End Sub

    ''' <summary>
    ''' Each call creates its own Object array, so changing the arguments after this returns does
    ''' not affect the pending request.
    ''' </summary>
    Public Overloads Sub fensavo_get_sf_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolAll As Boolean, ByVal userState As Object)
        If (Me.fensavo_get_sf_historyOperationCompleted Is Nothing) Then
            Me.fensavo_get_sf_historyOperationCompleted = AddressOf Me.Onfensavo_get_sf_historyOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_sf_history", New Object() {company_id, company_key, bolAll}, Me.fensavo_get_sf_historyOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sf_historyOperationCompleted(ByVal arg As Object)
        ' The handler receives this proxy as sender, so one handler shared by several proxy
        ' instances can tell them apart.
        If (Not (Me.fensavo_get_sf_historyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_sf_historyCompleted(Me, New fensavo_get_sf_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Apart from the SOAPAction and element names, this operation follows the same credential-only
    ''' request shape as fensavo_get_target_schedules.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_document_groups", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_document_groups(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The reply is cast to DataSet with no checks on its tables, so callers must handle a
        ' Nothing result as well as an empty set.
        Dim results() As Object = Me.Invoke("fensavo_get_document_groups", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_document_groups(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin returns before any network reply, and asyncState comes back unchanged on the
        ' IAsyncResult for the callback to read.
        Return Me.BeginInvoke("fensavo_get_document_groups", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_document_groups(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows a fault raised during the call, then returns the first reply element as a
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_document_groupsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_document_groupsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The first Async call stores the delegate, and every later call to this operation reuses it.
    ''' </summary>
    Public Overloads Sub fensavo_get_document_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_document_groupsOperationCompleted Is Nothing) Then
            Me.fensavo_get_document_groupsOperationCompleted = AddressOf Me.Onfensavo_get_document_groupsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_document_groups", New Object() {company_id, company_key}, Me.fensavo_get_document_groupsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_document_groupsOperationCompleted(ByVal arg As Object)
        ' Raises fensavo_get_document_groupsCompleted only when a handler is attached. The
        ' framework args are copied into fensavo_get_document_groupsCompletedEventArgs first.
        If (Not (Me.fensavo_get_document_groupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_document_groupsCompleted(Me, New fensavo_get_document_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_user_stopreasons", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_user_stopreasons(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the two credentials, so the reply cannot be narrowed to one user.
        ' fensavo_get_user_stop_reason_list_selected_items adds username for that.
        Dim results() As Object = Me.Invoke("fensavo_get_user_stopreasons", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_user_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name passed to BeginInvoke must equal the blocking method's name, because
        ' the framework reads the SOAP attribute and parameters from that method.
        Return Me.BeginInvoke("fensavo_get_user_stopreasons", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_user_stopreasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Blocks if the reply has not yet arrived, then returns it as a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_user_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_user_stopreasonsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' When calls overlap, pass a distinct userState to each so the Completed handler can match
    ''' every reply to its request.
    ''' </summary>
    Public Overloads Sub fensavo_get_user_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_user_stopreasonsOperationCompleted Is Nothing) Then
            Me.fensavo_get_user_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_get_user_stopreasonsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_user_stopreasons", New Object() {company_id, company_key}, Me.fensavo_get_user_stopreasonsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_user_stopreasonsOperationCompleted(ByVal arg As Object)
        ' A handler attached to fensavo_get_user_stopreasonsCompleted receives Error and Cancelled
        ' instead of an exception, so it must check them before using the result.
        If (Not (Me.fensavo_get_user_stopreasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_user_stopreasonsCompleted(Me, New fensavo_get_user_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' username comes before stopreason here, while fensavo_delete_user_stop_reason takes the two
    ''' in the opposite order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_add_user_stop_reason", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_add_user_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stopreason As String) As Boolean
        ' The array order is company_id, company_key, username, stopreason, matching this method's
        ' signature. The Boolean reply is the service's answer, and a Nothing element becomes
        ' False.
        Dim results() As Object = Me.Invoke("fensavo_add_user_stop_reason", New Object() {company_id, company_key, username, stopreason})
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_add_user_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stopreason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps username ahead of stopreason, the same order as the blocking add. This is the
        ' opposite of the delete operation.
        Return Me.BeginInvoke("fensavo_add_user_stop_reason", New Object() {company_id, company_key, username, stopreason}, callback, asyncState)
    End Function

    Public Function Endfensavo_add_user_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any error from the call begun by Beginfensavo_add_user_stop_reason, then
        ' converts the first reply element to Boolean.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_add_user_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stopreason As String)
        Me.fensavo_add_user_stop_reasonAsync(company_id, company_key, username, stopreason, Nothing)
    End Sub

    ''' <summary>
    ''' The two strings are boxed in the same order as the blocking form, so a caller switching
    ''' between the sync and Async forms passes arguments identically.
    ''' </summary>
    Public Overloads Sub fensavo_add_user_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal stopreason As String, ByVal userState As Object)
        If (Me.fensavo_add_user_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_add_user_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_add_user_stop_reasonOperationCompleted
        End If
        Me.InvokeAsync("fensavo_add_user_stop_reason", New Object() {company_id, company_key, username, stopreason}, Me.fensavo_add_user_stop_reasonOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_add_user_stop_reasonOperationCompleted(ByVal arg As Object)
        ' Without a handler, a False reply and a failed call look the same to the caller, because
        ' neither is delivered.
        If (Not (Me.fensavo_add_user_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_add_user_stop_reasonCompleted(Me, New fensavo_add_user_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_user_stop_reason", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_user_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason As String, ByVal username As String) As Boolean
        ' This operation takes stop_reason before username, the reverse of
        ' fensavo_add_user_stop_reason. The array order must follow this method's own signature,
        ' or the two strings trade places on the wire.
        Dim results() As Object = Me.Invoke("fensavo_delete_user_stop_reason", New Object() {company_id, company_key, stop_reason, username})
        ' A Nothing element converts to False, so a missing answer cannot be told apart from a
        ' refused delete.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_delete_user_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes stop_reason before username, the same order as the blocking delete. A caller
        ' moving from the add operation must swap its two string arguments.
        Return Me.BeginInvoke("fensavo_delete_user_stop_reason", New Object() {company_id, company_key, stop_reason, username}, callback, asyncState)
    End Function

    Public Function Endfensavo_delete_user_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the Boolean reply of the begun delete, converted the same way as in the blocking
        ' method.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_delete_user_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason As String, ByVal username As String)
        ' Forwards stop_reason and username unchanged and adds Nothing as userState.
        Me.fensavo_delete_user_stop_reasonAsync(company_id, company_key, stop_reason, username, Nothing)
    End Sub

    Public Overloads Sub fensavo_delete_user_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason As String, ByVal username As String, ByVal userState As Object)
        If (Me.fensavo_delete_user_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_delete_user_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_user_stop_reasonOperationCompleted
        End If
        ' The array keeps stop_reason in third place and username in fourth, matching the blocking
        ' delete and unlike fensavo_add_user_stop_reasonAsync.
        Me.InvokeAsync("fensavo_delete_user_stop_reason", New Object() {company_id, company_key, stop_reason, username}, Me.fensavo_delete_user_stop_reasonOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_user_stop_reasonOperationCompleted(ByVal arg As Object)
        ' The delete's outcome reaches the caller only through
        ' fensavo_delete_user_stop_reasonCompleted, and only if a handler is attached when the
        ' reply arrives.
        If (Not (Me.fensavo_delete_user_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_user_stop_reasonCompleted(Me, New fensavo_delete_user_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' username scopes this request, unlike fensavo_get_user_stopreasons, which sends only the
    ''' company credentials.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_user_stop_reason_list_selected_items", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_user_stop_reason_list_selected_items(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
        ' username is boxed third, after the credentials. The reply is cast to DataSet without any
        ' check on its contents.
        Dim results() As Object = Me.Invoke("fensavo_get_user_stop_reason_list_selected_items", New Object() {company_id, company_key, username})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_user_stop_reason_list_selected_items(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three values as the blocking call, and callback fires when the reply
        ' arrives.
        Return Me.BeginInvoke("fensavo_get_user_stop_reason_list_selected_items", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_user_stop_reason_list_selected_items(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the first reply element as a DataSet, or rethrows the error the call met.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_user_stop_reason_list_selected_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        Me.fensavo_get_user_stop_reason_list_selected_itemsAsync(company_id, company_key, username, Nothing)
    End Sub

    ''' <summary>
    ''' Reuses the stored completion delegate when one exists, so repeated calls add no new delegate
    ''' instances.
    ''' </summary>
    Public Overloads Sub fensavo_get_user_stop_reason_list_selected_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        If (Me.fensavo_get_user_stop_reason_list_selected_itemsOperationCompleted Is Nothing) Then
            Me.fensavo_get_user_stop_reason_list_selected_itemsOperationCompleted = AddressOf Me.Onfensavo_get_user_stop_reason_list_selected_itemsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_user_stop_reason_list_selected_items", New Object() {company_id, company_key, username}, Me.fensavo_get_user_stop_reason_list_selected_itemsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_user_stop_reason_list_selected_itemsOperationCompleted(ByVal arg As Object)
        ' UserState in the raised args is the object passed to the five-argument Async overload,
        ' or Nothing when the four-argument form was used.
        If (Not (Me.fensavo_get_user_stop_reason_list_selected_itemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_user_stop_reason_list_selected_itemsCompleted(Me, New fensavo_get_user_stop_reason_list_selected_itemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation takes the same three values in the same order as
    ''' fensavo_get_user_stop_reason_list_selected_items. The SOAPAction and element names are all
    ''' that tell the two apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_admin_get_available_user_stopreasons", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_admin_get_available_user_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
        ' Blocks until the reply arrives. Because the request is built from the same three
        ' positions as the selected-items call, only the name passed to Invoke decides which
        ' operation the service runs.
        Dim results() As Object = Me.Invoke("fensavo_admin_get_available_user_stopreasons", New Object() {company_id, company_key, username})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_admin_get_available_user_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once. The IAsyncResult tracks this request, callback fires when the reply
        ' arrives, and asyncState stays available on the IAsyncResult.
        Return Me.BeginInvoke("fensavo_admin_get_available_user_stopreasons", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function

End Class
