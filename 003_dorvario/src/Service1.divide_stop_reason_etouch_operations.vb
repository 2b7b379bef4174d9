' Client proxy members that call operations on a remote SOAP web service: log-book list queries,
' stop-reason updates, splitting a stop, and the asynchronous side of a transaction-status update.
' Most operations can be called in several ways. A blocking method packs its arguments into an
' object array, passes it to the base class's Invoke and casts element 0 of the reply. A Begin/End
' pair follows the IAsyncResult pattern. An Async method sends its completion through a lazily
' cached callback field to a private handler, which raises a Completed event. The base class finds
' each operation's serialization metadata by its name string, so every name and argument array
' must match the attributed blocking method.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Convenience overload that forwards Nothing as the user state to the full overload below, so
    ''' the caller cannot later pick this particular call out when cancelling by state.
    ''' </summary>
    Public Overloads Sub fensavo_update_transaction_status_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String)
        Me.fensavo_update_transaction_status_3_0_SAsync(company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who, Nothing)
    End Sub

    ''' <summary>
    ''' Full event-based overload; it returns immediately and reports the outcome only through the
    ''' Completed event. A non-Nothing userState must differ from that of any call still pending on
    ''' this proxy, because the base class rejects a duplicate state.
    ''' </summary>
    Public Overloads Sub fensavo_update_transaction_status_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String, ByVal userState As Object)
        ' The completion delegate is created on first use and then cached in the field, so later
        ' calls reuse one delegate instead of allocating a new one each time. Two threads racing
        ' here would both store an equivalent delegate, which gives the same outcome.
        If (Me.fensavo_update_transaction_status_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_update_transaction_status_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_transaction_status_3_0_SOperationCompleted
        End If
        ' The nine values are serialized in array order against the parameter list of the
        ' operation named by the string, so their order here must match it exactly. When the reply
        ' arrives, the cached delegate is posted back through the synchronization context captured
        ' at this call, if there is one.
        Me.InvokeAsync("fensavo_update_transaction_status_3_0_S", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who}, Me.fensavo_update_transaction_status_3_0_SOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the completion as Object because it comes through a SendOrPostCallback. InvokeAsync
    ''' supplies an InvokeCompletedEventArgs, which is why the cast below is expected to succeed.
    ''' </summary>
    Private Sub Onfensavo_update_transaction_status_3_0_SOperationCompleted(ByVal arg As Object)
        ' Checks the hidden backing field of the event to see whether anyone has subscribed. With
        ' no handler attached, the results, any error and the cancel flag are discarded, so a
        ' failed call passes silently unless a handler is attached before it completes.
        If (Not (Me.fensavo_update_transaction_status_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the reply's value array, with the return value at index 0. Error holds
            ' any exception raised during the call, such as a SOAP fault, and Cancelled reports
            ' cancellation by userState. All of these are handed on unchanged to the typed event
            ' arguments.
            RaiseEvent fensavo_update_transaction_status_3_0_SCompleted(Me, New fensavo_update_transaction_status_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped style: the request body is one element named after the operation in
    ''' the request namespace, with one child element per parameter in declaration order. Renaming
    ''' or reordering parameters therefore changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_log_book_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the reply arrives or the proxy's Timeout elapses.
        ' It throws on transport failures and on a SOAP fault returned by the server. date_time is
        ' written as an XML dateTime and choice as an int.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_list", New Object() {company_id, company_key, choice, department_id, machine, category, employee, date_time, status})
        ' Index 0 of the reply array is the operation's return value. The cast yields Nothing if
        ' the reply held no data set and throws InvalidCastException if it held some other type.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Start half of the IAsyncResult pattern: the request is sent without blocking, and callback
    ''' runs when the reply is ready, with asyncState available as AsyncState on the returned
    ''' result.
    ''' </summary>
    Public Function Beginfensavo_get_log_book_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_log_book_list", New Object() {company_id, company_key, choice, department_id, machine, category, employee, date_time, status}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be given the IAsyncResult from the matching Begin call. It blocks if that call has not
    ''' finished yet, and it rethrows any error from sending or receiving, so the exception surfaces
    ''' here rather than in the callback.
    ''' </summary>
    Public Function Endfensavo_get_log_book_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke returns the same shape of array as Invoke, so the unpacking below matches the
        ' blocking method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the user state, so several of these calls may be pending at once without
    ''' clashing.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String)
        Me.fensavo_get_log_book_listAsync(company_id, company_key, choice, department_id, machine, category, employee, date_time, status, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the log-book list call. Its result arrives as a DataSet inside the
    ''' Completed event arguments rather than as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal userState As Object)
        ' Lazily caches the completion delegate for this operation; the field is shared by all
        ' Async calls of this operation on the same proxy instance.
        If (Me.fensavo_get_log_book_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_listOperationCompleted = AddressOf Me.Onfensavo_get_log_book_listOperationCompleted
        End If
        ' The operation name string must match the attributed blocking method, because the base
        ' class looks up its serialization metadata by this name. A typo would fail only at run
        ' time, not at compile time.
        Me.InvokeAsync("fensavo_get_log_book_list", New Object() {company_id, company_key, choice, department_id, machine, category, employee, date_time, status}, Me.fensavo_get_log_book_listOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler that bridges the base class's untyped callback to the typed Completed
    ''' event of the log-book list operation.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_listOperationCompleted(ByVal arg As Object)
        ' No event arguments are built when there are no subscribers, so an unobserved failure is
        ' dropped without any trace.
        If (Not (Me.fensavo_get_log_book_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments wrap the raw results array. The DataSet sits at index 0 of
            ' invokeArgs.Results.
            RaiseEvent fensavo_get_log_book_listCompleted(Me, New fensavo_get_log_book_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Variant 2_4_A replaces the single category of the plain log-book list with paired
    ''' category_from/category_to values and adds tool_from/tool_to. It therefore sends twelve
    ''' values instead of nine, and date_time stays at position 9.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_list_2_4_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_log_book_list_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String) As System.Data.DataSet
        ' Every argument here is a String except choice and date_time, so swapping two of them,
        ' for example category_to and employee, would still compile and serialize. Each value
        ' would then reach the server under the wrong element name, so the array must follow the
        ' signature exactly.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_list_2_4_A", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to})
        ' Same unpacking as the other list calls: element 0 cast to DataSet, Nothing when the
        ' reply had no data set.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The twelve operation arguments are followed by callback and asyncState, which are never sent
    ''' to the server; they only drive the local completion.
    ''' </summary>
    Public Function Beginfensavo_get_log_book_list_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_log_book_list_2_4_A", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pair this only with a result from Beginfensavo_get_log_book_list_2_4_A. A result from
    ''' another Begin method would be unpacked with the wrong expectations.
    ''' </summary>
    Public Function Endfensavo_get_log_book_list_2_4_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState to the thirteen-parameter overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String)
        Me.fensavo_get_log_book_list_2_4_AAsync(company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to, Nothing)
    End Sub

    ''' <summary>
    ''' Each variant has its own cached delegate field and its own event, so subscribers to 2_4_A
    ''' are not notified when 2_4_B, C or D complete.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal userState As Object)
        If (Me.fensavo_get_log_book_list_2_4_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_list_2_4_AOperationCompleted = AddressOf Me.Onfensavo_get_log_book_list_2_4_AOperationCompleted
        End If
        ' Same twelve-value array as the blocking form. Keeping the three copies of it (blocking,
        ' Begin, Async) in step is required whenever a parameter is added or reordered.
        Me.InvokeAsync("fensavo_get_log_book_list_2_4_A", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, Me.fensavo_get_log_book_list_2_4_AOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the 2_4_A Completed event with the reply, any error and the cancel flag, but only
    ''' when a handler is subscribed.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_list_2_4_AOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_list_2_4_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_list_2_4_ACompleted(Me, New fensavo_get_log_book_list_2_4_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Variant 2_4_B has exactly the same parameters and return type as 2_4_A. Only the operation
    ''' name and action differ, so any difference in behaviour lies on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_list_2_4_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_log_book_list_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String) As System.Data.DataSet
        ' The operation name string selects the B operation. Copying this block to add a variant
        ' needs this string, the attribute and the three arrays to be changed together.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_list_2_4_B", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of 2_4_B; the request is in flight as soon as this returns.
    ''' </summary>
    Public Function Beginfensavo_get_log_book_list_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_log_book_list_2_4_B", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any failure from the B call, such as a SOAP fault returned by the server.
    ''' </summary>
    Public Function Endfensavo_get_log_book_list_2_4_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String)
        Me.fensavo_get_log_book_list_2_4_BAsync(company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to, Nothing)
    End Sub

    ''' <summary>
    ''' Shares the pattern of the other Async methods but uses its own fields, so pending B calls
    ''' can be cancelled independently of A calls that use a different userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal userState As Object)
        If (Me.fensavo_get_log_book_list_2_4_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_list_2_4_BOperationCompleted = AddressOf Me.Onfensavo_get_log_book_list_2_4_BOperationCompleted
        End If
        ' Twelve values again. The tool range comes last, after status, matching the parameter
        ' order.
        Me.InvokeAsync("fensavo_get_log_book_list_2_4_B", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, Me.fensavo_get_log_book_list_2_4_BOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for 2_4_B; the cast to InvokeCompletedEventArgs relies on the argument
    ''' InvokeAsync supplies.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_list_2_4_BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_list_2_4_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_list_2_4_BCompleted(Me, New fensavo_get_log_book_list_2_4_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Variant 2_4_C, with the same twelve-value request and DataSet reply as A and B.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_list_2_4_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_log_book_list_2_4_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String) As System.Data.DataSet
        ' Blocks until the C reply arrives; a server fault surfaces as an exception here, not as
        ' an empty DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_list_2_4_C", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to})
        ' A reply with no data set gives Nothing, so callers should check before reading tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of 2_4_C. Calling it twice without matching End calls leaves both requests
    ''' outstanding.
    ''' </summary>
    Public Function Beginfensavo_get_log_book_list_2_4_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_log_book_list_2_4_C", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form of 2_4_C; it blocks until the reply is available.
    ''' </summary>
    Public Function Endfensavo_get_log_book_list_2_4_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the user state to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String)
        Me.fensavo_get_log_book_list_2_4_CAsync(company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to, Nothing)
    End Sub

    ''' <summary>
    ''' Starts 2_4_C without blocking; the outcome is reported only by its Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal userState As Object)
        If (Me.fensavo_get_log_book_list_2_4_COperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_list_2_4_COperationCompleted = AddressOf Me.Onfensavo_get_log_book_list_2_4_COperationCompleted
        End If
        ' Uses the cached C delegate, so completion reaches the C handler and not the handler of
        ' another variant.
        Me.InvokeAsync("fensavo_get_log_book_list_2_4_C", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, Me.fensavo_get_log_book_list_2_4_COperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the C event only when subscribed; the error and cancel flag travel inside the event
    ''' arguments.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_list_2_4_COperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_list_2_4_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_list_2_4_CCompleted(Me, New fensavo_get_log_book_list_2_4_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Variant 2_4_D, the last of the four twelve-parameter log-book variants, each of which
    ''' differs only in its operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_list_2_4_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_log_book_list_2_4_D(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String) As System.Data.DataSet
        ' Sends the D request synchronously, with the arguments in declaration order.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_list_2_4_D", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to})
        ' Returns element 0 cast to DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of 2_4_D; callback may run on a different thread from the caller.
    ''' </summary>
    Public Function Beginfensavo_get_log_book_list_2_4_D(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_log_book_list_2_4_D", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the D reply is available and rethrows any failure from the call.
    ''' </summary>
    Public Function Endfensavo_get_log_book_list_2_4_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String)
        Me.fensavo_get_log_book_list_2_4_DAsync(company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based D call; the user state rules described for the other Async methods apply.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_list_2_4_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department_id As String, ByVal machine As String, ByVal category_from As String, ByVal category_to As String, ByVal employee As String, ByVal date_time As Date, ByVal status As String, ByVal tool_from As String, ByVal tool_to As String, ByVal userState As Object)
        If (Me.fensavo_get_log_book_list_2_4_DOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_list_2_4_DOperationCompleted = AddressOf Me.Onfensavo_get_log_book_list_2_4_DOperationCompleted
        End If
        ' The final argument array of the D family; it is identical in order to A, B and C.
        Me.InvokeAsync("fensavo_get_log_book_list_2_4_D", New Object() {company_id, company_key, choice, department_id, machine, category_from, category_to, employee, date_time, status, tool_from, tool_to}, Me.fensavo_get_log_book_list_2_4_DOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for D. An exception thrown by a subscriber propagates out of this
    ''' handler, on whichever context the completion was posted to.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_list_2_4_DOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_list_2_4_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_list_2_4_DCompleted(Me, New fensavo_get_log_book_list_2_4_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Stop-reason update keyed by machine_id and stop_number. It sends both the new reason and
    ''' old_stop_reason, plus who, and the server answers with a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_eTouch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_stop_reason_eTouch(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Seven values in order. stop_number is the only non-string argument and is sent as an
        ' int.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_eTouch", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who})
        ' Element 0 is cast to String. With Option Strict Off, a non-string value would be
        ' converted rather than rejected, and Nothing passes through as Nothing.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the stop-reason update, using the same seven values as the blocking call.
    ''' </summary>
    Public Function Beginfensavo_update_stop_reason_eTouch(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_reason_eTouch", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the server's string reply. Any failure is thrown here instead of being returned as
    ''' text.
    ''' </summary>
    Public Function Endfensavo_update_stop_reason_eTouch(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards Nothing as userState to the eight-parameter overload.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_reason_eTouchAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_reason_eTouchAsync(company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based stop-reason update; the reply string arrives in the Completed event arguments.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_reason_eTouchAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_update_stop_reason_eTouchOperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_reason_eTouchOperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_eTouchOperationCompleted
        End If
        ' The array order must match the blocking method: machine_id, then stop_number, then new
        ' and old reason, then who.
        Me.InvokeAsync("fensavo_update_stop_reason_eTouch", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_reason_eTouchOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the stop-reason update; without a subscriber, the server's reply
    ''' string is discarded.
    ''' </summary>
    Private Sub Onfensavo_update_stop_reason_eTouchOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_stop_reason_eTouchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_stop_reason_eTouchCompleted(Me, New fensavo_update_stop_reason_eTouchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 3_0 stop-reason update takes the same seven arguments as the plain update but targets a
    ''' separately named operation, so the two cannot be swapped by changing only the call site's
    ''' arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_eTouch_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_stop_reason_eTouch_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String) As String
        ' Same seven-value array as the plain update; only the name string differs.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_eTouch_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who})
        ' Returns the reply string, or Nothing if the reply carried none.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the 3_0 update.
    ''' </summary>
    Public Function Beginfensavo_update_stop_reason_eTouch_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_reason_eTouch_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who}, callback, asyncState)
    End Function

    ''' <summary>
    ''' End form of the 3_0 update; it must receive the result from
    ''' Beginfensavo_update_stop_reason_eTouch_3_0.
    ''' </summary>
    Public Function Endfensavo_update_stop_reason_eTouch_3_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_reason_eTouch_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String)
        Me.fensavo_update_stop_reason_eTouch_3_0Async(company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based 3_0 update with its own cached delegate and event.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_reason_eTouch_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_update_stop_reason_eTouch_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_reason_eTouch_3_0OperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_eTouch_3_0OperationCompleted
        End If
        ' Sends the seven values without blocking; completion goes to the 3_0 handler below.
        Me.InvokeAsync("fensavo_update_stop_reason_eTouch_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_reason_eTouch_3_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the 3_0 Completed event with the reply, any error and the cancel flag, but only if a
    ''' handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_stop_reason_eTouch_3_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_stop_reason_eTouch_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_stop_reason_eTouch_3_0Completed(Me, New fensavo_update_stop_reason_eTouch_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 3_0_R update sends a whole DataSet of stop reasons in one request instead of one stop
    ''' per call, together with strIP. The DataSet is serialized into the request body, so its size
    ''' directly affects the request size.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_eTouch_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_stop_reason_eTouch_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String) As String
        ' Four values: the two company strings, the DataSet and strIP. Changes made to the DataSet
        ' after this call starts are not part of the request once it has been serialized.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_eTouch_3_0_R", New Object() {company_id, company_key, dsStop_reason, strIP})
        ' The reply is a single string for the whole batch, taken from element 0.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the batch update. The caller should not modify dsStop_reason until the request
    ''' has been written.
    ''' </summary>
    Public Function Beginfensavo_update_stop_reason_eTouch_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_stop_reason_eTouch_3_0_R", New Object() {company_id, company_key, dsStop_reason, strIP}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the batch reply string or rethrows the failure.
    ''' </summary>
    Public Function Endfensavo_update_stop_reason_eTouch_3_0_R(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_reason_eTouch_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String)
        Me.fensavo_update_stop_reason_eTouch_3_0_RAsync(company_id, company_key, dsStop_reason, strIP, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based batch update; the DataSet is serialized on the asynchronous path, so the same
    ''' caution about modifying it applies.
    ''' </summary>
    Public Overloads Sub fensavo_update_stop_reason_eTouch_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String, ByVal userState As Object)
        If (Me.fensavo_update_stop_reason_eTouch_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_reason_eTouch_3_0_ROperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_eTouch_3_0_ROperationCompleted
        End If
        ' Four-value array matching the blocking method's parameters.
        Me.InvokeAsync("fensavo_update_stop_reason_eTouch_3_0_R", New Object() {company_id, company_key, dsStop_reason, strIP}, Me.fensavo_update_stop_reason_eTouch_3_0_ROperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the batch update; it raises the 3_0_R event only when subscribed.
    ''' </summary>
    Private Sub Onfensavo_update_stop_reason_eTouch_3_0_ROperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_stop_reason_eTouch_3_0_RCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_stop_reason_eTouch_3_0_RCompleted(Me, New fensavo_update_stop_reason_eTouch_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Splits one stop, identified by machine_id and stop_number, into two parts. Each part has its
    ''' own new/old reason pair, and stop_date1 and start_date2 mark the boundary. This operation is
    ''' available here only as a blocking call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_divide_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_divide_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason1 As String, ByVal old_stop_reason1 As String, ByVal stop_reason2 As String, ByVal old_stop_reason2 As String, ByVal stop_date1 As Date, ByVal start_date2 As Date, ByVal who As String) As String
        ' Eleven values in order; the two Date values sit at positions 8 and 9 (zero-based) and
        ' are sent as XML dateTime. Because reason1/old1 and reason2/old2 are all strings,
        ' swapping a pair would compile and send the reasons under the wrong elements.
        Dim results() As Object = Me.Invoke("fensavo_divide_stop_reason", New Object() {company_id, company_key, machine_id, stop_number, stop_reason1, old_stop_reason1, stop_reason2, old_stop_reason2, stop_date1, start_date2, who})
        ' Returns the server's reply string from element 0. A SOAP fault is thrown by Invoke
        ' before this line is reached.
        Return CType(results(0), String)
    End Function

End Class
