' Calls remote SOAP operations that return running-transaction and stop-transaction data as
' DataSets. Each request carries a company id, a company key and a cutoff time, and most also
' carry a machine id. Every operation can be called in up to three ways: as a blocking call, as a
' Begin/End pair built on IAsyncResult, or as an Async method whose private callback raises a
' matching Completed event. The Async path caches one callback delegate per operation in a field,
' and it forwards results only when that operation's Completed event has subscribers. An End call
' needs the IAsyncResult from its own Begin call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Returns at once after BeginInvoke serializes the four arguments into a request. When the
    ''' response arrives, the callback (if one is given) runs, and asyncState comes back as the
    ''' AsyncState of the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_running_transactions_order_erp_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The base class binds the array to SOAP parameters by position, not by name, so the order
        ' must match the operation's declared parameters. The string is the name the base class
        ' uses to look up this operation's request metadata on the proxy.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp_15_2_161", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pass only the IAsyncResult returned by the Begin call for the same operation. EndInvoke
    ''' blocks until the reply is in, and it rethrows any fault or network error that happened while
    ''' the call was pending.
    ''' </summary>
    Public Function Endfensavo_get_running_transactions_order_erp_15_2_161(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Element 0 of the results array is the operation's return value, and any out parameters
        ' would follow it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType yields Nothing if the response carried no DataSet, so callers should check for
        ' Nothing before reading Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. Completions of several calls started this way therefore can't
    ''' be told apart by UserState, and CancelAsync can't single one of them out.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_transactions_order_erp_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        Me.fensavo_get_running_transactions_order_erp_15_2_161Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form: it returns immediately, and the DataSet or the error arrives later through
    ''' the operation's Completed event instead of a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_transactions_order_erp_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' The callback delegate is created lazily on first use and stored in this field, so later
        ' calls reuse the same delegate instead of allocating a new one.
        If (Me.fensavo_get_running_transactions_order_erp_15_2_161OperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the callback always raises events on the proxy
            ' that started the call.
            Me.fensavo_get_running_transactions_order_erp_15_2_161OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp_15_2_161OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so a call started on a
        ' Windows Forms UI thread gets its callback on that thread. userState comes back unchanged
        ' and is the key that CancelAsync uses to cancel this particular call.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp_15_2_161", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_running_transactions_order_erp_15_2_161OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The base class hands over its InvokeCompletedEventArgs typed as Object; this method unpacks
    ''' it into the operation-specific event arguments.
    ''' </summary>
    Private Sub Onfensavo_get_running_transactions_order_erp_15_2_161OperationCompleted(ByVal arg As Object)
        ' CompletedEvent is the hidden backing delegate that Visual Basic creates for the
        ' Completed event. It is Nothing while no handler is attached, and in that case the
        ' outcome is dropped without building event arguments.
        If (Not (Me.fensavo_get_running_transactions_order_erp_15_2_161CompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always passing an InvokeCompletedEventArgs to the
            ' callback it was given.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they are. Handlers should
            ' check Error and Cancelled first, because a failed or cancelled call carries no
            ' usable result.
            RaiseEvent fensavo_get_running_transactions_order_erp_15_2_161Completed(Me, New fensavo_get_running_transactions_order_erp_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The first string goes out as the SOAPAction header. Literal use with the Wrapped style means
    ''' the body is one element named after the operation in the request namespace, with one child
    ''' element per parameter in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp_3_0", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Blocking call: Invoke waits on the calling thread until the reply arrives or the proxy's
        ' Timeout expires. A server fault surfaces as a SoapException, and a transport failure as
        ' a WebException.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id})
        ' This operation takes the same four parameters as the 15_2_161 running-transactions call.
        ' Only the operation name and SOAPAction differ, and those decide which server-side
        ' operation answers.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin form of the 3_0 running-transactions operation; the callback and state arguments
    ''' behave as in the other Begin methods.
    ''' </summary>
    Public Function Beginfensavo_get_running_transactions_order_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' to_time is written as an xsd:dateTime. A Date of Kind Local gets the machine's UTC
        ' offset, a Utc one gets a Z suffix, and an Unspecified one gets no offset, so the same
        ' clock value can reach the server with different meanings.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_running_transactions_order_erp_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Calling EndInvoke twice on the same IAsyncResult, or with a result from a different
        ' proxy instance, is not supported by the base class.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Shortcut for the userState overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_transactions_order_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        Me.fensavo_get_running_transactions_order_erp_3_0Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' At most one delegate is stored per operation, so starting several calls before any complete
    ''' still routes every completion through the same handler.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_transactions_order_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_running_transactions_order_erp_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp_3_0OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp_3_0OperationCompleted
        End If
        ' Each completion for this operation reaches the handler below, which tells calls apart
        ' only by the userState given here.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_running_transactions_order_erp_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_running_transactions_order_erp_3_0OperationCompleted(ByVal arg As Object)
        ' With no subscribers, a finished 3_0 running-transactions call leaves no trace, including
        ' its error, so attach the handler before starting the call.
        If (Not (Me.fensavo_get_running_transactions_order_erp_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The wrapper event arguments carry the raw Results array. Reading its DataSet is left
            ' to the event-args type.
            RaiseEvent fensavo_get_running_transactions_order_erp_3_0Completed(Me, New fensavo_get_running_transactions_order_erp_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The operation name here has no underscore before 26, unlike the 3_0 and 15_2_161 names. The
    ''' string must match the server's operation exactly, or the server replies with a fault.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp26", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp26(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Sends company_id, company_key, to_time and machine_id in that order. For example, ("C1",
        ' "K", cutoff, "M7") becomes four child elements under the wrapper element in that
        ' sequence.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp26", New Object() {company_id, company_key, to_time, machine_id})
        ' The reply's DataSet is deserialized with its schema and rows; the proxy does not
        ' validate its shape.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_running_transactions_order_erp26(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same argument array as the blocking erp26 call, so both paths put identical
        ' requests on the wire.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp26", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_running_transactions_order_erp26(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any exception stored while the call ran is rethrown here, not in the callback passed to
        ' Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_running_transactions_order_erp26Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Delegates to the full overload so that only one method holds the real Async logic for
        ' erp26.
        Me.fensavo_get_running_transactions_order_erp26Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' userState may be any object. Giving each concurrent call its own object lets handlers match
    ''' completions to requests.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_transactions_order_erp26Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_running_transactions_order_erp26OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp26OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp26OperationCompleted
        End If
        ' Returns before any network activity finishes; the erp26 handler runs later.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp26", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_running_transactions_order_erp26OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_running_transactions_order_erp26OperationCompleted(ByVal arg As Object)
        ' The event test and the RaiseEvent are separate steps, so a handler removed between them
        ' may still be called once.
        If (Not (Me.fensavo_get_running_transactions_order_erp26CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender is the proxy itself, so one handler can serve several proxy instances and
            ' still tell which one finished.
            RaiseEvent fensavo_get_running_transactions_order_erp26Completed(Me, New fensavo_get_running_transactions_order_erp26CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' A stop-transactions operation that takes only three parameters: the request has no
    ''' machine_id element at all.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp23", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp23(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' With three arguments, the array has three items, and the wrapper element holds
        ' company_id, company_key and to_time only.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp23", New Object() {company_id, company_key, to_time})
        ' The reply is unwrapped the same way as in the four-parameter operations.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp23(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must keep the same three items as the blocking erp23 call, or the
        ' request changes shape.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp23", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the erp23 reply is in if the call has not finished yet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Three-argument shortcut; with no machine id in this operation, only the state is
        ' defaulted.
        Me.fensavo_get_stop_transactions_order_erp23Async(company_id, company_key, to_time, Nothing)
    End Sub

    ''' <summary>
    ''' Same lazy delegate pattern as the other operations, with a field of its own, so erp23
    ''' completions never reach another operation's handler.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp23OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp23OperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp23OperationCompleted
        End If
        ' The three-item array here must match the blocking erp23 call for the same request to go
        ' out.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp23", New Object() {company_id, company_key, to_time}, Me.fensavo_get_stop_transactions_order_erp23OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp23OperationCompleted(ByVal arg As Object)
        ' Checks only the erp23 Completed event's subscribers; other operations' events have no
        ' effect here.
        If (Not (Me.fensavo_get_stop_transactions_order_erp23CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An erp23 failure reaches subscribers only through Error in these arguments; nothing
            ' is thrown on this path.
            RaiseEvent fensavo_get_stop_transactions_order_erp23Completed(Me, New fensavo_get_stop_transactions_order_erp23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' erp25 has the same three-parameter signature as erp23 and erp24, so the compiler will not
    ''' catch a call to the wrong one; only the operation name tells them apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp25", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' The request differs from erp23's only in the wrapper element name and the SOAPAction.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp25", New Object() {company_id, company_key, to_time})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of erp25; asyncState is returned on the IAsyncResult and is not sent to the
        ' server.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp25", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The IAsyncResult must come from Beginfensavo_get_stop_transactions_order_erp25 for the
        ' result to match.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Passes Nothing as the state, like the other short overloads.
        Me.fensavo_get_stop_transactions_order_erp25Async(company_id, company_key, to_time, Nothing)
    End Sub

    ''' <summary>
    ''' A cancelled erp25 call still raises the Completed event, with Cancelled set to True.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp25OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp25OperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp25OperationCompleted
        End If
        ' Starts the erp25 request with the cached erp25 callback.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp25", New Object() {company_id, company_key, to_time}, Me.fensavo_get_stop_transactions_order_erp25OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp25OperationCompleted(ByVal arg As Object)
        ' With no erp25 subscriber, the result is discarded.
        If (Not (Me.fensavo_get_stop_transactions_order_erp25CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards erp25's outcome in the same form as the other operations.
            RaiseEvent fensavo_get_stop_transactions_order_erp25Completed(Me, New fensavo_get_stop_transactions_order_erp25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 3_0B operation shares its signature with the 3_0 operation further down; only the
    ''' trailing B in the name and SOAPAction selects it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp_3_0B", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp_3_0B(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Four arguments, with machine_id last, as in the other four-parameter stop-transactions
        ' calls.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp_3_0B(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of 3_0B, using the same argument order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp_3_0B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error from the 3_0B call at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp_3_0BAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Short overload that defaults the state to Nothing.
        Me.fensavo_get_stop_transactions_order_erp_3_0BAsync(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' The cached delegate field is used only by 3_0B.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp_3_0BAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp_3_0BOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp_3_0BOperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp_3_0BOperationCompleted
        End If
        ' The 3_0B reply later arrives in the handler below.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_stop_transactions_order_erp_3_0BOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp_3_0BOperationCompleted(ByVal arg As Object)
        ' Raises 3_0B's event only when a handler is attached.
        If (Not (Me.fensavo_get_stop_transactions_order_erp_3_0BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base results in the 3_0B event-args type.
            RaiseEvent fensavo_get_stop_transactions_order_erp_3_0BCompleted(Me, New fensavo_get_stop_transactions_order_erp_3_0BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The V15_0 operation takes the same four parameters as 3_0 and 3_0B. Its name includes a
    ''' capital V that the server must match exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp_V15_0", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp_V15_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Sends the V15_0 request and waits for the reply.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp_V15_0", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp_V15_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts V15_0 without blocking; the same Date Kind rules apply to to_time.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp_V15_0", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp_V15_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and unwraps the V15_0 result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp_V15_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Defaults the state to Nothing for V15_0.
        Me.fensavo_get_stop_transactions_order_erp_V15_0Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the V15_0 callback on first use.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp_V15_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp_V15_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp_V15_0OperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp_V15_0OperationCompleted
        End If
        ' Starts V15_0 with the four arguments in declared order.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp_V15_0", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_stop_transactions_order_erp_V15_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp_V15_0OperationCompleted(ByVal arg As Object)
        ' Without a V15_0 subscriber, the result is dropped.
        If (Not (Me.fensavo_get_stop_transactions_order_erp_V15_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the V15_0 outcome to subscribers.
            RaiseEvent fensavo_get_stop_transactions_order_erp_V15_0Completed(Me, New fensavo_get_stop_transactions_order_erp_V15_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The only operation here with a fifth parameter. The Boolean is serialized as the literal
    ''' true or false under its own element after machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp_16_1_22", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp_16_1_22(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean) As System.Data.DataSet
        ' The Boolean is boxed into the Object array. Leaving it out would shift no other value
        ' but would drop that element from the request.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp_16_1_22", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp_16_1_22(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Boolean sits before callback and asyncState, so positional callers must insert it
        ' there.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp_16_1_22", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp_16_1_22(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the 16_1_22 reply like the others.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp_16_1_22Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean)
        ' Passes the Boolean through and defaults the state to Nothing.
        Me.fensavo_get_stop_transactions_order_erp_16_1_22Async(company_id, company_key, to_time, machine_id, bolCompress_records, Nothing)
    End Sub

    ''' <summary>
    ''' The userState parameter comes after the Boolean in this overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp_16_1_22Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp_16_1_22OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp_16_1_22OperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp_16_1_22OperationCompleted
        End If
        ' The five-item array must stay in step with the blocking and Begin forms of 16_1_22.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp_16_1_22", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records}, Me.fensavo_get_stop_transactions_order_erp_16_1_22OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp_16_1_22OperationCompleted(ByVal arg As Object)
        ' Raises the 16_1_22 event only when a handler is attached.
        If (Not (Me.fensavo_get_stop_transactions_order_erp_16_1_22CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the 16_1_22 outcome as is.
            RaiseEvent fensavo_get_stop_transactions_order_erp_16_1_22Completed(Me, New fensavo_get_stop_transactions_order_erp_16_1_22CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 3_0 stop-transactions operation, distinct from the 3_0 running-transactions operation
    ''' above that has the same parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp_3_0", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Sends the four-parameter 3_0 stop-transactions request and blocks until it completes.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the 3_0 stop-transactions operation.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Unwraps the 3_0 stop-transactions result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Defaults the state for the 3_0 stop-transactions call.
        Me.fensavo_get_stop_transactions_order_erp_3_0Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own cached delegate, separate from the running-transactions 3_0 field.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp_3_0OperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp_3_0OperationCompleted
        End If
        ' Starts the 3_0 stop-transactions call.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_stop_transactions_order_erp_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp_3_0OperationCompleted(ByVal arg As Object)
        ' Checks the 3_0 stop-transactions event for subscribers.
        If (Not (Me.fensavo_get_stop_transactions_order_erp_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the 3_0 stop-transactions outcome.
            RaiseEvent fensavo_get_stop_transactions_order_erp_3_0Completed(Me, New fensavo_get_stop_transactions_order_erp_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' erp24 is the third operation with the three-parameter, no-machine signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_transactions_order_erp24", _
     RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_stop_transactions_order_erp24(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' Sends the three-item erp24 request and waits for the reply.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_transactions_order_erp24", New Object() {company_id, company_key, to_time})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_stop_transactions_order_erp24(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of erp24 with the same three items.
        Return Me.BeginInvoke("fensavo_get_stop_transactions_order_erp24", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_stop_transactions_order_erp24(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Unwraps the erp24 result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_transactions_order_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Defaults the state for erp24.
        Me.fensavo_get_stop_transactions_order_erp24Async(company_id, company_key, to_time, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the erp24 callback on first use.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_transactions_order_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        If (Me.fensavo_get_stop_transactions_order_erp24OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_transactions_order_erp24OperationCompleted = AddressOf Me.Onfensavo_get_stop_transactions_order_erp24OperationCompleted
        End If
        ' Starts the erp24 call.
        Me.InvokeAsync("fensavo_get_stop_transactions_order_erp24", New Object() {company_id, company_key, to_time}, Me.fensavo_get_stop_transactions_order_erp24OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_transactions_order_erp24OperationCompleted(ByVal arg As Object)
        ' Without an erp24 subscriber, the result is dropped.
        If (Not (Me.fensavo_get_stop_transactions_order_erp24CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the erp24 outcome to subscribers.
            RaiseEvent fensavo_get_stop_transactions_order_erp24Completed(Me, New fensavo_get_stop_transactions_order_erp24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
