' Client-side proxy members for a SOAP web service, each one forwarding a single remote operation:
' the completion side of a reset call, machine-priority updates, a KPI update, a transfer flag
' update, two transfer-quantity queries and several tool-insert updates. Most operations come in
' three call shapes. The blocking function uses Invoke. The Begin/End pair uses IAsyncResult. The
' XAsync sub hands a per-operation completion delegate to InvokeAsync, and that delegate's
' callback rewraps the framework's result in a typed event-args object and raises a matching
' Completed event. For every shape, the arguments are packed into an Object array whose order must
' match the declared parameters of the method named by the string. Handlers for a Completed event
' must be attached before the reply arrives, or the outcome is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Event-based call for the reset operation. It returns at once, and the outcome comes later
    ''' through the reset completion event instead of a return value. userState is handed back
    ''' unchanged in the event args, so a caller running several resets at once can tell the
    ''' completions apart by it. CancelAsync also takes userState as its key, so give each
    ''' outstanding call its own state object. record_no is an Integer and is serialized as an XML
    ''' integer, not as text.
    ''' </summary>
    Public Overloads Sub fensavo_tool_service_resetAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The completion delegate is built on first use and then kept in the field. Every later
        ' call of this operation reuses that one delegate instead of allocating a new one.
        If (Me.fensavo_tool_service_resetOperationCompleted Is Nothing) Then
            Me.fensavo_tool_service_resetOperationCompleted = AddressOf Me.Onfensavo_tool_service_resetOperationCompleted
        End If
        ' InvokeAsync looks up the target method on this class by the name string and matches the
        ' three array entries to that method's parameters by position. The string must therefore
        ' equal the method name exactly, and the array order must follow its parameter list.
        Me.InvokeAsync("fensavo_tool_service_reset", New Object() {company_id, company_key, record_no}, Me.fensavo_tool_service_resetOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback given to InvokeAsync. The framework passes an InvokeCompletedEventArgs
    ''' typed as Object, so it is cast back before its parts are rewrapped in this operation's own
    ''' event-args type.
    ''' </summary>
    Private Sub Onfensavo_tool_service_resetOperationCompleted(ByVal arg As Object)
        ' In Visual Basic, the hidden ...Event field behind an event holds its subscribers and is
        ' Nothing when no handler is attached. In that case the reply, including any error, is
        ' discarded without notice.
        If (Not (Me.fensavo_tool_service_resetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A handler
            ' should therefore check Error and Cancelled before reading the result.
            RaiseEvent fensavo_tool_service_resetCompleted(Me, New fensavo_tool_service_resetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute fixes the SOAP action header and the namespace of the wrapper elements. With
    ''' Wrapped style and Literal use, the request body is one element named after the operation,
    ''' with one child per parameter in declared order. Renaming a parameter here changes the
    ''' element name sent to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_priority", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_machine_priority(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String) As String
        ' Invoke blocks the calling thread until the HTTP reply has been read and deserialized. A
        ' SOAP fault from the server surfaces here as a SoapException, and a transport failure as
        ' a WebException.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_priority", New Object() {company_id, company_key, machine_id, machine_priority, who})
        ' Invoke returns the return value first, followed by any ByRef values. This operation has
        ' none, so results holds one element. A reply without a return element leaves results(0)
        ' as Nothing, which CType passes through as a Nothing string.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin half of the IAsyncResult pattern: it sends the same request as the blocking call
    ''' without waiting. The callback may run on a worker thread rather than the caller's thread,
    ''' and asyncState is exposed to it through IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_update_machine_priority(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_machine_priority", New Object() {company_id, company_key, machine_id, machine_priority, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Give this the handle returned by the matching Begin call. If called before the reply is in,
    ''' it blocks until it arrives. It rethrows any fault or transport error that happened while the
    ''' request was in flight.
    ''' </summary>
    Public Function Endfensavo_update_machine_priority(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Overload that passes Nothing as userState. Completions started this way cannot be told apart
    ''' by their UserState.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_priorityAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String)
        Me.fensavo_update_machine_priorityAsync(company_id, company_key, machine_id, machine_priority, who, Nothing)
    End Sub

    ''' <summary>
    ''' Same event-based path as the reset call, here carrying five strings. The completion event is
    ''' raised through the synchronization context captured when this method runs. When called from
    ''' a Windows Forms or WPF UI thread, the handler therefore runs back on that thread.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_priorityAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal userState As Object)
        ' Each operation owns a separate delegate field. Completions are routed only to that
        ' operation's event, even when several different operations are in flight at once.
        If (Me.fensavo_update_machine_priorityOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_priorityOperationCompleted = AddressOf Me.Onfensavo_update_machine_priorityOperationCompleted
        End If
        ' Array order follows the blocking method's parameters: company_id, company_key,
        ' machine_id, machine_priority, who. machine_priority travels as a string, and the proxy
        ' does no numeric check on it.
        Me.InvokeAsync("fensavo_update_machine_priority", New Object() {company_id, company_key, machine_id, machine_priority, who}, Me.fensavo_update_machine_priorityOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Same routing as the reset callback, raising the machine-priority completion event with the
    ''' String reply inside Results.
    ''' </summary>
    Private Sub Onfensavo_update_machine_priorityOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_machine_priorityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_machine_priorityCompleted(Me, New fensavo_update_machine_priorityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation has its own SOAP action, separate from the plain machine-priority update. The
    ''' server tells the two apart by action and wrapper element name, not by argument count.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_priority_2_4_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_machine_priority_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String) As String
        ' Sends eight values in this order: the five of the plain update, followed by first_name,
        ' last_name and priority_description.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_priority_2_4_I", New Object() {company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The array here must list the same eight values in the same order as the blocking call. Begin
    ''' and blocking calls serialize against the parameter list of the method named by the string.
    ''' </summary>
    Public Function Beginfensavo_update_machine_priority_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_machine_priority_2_4_I", New Object() {company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pair this only with a handle from Beginfensavo_update_machine_priority_2_4_I. EndInvoke
    ''' returns whatever reply belongs to the handle it is given.
    ''' </summary>
    Public Function Endfensavo_update_machine_priority_2_4_I(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_priority_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String)
        Me.fensavo_update_machine_priority_2_4_IAsync(company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description, Nothing)
    End Sub

    Public Overloads Sub fensavo_update_machine_priority_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String, ByVal userState As Object)
        If (Me.fensavo_update_machine_priority_2_4_IOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_priority_2_4_IOperationCompleted = AddressOf Me.Onfensavo_update_machine_priority_2_4_IOperationCompleted
        End If
        ' Uses its own completion field, so its results never reach handlers of the shorter
        ' machine-priority update, even when both are outstanding.
        Me.InvokeAsync("fensavo_update_machine_priority_2_4_I", New Object() {company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description}, Me.fensavo_update_machine_priority_2_4_IOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the _2_4_I completion event only when a handler is attached. Otherwise the outcome is
    ''' dropped as for the other operations.
    ''' </summary>
    Private Sub Onfensavo_update_machine_priority_2_4_IOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_machine_priority_2_4_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_machine_priority_2_4_ICompleted(Me, New fensavo_update_machine_priority_2_4_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same eight parameters as the _2_4_I call but a distinct SOAP action, so these are two
    ''' separate server operations. Which one runs depends only on which method the caller picks.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_priority_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_machine_priority_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String) As String
        ' The positions of first_name, last_name and priority_description (sixth to eighth) must
        ' match the declared parameters, because the serializer binds by position.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_priority_3_0_S", New Object() {company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Returns the IAsyncResult immediately. The request is already under way when this returns, so
    ''' the caller must eventually hand the handle to the matching End.
    ''' </summary>
    Public Function Beginfensavo_update_machine_priority_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_machine_priority_3_0_S", New Object() {company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks if the reply is not in yet. The String reply is element zero, as in the blocking
    ''' call.
    ''' </summary>
    Public Function Endfensavo_update_machine_priority_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_priority_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String)
        Me.fensavo_update_machine_priority_3_0_SAsync(company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the _3_0_S update. Its completion reaches only the _3_0_S completion
    ''' event.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_priority_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal machine_priority As String, ByVal who As String, ByVal first_name As String, ByVal last_name As String, ByVal priority_description As String, ByVal userState As Object)
        If (Me.fensavo_update_machine_priority_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_priority_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_machine_priority_3_0_SOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_machine_priority_3_0_S", New Object() {company_id, company_key, machine_id, machine_priority, who, first_name, last_name, priority_description}, Me.fensavo_update_machine_priority_3_0_SOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Rewraps the framework args into the _3_0_S event-args type and raises the event, or does
    ''' nothing when no handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_machine_priority_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_machine_priority_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_machine_priority_3_0_SCompleted(Me, New fensavo_update_machine_priority_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' KPI update with six string parameters. symbol, code and description are sent in that order
    ''' after the two company fields, followed by who.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_KPI", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_KPI(ByVal company_id As String, ByVal company_key As String, ByVal symbol As String, ByVal code As String, ByVal description As String, ByVal who As String) As String
        ' Any reordering of symbol, code and description in this array would silently send the
        ' values under the wrong element names, since all are strings and nothing fails at compile
        ' time.
        Dim results() As Object = Me.Invoke("fensavo_update_KPI", New Object() {company_id, company_key, symbol, code, description, who})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Same six values as the blocking call, followed by the callback and the state that
    ''' IAsyncResult.AsyncState will expose.
    ''' </summary>
    Public Function Beginfensavo_update_KPI(ByVal company_id As String, ByVal company_key As String, ByVal symbol As String, ByVal code As String, ByVal description As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_KPI", New Object() {company_id, company_key, symbol, code, description, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Yields the String reply of the KPI update and rethrows any fault raised while the request
    ''' was pending.
    ''' </summary>
    Public Function Endfensavo_update_KPI(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal symbol As String, ByVal code As String, ByVal description As String, ByVal who As String)
        Me.fensavo_update_KPIAsync(company_id, company_key, symbol, code, description, who, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based KPI update. The reply arrives in the KPI completion event.
    ''' </summary>
    Public Overloads Sub fensavo_update_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal symbol As String, ByVal code As String, ByVal description As String, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_update_KPIOperationCompleted Is Nothing) Then
            Me.fensavo_update_KPIOperationCompleted = AddressOf Me.Onfensavo_update_KPIOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_KPI", New Object() {company_id, company_key, symbol, code, description, who}, Me.fensavo_update_KPIOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the KPI completion event with the four framework values passed through unchanged.
    ''' </summary>
    Private Sub Onfensavo_update_KPIOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_KPICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_KPICompleted(Me, New fensavo_update_KPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Updates a transfer flag for one machine. flag_status travels as text, and the proxy places
    ''' no limit on its values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_erp_transfer_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_erp_transfer_flag(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal flag_status As String) As String
        ' Four values in declared order: company_id, company_key, machine_id, flag_status.
        Dim results() As Object = Me.Invoke("fensavo_update_erp_transfer_flag", New Object() {company_id, company_key, machine_id, flag_status})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Non-blocking counterpart of the flag update. Its handle belongs with the flag-update End
    ''' only.
    ''' </summary>
    Public Function Beginfensavo_update_erp_transfer_flag(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal flag_status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_erp_transfer_flag", New Object() {company_id, company_key, machine_id, flag_status}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the String reply or rethrows the error stored in the handle.
    ''' </summary>
    Public Function Endfensavo_update_erp_transfer_flag(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_erp_transfer_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal flag_status As String)
        Me.fensavo_update_erp_transfer_flagAsync(company_id, company_key, machine_id, flag_status, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based flag update. The outcome is delivered through the flag-update completion event.
    ''' </summary>
    Public Overloads Sub fensavo_update_erp_transfer_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal flag_status As String, ByVal userState As Object)
        If (Me.fensavo_update_erp_transfer_flagOperationCompleted Is Nothing) Then
            Me.fensavo_update_erp_transfer_flagOperationCompleted = AddressOf Me.Onfensavo_update_erp_transfer_flagOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_erp_transfer_flag", New Object() {company_id, company_key, machine_id, flag_status}, Me.fensavo_update_erp_transfer_flagOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the flag-update completion event when at least one handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_erp_transfer_flagOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_erp_transfer_flagCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_erp_transfer_flagCompleted(Me, New fensavo_update_erp_transfer_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the two company fields. The result comes back as a String, so a caller that needs
    ''' a number must parse it and handle text that is not numeric.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_transfer_machine_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_erp_transfer_machine_qty(ByVal company_id As String, ByVal company_key As String) As String
        ' Two-element array: company_id, then company_key.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_transfer_machine_qty", New Object() {company_id, company_key})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the String-returning query. The reply type read by its End is String.
    ''' </summary>
    Public Function Beginfensavo_get_erp_transfer_machine_qty(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_erp_transfer_machine_qty", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Casts element zero to String, matching the return type of the blocking query.
    ''' </summary>
    Public Function Endfensavo_get_erp_transfer_machine_qty(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_erp_transfer_machine_qtyAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_erp_transfer_machine_qtyAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based String query, delivered through its own completion event.
    ''' </summary>
    Public Overloads Sub fensavo_get_erp_transfer_machine_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_erp_transfer_machine_qtyOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_transfer_machine_qtyOperationCompleted = AddressOf Me.Onfensavo_get_erp_transfer_machine_qtyOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_erp_transfer_machine_qty", New Object() {company_id, company_key}, Me.fensavo_get_erp_transfer_machine_qtyOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the String query's completion event, which is kept apart from the DataSet query's
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_get_erp_transfer_machine_qtyOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_erp_transfer_machine_qtyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_transfer_machine_qtyCompleted(Me, New fensavo_get_erp_transfer_machine_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same two inputs as the String query, but the reply is deserialized into a DataSet. The
    ''' DataSet's own XML support reads its schema and rows from the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_transfer_machine_qty_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_erp_transfer_machine_qty_3_0(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks until the whole DataSet has been read. Large replies are held in memory in full
        ' before this returns.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_transfer_machine_qty_3_0", New Object() {company_id, company_key})
        ' A missing return element yields Nothing here, so check for Nothing before touching
        ' Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the DataSet query. Its End casts to DataSet, as the summary below explains.
    ''' </summary>
    Public Function Beginfensavo_get_erp_transfer_machine_qty_3_0(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_erp_transfer_machine_qty_3_0", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' This must be paired with Beginfensavo_get_erp_transfer_machine_qty_3_0. A handle from the
    ''' string variant's Begin would yield a String in results(0), and the cast to DataSet would
    ''' throw InvalidCastException.
    ''' </summary>
    Public Function Endfensavo_get_erp_transfer_machine_qty_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the reply is complete, then returns the deserialized values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_erp_transfer_machine_qty_3_0Async(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_erp_transfer_machine_qty_3_0Async(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based DataSet query. The DataSet arrives inside the completion event's Results.
    ''' </summary>
    Public Overloads Sub fensavo_get_erp_transfer_machine_qty_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_erp_transfer_machine_qty_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_transfer_machine_qty_3_0OperationCompleted = AddressOf Me.Onfensavo_get_erp_transfer_machine_qty_3_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_erp_transfer_machine_qty_3_0", New Object() {company_id, company_key}, Me.fensavo_get_erp_transfer_machine_qty_3_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the DataSet query's completion event. The DataSet stays boxed in Results, exactly as
    ''' the framework produced it.
    ''' </summary>
    Private Sub Onfensavo_get_erp_transfer_machine_qty_3_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_erp_transfer_machine_qty_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_transfer_machine_qty_3_0Completed(Me, New fensavo_get_erp_transfer_machine_qty_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Tool-insert update with eight parameters. insert_location and p_order are Integers and go
    ''' out as XML integers, unlike the string fields around them. They sit fifth and seventh in the
    ''' argument array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_tool_inserts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String) As String
        ' Swapping insert_location and p_order in this array would still compile, since both are
        ' Integers, but it would send each value under the other's element name.
        Dim results() As Object = Me.Invoke("fensavo_update_tool_inserts", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Non-blocking form of the tool-insert update, using the same eight values in the same order.
    ''' </summary>
    Public Function Beginfensavo_update_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_tool_inserts", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the String reply for the handle from the matching Begin.
    ''' </summary>
    Public Function Endfensavo_update_tool_inserts(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String)
        Me.fensavo_update_tool_insertsAsync(company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based tool-insert update, delivered through its own completion event.
    ''' </summary>
    Public Overloads Sub fensavo_update_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_update_tool_insertsOperationCompleted Is Nothing) Then
            Me.fensavo_update_tool_insertsOperationCompleted = AddressOf Me.Onfensavo_update_tool_insertsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_tool_inserts", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, Me.fensavo_update_tool_insertsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the tool-insert completion event when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_tool_insertsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_tool_insertsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_tool_insertsCompleted(Me, New fensavo_update_tool_insertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same arguments as fensavo_update_tool_inserts, but a separate SOAP action and server
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_tool_inserts_open", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_tool_inserts_open(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String) As String
        ' The first argument is the method name, not the action URI. Invoke locates the attribute
        ' through that name, so a name that matches no method fails at run time, not at compile
        ' time.
        Dim results() As Object = Me.Invoke("fensavo_update_tool_inserts_open", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the _open update. Its handle must go to Endfensavo_update_tool_inserts_open.
    ''' </summary>
    Public Function Beginfensavo_update_tool_inserts_open(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_tool_inserts_open", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Yields the _open update's String reply.
    ''' </summary>
    Public Function Endfensavo_update_tool_inserts_open(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_tool_inserts_openAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String)
        Me.fensavo_update_tool_inserts_openAsync(company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based _open update. Its completion uses its own delegate field and event, separate
    ''' from the plain tool-insert update.
    ''' </summary>
    Public Overloads Sub fensavo_update_tool_inserts_openAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_update_tool_inserts_openOperationCompleted Is Nothing) Then
            Me.fensavo_update_tool_inserts_openOperationCompleted = AddressOf Me.Onfensavo_update_tool_inserts_openOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_tool_inserts_open", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, Me.fensavo_update_tool_inserts_openOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the _open completion event with the framework's values unchanged.
    ''' </summary>
    Private Sub Onfensavo_update_tool_inserts_openOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_tool_inserts_openCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_tool_inserts_openCompleted(Me, New fensavo_update_tool_inserts_openCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Third tool-insert action with the same eight parameters. Only the action and wrapper element
    ''' name differ from the _open call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_tool_inserts_open_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_tool_inserts_open_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String) As String
        ' Same argument order as the other tool-insert calls, with the two Integers fifth and
        ' seventh.
        Dim results() As Object = Me.Invoke("fensavo_update_tool_inserts_open_3_0_S", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the _3_0_S tool-insert update.
    ''' </summary>
    Public Function Beginfensavo_update_tool_inserts_open_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_tool_inserts_open_3_0_S", New Object() {company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the String reply of the _3_0_S tool-insert update.
    ''' </summary>
    Public Function Endfensavo_update_tool_inserts_open_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Overload without userState. It forwards to the full overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_update_tool_inserts_open_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal insert_id As String, ByVal insert_location As Integer, ByVal reason As String, ByVal p_order As Integer, ByVal who As String)
        Me.fensavo_update_tool_inserts_open_3_0_SAsync(company_id, company_key, tool_id, insert_id, insert_location, reason, p_order, who, Nothing)
    End Sub

End Class
