' Sends requests to a set of remote SOAP operations and hands back their DataSet, Boolean or
' String replies. The operations cover condition records, SQL text with a queue, a
' DataSet-returning SQL query, and several numbered work-order start operations. Each operation
' comes in up to three styles: a blocking call, a Begin/End pair, and an event-based Async call
' that finishes in a private On...OperationCompleted handler. Every style packs company_id and
' company_key first, then the remaining arguments, into an Object array in parameter order. It
' passes that array with the operation name string to SoapHttpClientProtocol, which finds the
' SoapDocumentMethodAttribute on the synchronous method of that name to shape the request. The
' Async style relies on a per-operation completion delegate field and Completed event of Service1,
' which the handlers read and raise.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_checklist_document_linkAsync(ByVal company_id As String, ByVal company_key As String, ByVal checklist_record_no As Integer, ByVal pdf_record_no As Integer)
        ' Forwards with userState Nothing. InvokeAsync tracks outstanding calls by their userState
        ' and counts Nothing as one shared state. So a second no-state call on this proxy, for any
        ' operation, started before the first completes is rejected rather than sent. Callers that
        ' overlap calls need the userState overload with a distinct object each time.
        Me.fensavo_update_checklist_document_linkAsync(company_id, company_key, checklist_record_no, pdf_record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_checklist_document_linkAsync(ByVal company_id As String, ByVal company_key As String, ByVal checklist_record_no As Integer, ByVal pdf_record_no As Integer, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call and kept in a field.
        ' Every later call for this operation passes that same delegate instance instead of
        ' building a new one.
        If (Me.fensavo_update_checklist_document_linkOperationCompleted Is Nothing) Then
            Me.fensavo_update_checklist_document_linkOperationCompleted = AddressOf Me.Onfensavo_update_checklist_document_linkOperationCompleted
        End If
        ' InvokeAsync returns at once. It captures the caller's SynchronizationContext, so the
        ' completion delegate and the Completed event run on that context, such as the UI thread
        ' in a Windows Forms app, or on a thread pool thread when there is none. The name string
        ' must match the proxy method that carries the SOAP attribute, because the base class
        ' looks up the request layout by that name.
        Me.InvokeAsync("fensavo_update_checklist_document_link", New Object() {company_id, company_key, checklist_record_no, pdf_record_no}, Me.fensavo_update_checklist_document_linkOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_checklist_document_linkOperationCompleted(ByVal arg As Object)
        ' This tests the hidden backing field that VB declares for the
        ' fensavo_update_checklist_document_linkCompleted event. With no handler attached, no
        ' event args are built, and the outcome of the call, including any error, is dropped
        ' without notice.
        If (Not (Me.fensavo_update_checklist_document_linkCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that InvokeAsync built. On success its Results
            ' array holds the return value at index 0. On failure its Error holds the exception,
            ' such as a SoapException for a server fault.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so a subscriber must
            ' check Error and Cancelled before reading the result.
            RaiseEvent fensavo_update_checklist_document_linkCompleted(Me, New fensavo_update_checklist_document_linkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_condition", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_condition(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Blocks the calling thread until the reply arrives or the proxy's own Timeout elapses; a
        ' SOAP fault or network failure is thrown from here. The array order must follow the
        ' method's parameter order, because the serializer writes each value under the element
        ' name of the parameter at the same position. Swapping company_id and company_key in the
        ' array would still compile and would send each value under the other's name.
        Dim results() As Object = Me.Invoke("fensavo_get_condition", New Object() {company_id, company_key, record_no})
        ' results(0) is the return value; out parameters would follow it, and this operation has
        ' none. If the reply holds no result, CType on Nothing yields Nothing for a DataSet rather
        ' than throwing, so callers should test for Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_condition(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback may run on a thread pool thread, not on the caller's context. asyncState
        ' comes back as IAsyncResult.AsyncState. Each Begin call must be paired with
        ' Endfensavo_get_condition to obtain the result or the exception.
        Return Me.BeginInvoke("fensavo_get_condition", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_condition(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the call finishes and rethrows any transport error or SOAP fault
        ' here, not in the Begin call. The IAsyncResult must come from Beginfensavo_get_condition
        ' on this same proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks exactly like the blocking call. A DataSet reply comes back from results(0), or
        ' Nothing when the reply carries no result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_conditionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Uses userState Nothing, so the one-outstanding-no-state-call rule for this proxy applies
        ' here too.
        Me.fensavo_get_conditionAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_conditionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Only the first event-based call for this operation assigns the field; later calls skip
        ' the assignment and reuse the stored delegate.
        If (Me.fensavo_get_conditionOperationCompleted Is Nothing) Then
            Me.fensavo_get_conditionOperationCompleted = AddressOf Me.Onfensavo_get_conditionOperationCompleted
        End If
        ' The userState given here is also the key that CancelAsync on this proxy uses to pick out
        ' this outstanding call. It comes back unchanged in the event args.
        Me.InvokeAsync("fensavo_get_condition", New Object() {company_id, company_key, record_no}, Me.fensavo_get_conditionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs only for calls started through fensavo_get_conditionAsync. The Begin/End pair reports
    ''' through its own AsyncCallback and never raises fensavo_get_conditionCompleted.
    ''' </summary>
    Private Sub Onfensavo_get_conditionOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_conditionCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always passing InvokeCompletedEventArgs as the state
            ' of the completion delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when InvokeAsync was called. A subscriber may touch
            ' UI controls directly only when the call was started from the UI thread.
            RaiseEvent fensavo_get_conditionCompleted(Me, New fensavo_get_conditionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_queue_sql", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_queue_sql(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal timeout As Integer, ByVal retry_count As Integer) As Boolean
        ' strSql and timeout travel as plain request elements. timeout is a value the server
        ' receives, not the proxy's HTTP Timeout property, which still limits how long this
        ' blocking call waits. For example, a call with a sqlText string, 30 and 3 sends five
        ' elements in the order company_id, company_key, strSql, timeout, retry_count.
        Dim results() As Object = Me.Invoke("fensavo_queue_sql", New Object() {company_id, company_key, strSql, timeout, retry_count})
        ' In Visual Basic, CType of a Nothing object to Boolean gives False. So False alone does
        ' not show whether the server answered False or returned no value.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_queue_sql(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal timeout As Integer, ByVal retry_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Serialized from the same array order as the synchronous call; the attribute on
        ' fensavo_queue_sql supplies the SOAP action and namespaces for this call too.
        Return Me.BeginInvoke("fensavo_queue_sql", New Object() {company_id, company_key, strSql, timeout, retry_count}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_queue_sql(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Must receive the IAsyncResult returned by Beginfensavo_queue_sql on this proxy, because
        ' the reply is unpacked by that operation's layout before the Boolean cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean unpacking as the blocking call; a Nothing result again becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_queue_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal timeout As Integer, ByVal retry_count As Integer)
        ' Uses userState Nothing, so overlapping this with another no-state call on the proxy is
        ' rejected.
        Me.fensavo_queue_sqlAsync(company_id, company_key, strSql, timeout, retry_count, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_queue_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal timeout As Integer, ByVal retry_count As Integer, ByVal userState As Object)
        If (Me.fensavo_queue_sqlOperationCompleted Is Nothing) Then
            Me.fensavo_queue_sqlOperationCompleted = AddressOf Me.Onfensavo_queue_sqlOperationCompleted
        End If
        ' The completion delegate is shared by every fensavo_queue_sqlAsync call on this proxy.
        ' Only userState tells overlapping calls apart when the event fires.
        Me.InvokeAsync("fensavo_queue_sql", New Object() {company_id, company_key, strSql, timeout, retry_count}, Me.fensavo_queue_sqlOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class completion into fensavo_queue_sqlCompleted. The Boolean outcome in
    ''' invokeArgs.Results(0) is meaningful only when Error is Nothing and Cancelled is False.
    ''' </summary>
    Private Sub Onfensavo_queue_sqlOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_queue_sqlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_queue_sqlCompleted(Me, New fensavo_queue_sqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sql_queue", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_sql_queue(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The request carries just the two leading elements, with no filter or paging arguments.
        ' Whatever the server returns for that pair arrives as one DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_sql_queue", New Object() {company_id, company_key})
        ' Returns Nothing when the reply has no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_sql_queue(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same two-element request on a background request; the caller's callback
        ' receives the IAsyncResult and must call Endfensavo_get_sql_queue to get the DataSet.
        Return Me.BeginInvoke("fensavo_get_sql_queue", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_sql_queue(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A fault raised while reading the queue is rethrown at this call, not in the callback's
        ' caller.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sql_queueAsync(ByVal company_id As String, ByVal company_key As String)
        ' Uses userState Nothing, so the shared no-state slot on this proxy must be free.
        Me.fensavo_get_sql_queueAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sql_queueAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily creates the completion delegate for this operation on first use, as the other
        ' Async methods do for theirs.
        If (Me.fensavo_get_sql_queueOperationCompleted Is Nothing) Then
            Me.fensavo_get_sql_queueOperationCompleted = AddressOf Me.Onfensavo_get_sql_queueOperationCompleted
        End If
        ' Completion arrives on the SynchronizationContext captured at this call, through
        ' Onfensavo_get_sql_queueOperationCompleted.
        Me.InvokeAsync("fensavo_get_sql_queue", New Object() {company_id, company_key}, Me.fensavo_get_sql_queueOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_sql_queueOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_sql_queueCompletedEvent) Is Nothing) Then
            ' Unpacks the base-class completion; Results(0) is the DataSet only on success.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the reply through the event args built from these four values.
            RaiseEvent fensavo_get_sql_queueCompleted(Me, New fensavo_get_sql_queueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sql_queue", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_sql_queue(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal retry_counter As Integer, ByVal error_message As String) As Boolean
        ' record_no, retry_counter and error_message go out exactly as given. The proxy checks no
        ' range or content, so a negative record_no or a Nothing error_message reaches the
        ' serializer unchanged.
        Dim results() As Object = Me.Invoke("fensavo_update_sql_queue", New Object() {company_id, company_key, record_no, retry_counter, error_message})
        ' As with the other Boolean replies, a Nothing result converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_sql_queue(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal retry_counter As Integer, ByVal error_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The five-element array order matches the synchronous method's parameters, which the base
        ' class uses to name each element.
        Return Me.BeginInvoke("fensavo_update_sql_queue", New Object() {company_id, company_key, record_no, retry_counter, error_message}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_sql_queue(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure of the update here, so callers must wrap this call, not only the
        ' Begin call, in their error handling.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_sql_queueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal retry_counter As Integer, ByVal error_message As String)
        ' Uses userState Nothing, so it cannot overlap another no-state call on this proxy.
        Me.fensavo_update_sql_queueAsync(company_id, company_key, record_no, retry_counter, error_message, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_sql_queueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal retry_counter As Integer, ByVal error_message As String, ByVal userState As Object)
        ' The delegate field is assigned once and then reused for every later
        ' fensavo_update_sql_queueAsync call.
        If (Me.fensavo_update_sql_queueOperationCompleted Is Nothing) Then
            Me.fensavo_update_sql_queueOperationCompleted = AddressOf Me.Onfensavo_update_sql_queueOperationCompleted
        End If
        ' The userState passed here comes back in the event args and is the only value that links
        ' a completion to its own record_no when several updates run at once.
        Me.InvokeAsync("fensavo_update_sql_queue", New Object() {company_id, company_key, record_no, retry_counter, error_message}, Me.fensavo_update_sql_queueOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_sql_queueOperationCompleted(ByVal arg As Object)
        ' With no subscriber to fensavo_update_sql_queueCompleted, the Boolean outcome and any
        ' error of an async update go unseen.
        If (Not (Me.fensavo_update_sql_queueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the base-class outcome into the operation-specific args for subscribers.
            RaiseEvent fensavo_update_sql_queueCompleted(Me, New fensavo_update_sql_queueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_old_sql_queue", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_old_sql_queue(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The reply is read as a DataSet, not a Boolean, so callers get tables back from this call
        ' rather than a success flag.
        Dim results() As Object = Me.Invoke("fensavo_delete_old_sql_queue", New Object() {company_id, company_key})
        ' A reply with no DataSet yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_old_sql_queue(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin/End counterpart of the two-element request; completion runs on the callback's
        ' thread, not on a captured context.
        Return Me.BeginInvoke("fensavo_delete_old_sql_queue", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_old_sql_queue(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be paired with Beginfensavo_delete_old_sql_queue on the same proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_old_sql_queueAsync(ByVal company_id As String, ByVal company_key As String)
        ' Uses userState Nothing, so only one such no-state call may be outstanding on this proxy.
        Me.fensavo_delete_old_sql_queueAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_old_sql_queueAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_delete_old_sql_queueOperationCompleted Is Nothing) Then
            ' Built on first use and kept, so every later call shares this delegate.
            Me.fensavo_delete_old_sql_queueOperationCompleted = AddressOf Me.Onfensavo_delete_old_sql_queueOperationCompleted
        End If
        ' Finishes through Onfensavo_delete_old_sql_queueOperationCompleted on the captured
        ' context.
        Me.InvokeAsync("fensavo_delete_old_sql_queue", New Object() {company_id, company_key}, Me.fensavo_delete_old_sql_queueOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_old_sql_queueOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_old_sql_queueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a subscriber exists; otherwise the returned DataSet is discarded.
            RaiseEvent fensavo_delete_old_sql_queueCompleted(Me, New fensavo_delete_old_sql_queueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_overview_16_1_55", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_execute_sql_overview_16_1_55(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String, ByVal timeout As Integer) As System.Data.DataSet
        ' sql_query is sent as one string element. The serializer XML-encodes characters such as <
        ' and & so the text arrives unchanged. timeout is again a request value apart from the
        ' proxy's HTTP Timeout. If the server takes longer than the proxy's Timeout, this blocking
        ' call ends with an exception on the client while the server may still be running the
        ' query.
        Dim results() As Object = Me.Invoke("fensavo_execute_sql_overview_16_1_55", New Object() {company_id, company_key, sql_query, timeout})
        ' The DataSet comes back whole in one reply, so a large result is held fully in memory
        ' before this line returns.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_execute_sql_overview_16_1_55(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String, ByVal timeout As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four-element request as the blocking call, started without blocking; the result is
        ' read through Endfensavo_execute_sql_overview_16_1_55.
        Return Me.BeginInvoke("fensavo_execute_sql_overview_16_1_55", New Object() {company_id, company_key, sql_query, timeout}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_execute_sql_overview_16_1_55(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any fault from running the query surfaces here as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_execute_sql_overview_16_1_55Async(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String, ByVal timeout As Integer)
        ' Uses userState Nothing, so it cannot overlap another no-state call on this proxy.
        Me.fensavo_execute_sql_overview_16_1_55Async(company_id, company_key, sql_query, timeout, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_execute_sql_overview_16_1_55Async(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String, ByVal timeout As Integer, ByVal userState As Object)
        If (Me.fensavo_execute_sql_overview_16_1_55OperationCompleted Is Nothing) Then
            ' Created once and reused by every later call of this Async method.
            Me.fensavo_execute_sql_overview_16_1_55OperationCompleted = AddressOf Me.Onfensavo_execute_sql_overview_16_1_55OperationCompleted
        End If
        ' Completes on the context captured here, which matters when a subscriber binds the
        ' returned DataSet to UI controls.
        Me.InvokeAsync("fensavo_execute_sql_overview_16_1_55", New Object() {company_id, company_key, sql_query, timeout}, Me.fensavo_execute_sql_overview_16_1_55OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_execute_sql_overview_16_1_55OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_execute_sql_overview_16_1_55CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the DataSet only through the event args; Results(0) holds it only
            ' when Error is Nothing.
            RaiseEvent fensavo_execute_sql_overview_16_1_55Completed(Me, New fensavo_execute_sql_overview_16_1_55CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_55", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_55(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' Sends nine values in this exact order. The three Boolean flags sit among the strings, so
        ' swapping start_order_by_part and bolCluster_orders in the array would still compile and
        ' would send the wrong flags to the server.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_55", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' The String reply is passed back as received; the proxy gives no meaning to empty text or
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_start_work_order_16_1_55(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same nine-element order as the blocking call, sent without blocking.
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_55", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_start_work_order_16_1_55(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any server fault from the start request at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply text unchanged, or Nothing when there is none.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_55Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Forwards all nine values with userState Nothing, so only one no-state call may be
        ' outstanding on this proxy.
        Me.fensavo_start_work_order_16_1_55Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_55Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        If (Me.fensavo_start_work_order_16_1_55OperationCompleted Is Nothing) Then
            ' The handler is bound once here and reused for later calls of this operation.
            Me.fensavo_start_work_order_16_1_55OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_55OperationCompleted
        End If
        ' The userState comes back in the event args and is what tells apart several work orders
        ' started through this method at once.
        Me.InvokeAsync("fensavo_start_work_order_16_1_55", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_55OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_start_work_order_16_1_55OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_start_work_order_16_1_55CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The String reply is reachable through the event args, valid only when Error is
            ' Nothing and Cancelled is False.
            RaiseEvent fensavo_start_work_order_16_1_55Completed(Me, New fensavo_start_work_order_16_1_55CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_65", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_65(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' The argument list matches fensavo_start_work_order_16_1_55 exactly. Only the operation
        ' name string chooses which server operation runs. A copied call must have its name
        ' changed in the attribute and in Invoke, BeginInvoke and InvokeAsync, or it silently
        ' reaches the older operation.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_65", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' Returns the server's text unchanged; the proxy gives no meaning to its content.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_start_work_order_16_1_65(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same nine-element order as the blocking _65 call, started without blocking.
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_65", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_start_work_order_16_1_65(ByVal asyncResult As System.IAsyncResult) As String
        ' Must be given the IAsyncResult from Beginfensavo_start_work_order_16_1_65, not from
        ' another start variant.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_65Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Forwards with userState Nothing, with the same one-outstanding-call limit on this proxy.
        Me.fensavo_start_work_order_16_1_65Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_65Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        If (Me.fensavo_start_work_order_16_1_65OperationCompleted Is Nothing) Then
            ' Bound on first use, then reused for every later _65 async call.
            Me.fensavo_start_work_order_16_1_65OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_65OperationCompleted
        End If
        ' Completion is posted to the context captured at this call.
        Me.InvokeAsync("fensavo_start_work_order_16_1_65", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_65OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_start_work_order_16_1_65OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_start_work_order_16_1_65CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a subscriber exists; otherwise the reply text and any error are
            ' dropped.
            RaiseEvent fensavo_start_work_order_16_1_65Completed(Me, New fensavo_start_work_order_16_1_65CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_74", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_74(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' Callers pick among the _55, _65, _74 and _80 start operations only by which method they
        ' call. The proxy never falls back from one operation to another, so an operation the
        ' server does not provide ends this call with an exception from Invoke.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_74", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' Returns the server's text without interpreting it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_start_work_order_16_1_74(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Nine-element request started without blocking; its result is read through
        ' Endfensavo_start_work_order_16_1_74.
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_74", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_start_work_order_16_1_74(ByVal asyncResult As System.IAsyncResult) As String
        ' Faults from the _74 operation surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_74Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Forwards with userState Nothing, subject to the shared no-state slot on this proxy.
        Me.fensavo_start_work_order_16_1_74Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_74Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        If (Me.fensavo_start_work_order_16_1_74OperationCompleted Is Nothing) Then
            ' The delegate is stored on first use and shared by later _74 async calls.
            Me.fensavo_start_work_order_16_1_74OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_74OperationCompleted
        End If
        ' The userState is the only link between this call and its completion when calls overlap.
        Me.InvokeAsync("fensavo_start_work_order_16_1_74", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_74OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_start_work_order_16_1_74OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_start_work_order_16_1_74CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the outcome into the _74 event args for subscribers.
            RaiseEvent fensavo_start_work_order_16_1_74Completed(Me, New fensavo_start_work_order_16_1_74CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_80", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' Sends the same nine values in the same order as the other start variants; only the
        ' operation name differs.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_80", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' Returns the reply text unchanged, or Nothing when the server sends none.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_start_work_order_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the _80 request without blocking; completion runs on the callback's thread.
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_80", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_start_work_order_16_1_80(ByVal asyncResult As System.IAsyncResult) As String
        ' Must be given the IAsyncResult from Beginfensavo_start_work_order_16_1_80 on this proxy;
        ' faults are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_start_work_order_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Forwards all nine values with userState Nothing, so the one-outstanding-no-state-call
        ' rule for this proxy applies here as well.
        Me.fensavo_start_work_order_16_1_80Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub
    
End Class
