' Client-side SOAP calls for list rows and for linking scrap reason codes to machines, offered in
' synchronous, Begin/End and event-based styles over the SoapHttpClientProtocol base. A
' synchronous method packs its arguments into an object array in parameter order, sends it with
' Invoke under the action named in its SoapDocumentMethod attribute, and casts the first returned
' value to a DataSet or a Boolean. The Begin and End pair splits that same request around an
' IAsyncResult, so End must get the handle its own Begin returned. The full Async overloads build
' a completion delegate for their operation on first use and start the call with InvokeAsync; the
' matching On...OperationCompleted handler wraps the outcome in a typed event argument and raises
' the Completed event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Begin half of the asynchronous pair for the eight-value create operation. callback and
        ''' asyncState go only to BeginInvoke and are not serialized, so the request carries exactly
        ''' eight values.
        ''' </summary>
        Public Function Beginfensavo_create_list_row_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string names the remote operation, and the base class looks up the SOAP action
            ' and wrapper element from it, so it must match exactly. Values are bound by position,
            ' not by name, so the array must keep the order company_id, company_key,
            ' list_record_link, text, value, use_sql_query, sql_query_record_no, status.
            Return Me.BeginInvoke("fensavo_create_list_row_21_11_0", New Object() {company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by Beginfensavo_create_list_row_21_11_0. Call this once
        ''' per Begin, even when the result is not wanted, so that any failure is observed.
        ''' </summary>
        Public Function Endfensavo_create_list_row_21_11_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the reply if it has not arrived yet. It rethrows any transport
            ' error or SOAP fault raised while the call ran, which is why a skipped End hides
            ' failures.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the operation's return value. Under Option Strict Off, CType
            ' converts at run time: a reply that is not a DataSet throws InvalidCastException
            ' here, and a missing value gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload. It forwards every argument unchanged and passes Nothing as the
        ''' user state.
        ''' </summary>
        Public Overloads Sub fensavo_create_list_row_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer)
            Me.fensavo_create_list_row_21_11_0Async(company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The outcome arrives later through the
        ''' fensavo_create_list_row_21_11_0Completed event, not through a return value.
        ''' </summary>
        Public Overloads Sub fensavo_create_list_row_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer, ByVal userState As Object)
            ' The delegate is created only on the first call and reused afterwards, so later calls
            ' allocate no new delegate.
            If (Me.fensavo_create_list_row_21_11_0OperationCompleted Is Nothing) Then
                Me.fensavo_create_list_row_21_11_0OperationCompleted = AddressOf Me.Onfensavo_create_list_row_21_11_0OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' delegate runs there, for example on the UI thread of a forms application. userState
            ' comes back unchanged in the event args, which lets a caller tell overlapping calls
            ' apart.
            Me.InvokeAsync("fensavo_create_list_row_21_11_0", New Object() {company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no, status}, Me.fensavo_create_list_row_21_11_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object and converts it into
        ''' this operation's own event argument type.
        ''' </summary>
        Private Sub Onfensavo_create_list_row_21_11_0OperationCompleted(ByVal arg As Object)
            ' VB exposes an event's backing field as the event name plus Event. Nothing there
            ' means no handler is attached, and the outcome is then dropped without raising
            ' anything.
            If (Not (Me.fensavo_create_list_row_21_11_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they stand. A
                ' failed or cancelled call therefore still raises the event, and handlers need to
                ' check Error and Cancelled before they read the result.
                RaiseEvent fensavo_create_list_row_21_11_0Completed(Me, New fensavo_create_list_row_21_11_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header and the request and response namespaces. With
        ''' Literal use and Wrapped style, the three parameters are written as child elements of one
        ''' wrapper element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_list_row", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_list_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Invoke blocks the calling thread for the whole round trip. It throws on a SOAP fault
            ' or transport error, so no DataSet is returned in that case.
            Dim results() As Object = Me.Invoke("fensavo_delete_list_row", New Object() {company_id, company_key, record_no})
            ' record_no is the only value sent besides company_id and company_key. The DataSet
            ' reply is handed back unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same three values as the synchronous delete through the Begin/End pattern. The
        ''' returned IAsyncResult is the only handle for collecting the reply.
        ''' </summary>
        Public Function Beginfensavo_delete_list_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name here must be the same string used by the synchronous delete; a
            ' different name would target another remote action with these three values.
            Return Me.BeginInvoke("fensavo_delete_list_row", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks in EndInvoke until the call finishes, rethrows any fault from it, then casts
        ''' element 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_delete_list_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the delete with a Nothing user state and lets the four-argument overload do the
        ''' work.
        ''' </summary>
        Public Overloads Sub fensavo_delete_list_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_list_rowAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete. The reply reaches callers only through
        ''' fensavo_delete_list_rowCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_delete_list_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is built lazily on the first call and shared by every later
            ' delete started on this instance.
            If (Me.fensavo_delete_list_rowOperationCompleted Is Nothing) Then
                Me.fensavo_delete_list_rowOperationCompleted = AddressOf Me.Onfensavo_delete_list_rowOperationCompleted
            End If
            ' The order company_id, company_key, record_no must match fensavo_delete_list_row's
            ' parameters.
            Me.InvokeAsync("fensavo_delete_list_row", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_list_rowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the untyped completion argument into fensavo_delete_list_rowCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_delete_list_rowOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed delete is silently ignored.
            If (Not (Me.fensavo_delete_list_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are carried over, so a handler sees a failed delete through
                ' the event rather than as a thrown exception.
                RaiseEvent fensavo_delete_list_rowCompleted(Me, New fensavo_delete_list_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The plain update sends five values: the three keys plus text and value for record_no. No
        ''' use_sql_query, sql_query_record_no or status field appears in this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_list_row", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_list_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String) As System.Data.DataSet
            ' Five values in the order company_id, company_key, record_no, text, value. text and
            ' value are both String, so swapping them would still compile; only this array keeps
            ' them in the right order.
            Dim results() As Object = Me.Invoke("fensavo_update_list_row", New Object() {company_id, company_key, record_no, text, value})
            ' As in the other DataSet operations, element 0 is cast directly, so a reply of
            ' another type throws here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the five-value update. It sends the same array as the synchronous call,
        ''' and callback and asyncState stay local.
        ''' </summary>
        Public Function Beginfensavo_update_list_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_list_row", New Object() {company_id, company_key, record_no, text, value}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must get the handle from Beginfensavo_update_list_row. EndInvoke rethrows any fault from
        ''' the call before the cast.
        ''' </summary>
        Public Function Endfensavo_update_list_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the user-state overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_list_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String)
            Me.fensavo_update_list_rowAsync(company_id, company_key, record_no, text, value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking update whose result arrives through fensavo_update_list_rowCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_update_list_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate for this operation.
            If (Me.fensavo_update_list_rowOperationCompleted Is Nothing) Then
                Me.fensavo_update_list_rowOperationCompleted = AddressOf Me.Onfensavo_update_list_rowOperationCompleted
            End If
            ' The array here repeats the synchronous order exactly, so a change to one must be
            ' made in all four places that build it.
            Me.InvokeAsync("fensavo_update_list_row", New Object() {company_id, company_key, record_no, text, value}, Me.fensavo_update_list_rowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion argument into the update's typed event argument.
        ''' </summary>
        Private Sub Onfensavo_update_list_rowOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is subscribed.
            If (Not (Me.fensavo_update_list_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four fields pass through untouched, including Error, so failures surface in
                ' the event args.
                RaiseEvent fensavo_update_list_rowCompleted(Me, New fensavo_update_list_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate remote operation from fensavo_update_list_row, with its own action
        ''' and parameter list. It adds use_sql_query and sql_query_record_no. Choosing the plain
        ''' update sends only text and value, so these two fields are not sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_list_row_20_0_10", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_list_row_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer) As System.Data.DataSet
            ' Seven values: the five of the plain update, then use_sql_query and
            ' sql_query_record_no, in that order.
            Dim results() As Object = Me.Invoke("fensavo_update_list_row_20_0_10", New Object() {company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no})
            ' The reply is cast to DataSet in the same way as for the plain update.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the seven-value update. The two extra fields sit between value and
        ''' callback in the signature.
        ''' </summary>
        Public Function Beginfensavo_update_list_row_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-element order as the synchronous call; a Boolean and an Integer follow
            ' the two strings, so a misplaced value would fail at run time rather than at compile
            ' time.
            Return Me.BeginInvoke("fensavo_update_list_row_20_0_10", New Object() {company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply of Beginfensavo_update_list_row_20_0_10. EndInvoke rethrows any error
        ''' from the call.
        ''' </summary>
        Public Function Endfensavo_update_list_row_20_0_10(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the seven-value update with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_list_row_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer)
            Me.fensavo_update_list_row_20_0_10Async(company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. Completion is reported through
        ''' fensavo_update_list_row_20_0_10Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_list_row_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal userState As Object)
            ' The delegate is created only once per instance, on the first call.
            If (Me.fensavo_update_list_row_20_0_10OperationCompleted Is Nothing) Then
                Me.fensavo_update_list_row_20_0_10OperationCompleted = AddressOf Me.Onfensavo_update_list_row_20_0_10OperationCompleted
            End If
            ' The array must stay in step with the synchronous method's seven parameters.
            Me.InvokeAsync("fensavo_update_list_row_20_0_10", New Object() {company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no}, Me.fensavo_update_list_row_20_0_10OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion argument in the typed event args for this operation.
        ''' </summary>
        Private Sub Onfensavo_update_list_row_20_0_10OperationCompleted(ByVal arg As Object)
            ' Returns without raising the event when no handler is attached.
            If (Not (Me.fensavo_update_list_row_20_0_10CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded without inspection.
                RaiseEvent fensavo_update_list_row_20_0_10Completed(Me, New fensavo_update_list_row_20_0_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third update operation, with its own action. It sends eight values: the seven of
        ''' fensavo_update_list_row_20_0_10 plus status. The request sizes grow 5, 7, 8 across the
        ''' three update calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_list_row_21_11_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_list_row_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer) As System.Data.DataSet
            ' status is appended last. Inserting it anywhere else would shift use_sql_query and
            ' sql_query_record_no out of their positions.
            Dim results() As Object = Me.Invoke("fensavo_update_list_row_21_11_0", New Object() {company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no, status})
            ' The DataSet reply is returned as received.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the eight-value update. callback and asyncState come after status and are
        ''' not sent.
        ''' </summary>
        Public Function Beginfensavo_update_list_row_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight-element order as the synchronous update.
            Return Me.BeginInvoke("fensavo_update_list_row_21_11_0", New Object() {company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with Beginfensavo_update_list_row_21_11_0. It rethrows any fault, then casts
        ''' element 0.
        ''' </summary>
        Public Function Endfensavo_update_list_row_21_11_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all eight values plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_list_row_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer)
            Me.fensavo_update_list_row_21_11_0Async(company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking eight-value update reported through
        ''' fensavo_update_list_row_21_11_0Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_list_row_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer, ByVal userState As Object)
            ' Lazy one-time delegate creation, as with the other operations.
            If (Me.fensavo_update_list_row_21_11_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_list_row_21_11_0OperationCompleted = AddressOf Me.Onfensavo_update_list_row_21_11_0OperationCompleted
            End If
            ' Keep this array identical in order to the one built by the synchronous and Begin
            ' forms.
            Me.InvokeAsync("fensavo_update_list_row_21_11_0", New Object() {company_id, company_key, record_no, text, value, use_sql_query, sql_query_record_no, status}, Me.fensavo_update_list_row_21_11_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion argument for the eight-value update.
        ''' </summary>
        Private Sub Onfensavo_update_list_row_21_11_0OperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result is discarded.
            If (Not (Me.fensavo_update_list_row_21_11_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach the handler unchanged, so a failed update is reported,
                ' not thrown.
                RaiseEvent fensavo_update_list_row_21_11_0Completed(Me, New fensavo_update_list_row_21_11_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Query keyed by machine_id, which is a String here, unlike the Integer record_no of the
        ''' list row calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_machine_scrap_reasons", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_machine_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three values: company_id, company_key, machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_available_machine_scrap_reasons", New Object() {company_id, company_key, machine_id})
            ' A fault throws before this line, so reaching it means the server replied. A missing
            ' value still casts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the available scrap reasons query.
        ''' </summary>
        Public Function Beginfensavo_get_available_machine_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_available_machine_scrap_reasons", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the reply started by
        ''' Beginfensavo_get_available_machine_scrap_reasons.
        ''' </summary>
        Public Function Endfensavo_get_available_machine_scrap_reasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the query with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_machine_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_available_machine_scrap_reasonsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based query whose DataSet arrives through
        ''' fensavo_get_available_machine_scrap_reasonsCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_machine_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created on the first call only.
            If (Me.fensavo_get_available_machine_scrap_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_machine_scrap_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_available_machine_scrap_reasonsOperationCompleted
            End If
            ' Same three-value array as the synchronous query.
            Me.InvokeAsync("fensavo_get_available_machine_scrap_reasons", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_available_machine_scrap_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion argument into the query's typed event argument.
        ''' </summary>
        Private Sub Onfensavo_get_available_machine_scrap_reasonsOperationCompleted(ByVal arg As Object)
            ' No event is raised when nothing is subscribed.
            If (Not (Me.fensavo_get_available_machine_scrap_reasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base class outcome fields into the typed args.
                RaiseEvent fensavo_get_available_machine_scrap_reasonsCompleted(Me, New fensavo_get_available_machine_scrap_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes exactly the same parameters as the available query and differs only in the
        ''' operation name. A wrong name string would therefore silently run the other query with
        ''' identical arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_machine_scrap_reasons", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_machine_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' company_id, company_key, machine_id, matching the available query's order.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_machine_scrap_reasons", New Object() {company_id, company_key, machine_id})
            ' The DataSet reply is returned without inspection.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the selected scrap reasons query.
        ''' </summary>
        Public Function Beginfensavo_get_selected_machine_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_selected_machine_scrap_reasons", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by Beginfensavo_get_selected_machine_scrap_reasons and
        ''' rethrows any fault.
        ''' </summary>
        Public Function Endfensavo_get_selected_machine_scrap_reasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the user-state overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_machine_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_selected_machine_scrap_reasonsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking selected query, reported through
        ''' fensavo_get_selected_machine_scrap_reasonsCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_machine_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' One delegate, created lazily and then reused.
            If (Me.fensavo_get_selected_machine_scrap_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_machine_scrap_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_selected_machine_scrap_reasonsOperationCompleted
            End If
            ' Three values in the same order as the synchronous query.
            Me.InvokeAsync("fensavo_get_selected_machine_scrap_reasons", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_selected_machine_scrap_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed wrapper step for the selected query's completion.
        ''' </summary>
        Private Sub Onfensavo_get_selected_machine_scrap_reasonsOperationCompleted(ByVal arg As Object)
            ' Skips raising when there is no handler.
            If (Not (Me.fensavo_get_selected_machine_scrap_reasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome fields are forwarded as they stand.
                RaiseEvent fensavo_get_selected_machine_scrap_reasonsCompleted(Me, New fensavo_get_selected_machine_scrap_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Boolean rather than DataSet. Its parameters take machine_id before code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_add_machine_scrap_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_add_machine_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String) As Boolean
            ' machine_id and code are both String, so the compiler cannot catch them being
            ' swapped; the array order machine_id, code is what the server receives.
            Dim results() As Object = Me.Invoke("fensavo_add_machine_scrap_reason", New Object() {company_id, company_key, machine_id, code})
            ' CType(Nothing, Boolean) gives False, so a reply without a value reads the same as an
            ' explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the add call, sending the same four values in the same order.
        ''' </summary>
        Public Function Beginfensavo_add_machine_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_add_machine_scrap_reason", New Object() {company_id, company_key, machine_id, code}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result must come from the IAsyncResult returned by
        ''' Beginfensavo_add_machine_scrap_reason. The same False-on-empty rule applies.
        ''' </summary>
        Public Function Endfensavo_add_machine_scrap_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any fault from the call, so a thrown exception and a False result
            ' are distinct outcomes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the add with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_add_machine_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String)
            Me.fensavo_add_machine_scrap_reasonAsync(company_id, company_key, machine_id, code, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based add. The Boolean arrives through fensavo_add_machine_scrap_reasonCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_add_machine_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal userState As Object)
            ' The completion delegate is created once, on the first call.
            If (Me.fensavo_add_machine_scrap_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_add_machine_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_add_machine_scrap_reasonOperationCompleted
            End If
            ' machine_id, code, matching the synchronous add.
            Me.InvokeAsync("fensavo_add_machine_scrap_reason", New Object() {company_id, company_key, machine_id, code}, Me.fensavo_add_machine_scrap_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion argument for the add call.
        ''' </summary>
        Private Sub Onfensavo_add_machine_scrap_reasonOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_add_machine_scrap_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, so a handler must check them before trusting
                ' the Boolean.
                RaiseEvent fensavo_add_machine_scrap_reasonCompleted(Me, New fensavo_add_machine_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_machine_scrap_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_machine_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String) As Boolean
            ' The order code, machine_id matches this method's own parameter list. It is not the
            ' order used by fensavo_add_machine_scrap_reason.
            Dim results() As Object = Me.Invoke("fensavo_delete_machine_scrap_reason", New Object() {company_id, company_key, code, machine_id})
            ' Invoke throws on a fault, so False here means either an explicit False or a reply
            ' with no value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the single-code delete. Like its synchronous form, it takes code before
        ''' machine_id.
        ''' </summary>
        Public Function Beginfensavo_delete_machine_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same code, machine_id order as the synchronous delete, which is the reverse of
            ' the add call.
            Return Me.BeginInvoke("fensavo_delete_machine_scrap_reason", New Object() {company_id, company_key, code, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure, then applies the same Boolean cast as the synchronous delete.
        ''' </summary>
        Public Function Endfensavo_delete_machine_scrap_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, keeping the code, machine_id order.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String)
            Me.fensavo_delete_machine_scrap_reasonAsync(company_id, company_key, code, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking delete reported through fensavo_delete_machine_scrap_reasonCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy one-time delegate creation.
            If (Me.fensavo_delete_machine_scrap_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_delete_machine_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_machine_scrap_reasonOperationCompleted
            End If
            ' Array order follows this method's parameters, code then machine_id.
            Me.InvokeAsync("fensavo_delete_machine_scrap_reason", New Object() {company_id, company_key, code, machine_id}, Me.fensavo_delete_machine_scrap_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion argument for the single-code delete.
        ''' </summary>
        Private Sub Onfensavo_delete_machine_scrap_reasonOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome is dropped.
            If (Not (Me.fensavo_delete_machine_scrap_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four outcome fields pass through unchanged.
                RaiseEvent fensavo_delete_machine_scrap_reasonCompleted(Me, New fensavo_delete_machine_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No code is sent; the request names only the machine, through machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_all_machine_scrap_reasons", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_all_machine_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Three values: company_id, company_key, machine_id.
            Dim results() As Object = Me.Invoke("fensavo_delete_all_machine_scrap_reasons", New Object() {company_id, company_key, machine_id})
            ' An absent reply value casts to False here as well.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the delete-all call.
        ''' </summary>
        Public Function Beginfensavo_delete_all_machine_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_all_machine_scrap_reasons", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete-all call; any fault is rethrown before the Boolean cast.
        ''' </summary>
        Public Function Endfensavo_delete_all_machine_scrap_reasons(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts delete-all with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_delete_all_machine_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_delete_all_machine_scrap_reasonsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete-all reported through
        ''' fensavo_delete_all_machine_scrap_reasonsCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_delete_all_machine_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is built only on the first call.
            If (Me.fensavo_delete_all_machine_scrap_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_all_machine_scrap_reasonsOperationCompleted = AddressOf Me.Onfensavo_delete_all_machine_scrap_reasonsOperationCompleted
            End If
            ' Same three-value array as the synchronous delete-all.
            Me.InvokeAsync("fensavo_delete_all_machine_scrap_reasons", New Object() {company_id, company_key, machine_id}, Me.fensavo_delete_all_machine_scrap_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion argument for delete-all.
        ''' </summary>
        Private Sub Onfensavo_delete_all_machine_scrap_reasonsOperationCompleted(ByVal arg As Object)
            ' Raises nothing without a subscriber.
            If (Not (Me.fensavo_delete_all_machine_scrap_reasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome fields through unchanged.
                RaiseEvent fensavo_delete_all_machine_scrap_reasonsCompleted(Me, New fensavo_delete_all_machine_scrap_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup keyed by code instead of machine_id, the opposite direction from the two
        ''' machine_id queries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_machines_having_scrap_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String) As System.Data.DataSet
            ' Three values: company_id, company_key, code.
            Dim results() As Object = Me.Invoke("fensavo_get_available_machines_having_scrap_reason", New Object() {company_id, company_key, code})
            ' The DataSet reply is returned as received; a reply of another type throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the code-keyed machine lookup.
        ''' </summary>
        Public Function Beginfensavo_get_available_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_available_machines_having_scrap_reason", New Object() {company_id, company_key, code}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet from the matching Begin call and rethrows any fault.
        ''' </summary>
        Public Function Endfensavo_get_available_machines_having_scrap_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience form with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String)
            ' Delegates to the four-argument overload, passing Nothing as userState.
            Me.fensavo_get_available_machines_having_scrap_reasonAsync(company_id, company_key, code, Nothing)
        End Sub
        
    End Class
    
End Namespace
