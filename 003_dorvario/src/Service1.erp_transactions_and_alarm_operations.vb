' Client-side proxy methods that call operations of a remote SOAP web service over HTTP. Some
' operations return a DataSet of transactions or pager alarms, and the others return a Boolean
' reported by the server. Each remote operation is offered four ways: a blocking call, a Begin/End
' pair built on IAsyncResult, and a pair of event-based Async overloads that report through a
' completion event. Every path goes through the Invoke, BeginInvoke, EndInvoke or InvokeAsync
' members inherited from SoapHttpClientProtocol, with an argument array whose order must match the
' operation's parameters. Each event-based operation creates its callback delegate once per proxy
' instance and reuses it, and the completion handler raises the event only when a listener is
' subscribed.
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
        ''' The action string is sent as the SOAPAction header and must match what the server
        ''' expects. Document/literal with Wrapped style puts all parameters as child elements of
        ''' one wrapper element named after the operation. The element names come from the VB
        ''' parameter names, so renaming a parameter changes the XML on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_indir_transactions_erp23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_indir_transactions_erp23(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. The serializer maps the
            ' array to parameters by position, so the order company_id, company_key, to_time must
            ' match the declaration. A SOAP fault or transport failure surfaces here as an
            ' exception rather than as a return value.
            Dim results() As Object = Me.Invoke("fensavo_get_indir_transactions_erp23", New Object() {company_id, company_key, to_time})
            ' Element zero of the results array is the deserialized return value; any later
            ' elements would hold out parameters, and this operation has none. The cast succeeds
            ' only if the response was read as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback runs when the
        ''' response arrives. The returned IAsyncResult must later be passed to the matching End
        ''' method to obtain the DataSet or any error.
        ''' </summary>
        Public Function Beginfensavo_get_indir_transactions_erp23(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_indir_transactions_erp23", New Object() {company_id, company_key, to_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with the Begin method above. It must receive the IAsyncResult that the Begin
        ''' method returned, not one from another operation.
        ''' </summary>
        Public Function Endfensavo_get_indir_transactions_erp23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call has not finished yet and rethrows any exception raised
            ' while the request was sent or the response was read, so errors of the Begin path
            ' appear here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state. The completion event arguments
        ''' will then carry no state to tell this call apart from other concurrent calls of the same
        ''' operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_indir_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
            Me.fensavo_get_indir_transactions_erp23Async(company_id, company_key, to_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant: it returns immediately, and the outcome is delivered through the
        ''' completion event instead of a return value or a thrown exception.
        ''' </summary>
        Public Overloads Sub fensavo_get_indir_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field, so repeated
            ' calls on the same proxy share one delegate instance instead of allocating a new one
            ' each time.
            If (Me.fensavo_get_indir_transactions_erp23OperationCompleted Is Nothing) Then
                Me.fensavo_get_indir_transactions_erp23OperationCompleted = AddressOf Me.Onfensavo_get_indir_transactions_erp23OperationCompleted
            End If
            ' InvokeAsync follows the event-based async pattern: completion is posted back through
            ' the synchronization context captured at call time, such as a UI thread, and errors
            ' are reported in the event arguments rather than thrown.
            Me.InvokeAsync("fensavo_get_indir_transactions_erp23", New Object() {company_id, company_key, to_time}, Me.fensavo_get_indir_transactions_erp23OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs from the base class typed as Object and converts
        ''' it into the operation-specific event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_indir_transactions_erp23OperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result, including any error or cancellation, is
            ' discarded without notice.
            If (Not (Me.fensavo_get_indir_transactions_erp23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged, so handlers should
                ' check Error and Cancelled before they use the returned data.
                RaiseEvent fensavo_get_indir_transactions_erp23Completed(Me, New fensavo_get_indir_transactions_erp23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the erp23 fetch. Only the action and operation name differ, so
        ''' the server distinguishes the two fetches by name alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_indir_transactions_erp25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_indir_transactions_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
            ' Sends the same three arguments in the same order as the erp23 fetch. The to_time
            ' Date is written as an xsd:dateTime, and its Kind decides whether a time-zone offset
            ' is included, so the same clock value can reach the server differently depending on
            ' how the caller built it.
            Dim results() As Object = Me.Invoke("fensavo_get_indir_transactions_erp25", New Object() {company_id, company_key, to_time})
            ' Cast of the first result element to DataSet, as in the erp23 fetch.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the erp25 fetch. The IAsyncResult it returns is the only handle
        ''' for collecting the result later.
        ''' </summary>
        Public Function Beginfensavo_get_indir_transactions_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_indir_transactions_erp25", New Object() {company_id, company_key, to_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet of the erp25 fetch begun above. An exception from the request is
        ''' rethrown here, not in the Begin call.
        ''' </summary>
        Public Function Endfensavo_get_indir_transactions_erp25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the erp25 request finishes if it is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_indir_transactions_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
            Me.fensavo_get_indir_transactions_erp25Async(company_id, company_key, to_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the erp25 fetch and reports through its own completion event, separate from the
        ''' erp23 event, so handlers for one never see the other's results.
        ''' </summary>
        Public Overloads Sub fensavo_get_indir_transactions_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
            ' The callback delegate is created lazily, once per proxy instance, just as for the
            ' other operations.
            If (Me.fensavo_get_indir_transactions_erp25OperationCompleted Is Nothing) Then
                Me.fensavo_get_indir_transactions_erp25OperationCompleted = AddressOf Me.Onfensavo_get_indir_transactions_erp25OperationCompleted
            End If
            ' Returns at once; the DataSet arrives later in the Results array of the event
            ' arguments.
            Me.InvokeAsync("fensavo_get_indir_transactions_erp25", New Object() {company_id, company_key, to_time}, Me.fensavo_get_indir_transactions_erp25OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the erp25 request completes, via the delegate stored above.
        ''' </summary>
        Private Sub Onfensavo_get_indir_transactions_erp25OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome is dropped.
            If (Not (Me.fensavo_get_indir_transactions_erp25CompletedEvent) Is Nothing) Then
                ' The base class always delivers InvokeCompletedEventArgs to this callback, so the
                ' cast is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in the operation-specific arguments for listeners.
                RaiseEvent fensavo_get_indir_transactions_erp25Completed(Me, New fensavo_get_indir_transactions_erp25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetch operation with no time argument. Only the company identifier and key go inside the
        ''' wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pager_alarms", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pager_alarms(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The argument array has two elements, company_id then company_key. Adding a parameter
            ' would require changing this array and the Begin and Async arrays below to the same
            ' order.
            Dim results() As Object = Me.Invoke("fensavo_get_pager_alarms", New Object() {company_id, company_key})
            ' Element zero is the returned DataSet of pager alarms.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the pager-alarm call. The callback and asyncState are passed through to
        ''' the base class unchanged.
        ''' </summary>
        Public Function Beginfensavo_get_pager_alarms(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pager_alarms", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the pager-alarm call and rethrows any failure that occurred while it ran.
        ''' </summary>
        Public Function Endfensavo_get_pager_alarms(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion if needed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' No-state overload of the pager-alarm Async call.
        ''' </summary>
        Public Overloads Sub fensavo_get_pager_alarmsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_pager_alarmsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based pager-alarm call. The outcome is reported only through the completion event.
        ''' </summary>
        Public Overloads Sub fensavo_get_pager_alarmsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for this operation.
            If (Me.fensavo_get_pager_alarmsOperationCompleted Is Nothing) Then
                Me.fensavo_get_pager_alarmsOperationCompleted = AddressOf Me.Onfensavo_get_pager_alarmsOperationCompleted
            End If
            ' The arguments match the synchronous call in count and order.
            Me.InvokeAsync("fensavo_get_pager_alarms", New Object() {company_id, company_key}, Me.fensavo_get_pager_alarmsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the pager-alarm request.
        ''' </summary>
        Private Sub Onfensavo_get_pager_alarmsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is subscribed.
            If (Not (Me.fensavo_get_pager_alarmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancellation flag and caller state to listeners.
                RaiseEvent fensavo_get_pager_alarmsCompleted(Me, New fensavo_get_pager_alarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation that takes only a security key and returns a Boolean; no company identifier is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sent_sms_alarm", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sent_sms_alarm(ByVal security_key As String) As Boolean
            ' Single-element argument array holding the key.
            Dim results() As Object = Me.Invoke("fensavo_update_sent_sms_alarm", New Object() {security_key})
            ' Converting the first result to Boolean relies on VB conversion rules. With Option
            ' Strict Off, a Nothing result becomes False rather than throwing, so False can mean
            ' either a negative reply or no value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the SMS alarm update. The key is the only request argument.
        ''' </summary>
        Public Function Beginfensavo_update_sent_sms_alarm(ByVal security_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sent_sms_alarm", New Object() {security_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It returns the Boolean, or rethrows the failure from the request.
        ''' </summary>
        Public Function Endfensavo_update_sent_sms_alarm(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the request if it is still in progress.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload of the SMS alarm update.
        ''' </summary>
        Public Overloads Sub fensavo_update_sent_sms_alarmAsync(ByVal security_key As String)
            Me.fensavo_update_sent_sms_alarmAsync(security_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based SMS alarm update. The Boolean reply arrives in the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_update_sent_sms_alarmAsync(ByVal security_key As String, ByVal userState As Object)
            ' The delegate is created once per proxy and reused.
            If (Me.fensavo_update_sent_sms_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_update_sent_sms_alarmOperationCompleted = AddressOf Me.Onfensavo_update_sent_sms_alarmOperationCompleted
            End If
            ' Returns immediately; a failure appears in the completion arguments' Error, not as a
            ' thrown exception.
            Me.InvokeAsync("fensavo_update_sent_sms_alarm", New Object() {security_key}, Me.fensavo_update_sent_sms_alarmOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the SMS alarm update.
        ''' </summary>
        Private Sub Onfensavo_update_sent_sms_alarmOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.fensavo_update_sent_sms_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result and status on to listeners.
                RaiseEvent fensavo_update_sent_sms_alarmCompleted(Me, New fensavo_update_sent_sms_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the SMS update and the 3_0 email update, the key parameter is typed Object.
        ''' Whatever is passed is serialized according to its runtime type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sent_email_alarm", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sent_email_alarm(ByVal security_key As Object) As Boolean
            ' Single-argument request carrying the Object key.
            Dim results() As Object = Me.Invoke("fensavo_update_sent_email_alarm", New Object() {security_key})
            ' The same Boolean conversion rules as the SMS update apply, so a missing result also
            ' reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the Object-keyed email alarm update.
        ''' </summary>
        Public Function Beginfensavo_update_sent_email_alarm(ByVal security_key As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sent_email_alarm", New Object() {security_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the email alarm update and returns its Boolean reply.
        ''' </summary>
        Public Function Endfensavo_update_sent_email_alarm(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload; the key stays typed Object here too.
        ''' </summary>
        Public Overloads Sub fensavo_update_sent_email_alarmAsync(ByVal security_key As Object)
            Me.fensavo_update_sent_email_alarmAsync(security_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based email alarm update with an optional caller state.
        ''' </summary>
        Public Overloads Sub fensavo_update_sent_email_alarmAsync(ByVal security_key As Object, ByVal userState As Object)
            ' Completion delegate created on first use only.
            If (Me.fensavo_update_sent_email_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_update_sent_email_alarmOperationCompleted = AddressOf Me.Onfensavo_update_sent_email_alarmOperationCompleted
            End If
            ' The request carries the key alone, with no company identifier.
            Me.InvokeAsync("fensavo_update_sent_email_alarm", New Object() {security_key}, Me.fensavo_update_sent_email_alarmOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the Object-keyed email update.
        ''' </summary>
        Private Sub Onfensavo_update_sent_email_alarmOperationCompleted(ByVal arg As Object)
            ' The result is discarded when nobody listens.
            If (Not (Me.fensavo_update_sent_email_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the completion event with the wrapped results.
                RaiseEvent fensavo_update_sent_email_alarmCompleted(Me, New fensavo_update_sent_email_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Email alarm update that sends a company identifier ahead of a String key. The server
        ''' tells it apart from the Object-keyed update by its action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sent_email_alarm_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sent_email_alarm_3_0(ByVal company_id As String, ByVal security_key As String) As Boolean
            ' The order company_id then security_key must match the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_update_sent_email_alarm_3_0", New Object() {company_id, security_key})
            ' A Nothing result converts to False, as in the other Boolean operations.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the 3_0 email update.
        ''' </summary>
        Public Function Beginfensavo_update_sent_email_alarm_3_0(ByVal company_id As String, ByVal security_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sent_email_alarm_3_0", New Object() {company_id, security_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the Boolean or rethrows the failure.
        ''' </summary>
        Public Function Endfensavo_update_sent_email_alarm_3_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion if needed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload of the 3_0 email update.
        ''' </summary>
        Public Overloads Sub fensavo_update_sent_email_alarm_3_0Async(ByVal company_id As String, ByVal security_key As String)
            Me.fensavo_update_sent_email_alarm_3_0Async(company_id, security_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 3_0 email update.
        ''' </summary>
        Public Overloads Sub fensavo_update_sent_email_alarm_3_0Async(ByVal company_id As String, ByVal security_key As String, ByVal userState As Object)
            ' Lazy, one-time delegate creation.
            If (Me.fensavo_update_sent_email_alarm_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_sent_email_alarm_3_0OperationCompleted = AddressOf Me.Onfensavo_update_sent_email_alarm_3_0OperationCompleted
            End If
            ' Same two arguments, in the same order as the synchronous call.
            Me.InvokeAsync("fensavo_update_sent_email_alarm_3_0", New Object() {company_id, security_key}, Me.fensavo_update_sent_email_alarm_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the 3_0 email update.
        ''' </summary>
        Private Sub Onfensavo_update_sent_email_alarm_3_0OperationCompleted(ByVal arg As Object)
            ' Exits quietly without a subscriber.
            If (Not (Me.fensavo_update_sent_email_alarm_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the outcome to listeners.
                RaiseEvent fensavo_update_sent_email_alarm_3_0Completed(Me, New fensavo_update_sent_email_alarm_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update operation taking the company identifier and key, with a Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_transactions_erp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_transactions_erp(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Two-element argument array in declaration order.
            Dim results() As Object = Me.Invoke("fensavo_update_transactions_erp", New Object() {company_id, company_key})
            ' Boolean conversion of the first result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the transactions update.
        ''' </summary>
        Public Function Beginfensavo_update_transactions_erp(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_transactions_erp", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the Boolean or rethrows the failure.
        ''' </summary>
        Public Function Endfensavo_update_transactions_erp(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the request to finish.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload of the transactions update.
        ''' </summary>
        Public Overloads Sub fensavo_update_transactions_erpAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_update_transactions_erpAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based transactions update.
        ''' </summary>
        Public Overloads Sub fensavo_update_transactions_erpAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is cached after its first creation.
            If (Me.fensavo_update_transactions_erpOperationCompleted Is Nothing) Then
                Me.fensavo_update_transactions_erpOperationCompleted = AddressOf Me.Onfensavo_update_transactions_erpOperationCompleted
            End If
            ' Returns at once; the result comes through the completion event.
            Me.InvokeAsync("fensavo_update_transactions_erp", New Object() {company_id, company_key}, Me.fensavo_update_transactions_erpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the transactions update.
        ''' </summary>
        Private Sub Onfensavo_update_transactions_erpOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a listener.
            If (Not (Me.fensavo_update_transactions_erpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results to listeners.
                RaiseEvent fensavo_update_transactions_erpCompleted(Me, New fensavo_update_transactions_erpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' erp24 update with the same two-parameter shape as the plain transactions update; only
        ''' the action name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_transactions_erp24", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_running_transactions_erp24(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Two arguments, identifier then key.
            Dim results() As Object = Me.Invoke("fensavo_update_running_transactions_erp24", New Object() {company_id, company_key})
            ' Boolean conversion of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the erp24 update.
        ''' </summary>
        Public Function Beginfensavo_update_running_transactions_erp24(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_running_transactions_erp24", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it rethrows failures from the erp24 request.
        ''' </summary>
        Public Function Endfensavo_update_running_transactions_erp24(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp24Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_update_running_transactions_erp24Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based erp24 update.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy delegate creation.
            If (Me.fensavo_update_running_transactions_erp24OperationCompleted Is Nothing) Then
                Me.fensavo_update_running_transactions_erp24OperationCompleted = AddressOf Me.Onfensavo_update_running_transactions_erp24OperationCompleted
            End If
            ' Non-blocking dispatch of the erp24 update.
            Me.InvokeAsync("fensavo_update_running_transactions_erp24", New Object() {company_id, company_key}, Me.fensavo_update_running_transactions_erp24OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for erp24.
        ''' </summary>
        Private Sub Onfensavo_update_running_transactions_erp24OperationCompleted(ByVal arg As Object)
            ' Skipped when nobody is subscribed.
            If (Not (Me.fensavo_update_running_transactions_erp24CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the erp24 completion event.
                RaiseEvent fensavo_update_running_transactions_erp24Completed(Me, New fensavo_update_running_transactions_erp24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' 3_0 update that adds a machine identifier after the company identifier and key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_transactions_erp_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_running_transactions_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' The three arguments must stay in the order identifier, key, machine.
            Dim results() As Object = Me.Invoke("fensavo_update_running_transactions_erp_3_0", New Object() {company_id, company_key, machine_id})
            ' Boolean conversion of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the 3_0 running-transactions update.
        ''' </summary>
        Public Function Beginfensavo_update_running_transactions_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_running_transactions_erp_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the Boolean or rethrows the failure.
        ''' </summary>
        Public Function Endfensavo_update_running_transactions_erp_3_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits if the request is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_update_running_transactions_erp_3_0Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 3_0 running-transactions update.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' One-time delegate creation.
            If (Me.fensavo_update_running_transactions_erp_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_running_transactions_erp_3_0OperationCompleted = AddressOf Me.Onfensavo_update_running_transactions_erp_3_0OperationCompleted
            End If
            ' The argument order is the same as in the synchronous call.
            Me.InvokeAsync("fensavo_update_running_transactions_erp_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_running_transactions_erp_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the 3_0 update.
        ''' </summary>
        Private Sub Onfensavo_update_running_transactions_erp_3_0OperationCompleted(ByVal arg As Object)
            ' Does nothing without listeners.
            If (Not (Me.fensavo_update_running_transactions_erp_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome to listeners.
                RaiseEvent fensavo_update_running_transactions_erp_3_0Completed(Me, New fensavo_update_running_transactions_erp_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest operation here: seven parameters covering machine, a from/to record type
        ''' pair, a transaction time criterion and a status string. Because criteria_trans_time is a
        ''' Date value type, it is always sent and cannot be left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_transactions_erp25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_running_transactions_erp25(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_record_type As String, ByVal to_record_type As String, ByVal criteria_trans_time As Date, ByVal status As String) As Boolean
            ' The seven values are positional. Swapping from_record_type and to_record_type here
            ' would compile, since both are String, yet send them the wrong way round.
            Dim results() As Object = Me.Invoke("fensavo_update_running_transactions_erp25", New Object() {company_id, company_key, machine_id, from_record_type, to_record_type, criteria_trans_time, status})
            ' Boolean conversion of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half; the callback and asyncState follow the seven request arguments.
        ''' </summary>
        Public Function Beginfensavo_update_running_transactions_erp25(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_record_type As String, ByVal to_record_type As String, ByVal criteria_trans_time As Date, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_running_transactions_erp25", New Object() {company_id, company_key, machine_id, from_record_type, to_record_type, criteria_trans_time, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the erp25 update.
        ''' </summary>
        Public Function Endfensavo_update_running_transactions_erp25(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload. All seven values are passed through unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_record_type As String, ByVal to_record_type As String, ByVal criteria_trans_time As Date, ByVal status As String)
            Me.fensavo_update_running_transactions_erp25Async(company_id, company_key, machine_id, from_record_type, to_record_type, criteria_trans_time, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based erp25 update with an optional caller state.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_record_type As String, ByVal to_record_type As String, ByVal criteria_trans_time As Date, ByVal status As String, ByVal userState As Object)
            ' Lazy delegate creation.
            If (Me.fensavo_update_running_transactions_erp25OperationCompleted Is Nothing) Then
                Me.fensavo_update_running_transactions_erp25OperationCompleted = AddressOf Me.Onfensavo_update_running_transactions_erp25OperationCompleted
            End If
            ' The array must list the seven values in the same order as the synchronous and Begin
            ' calls.
            Me.InvokeAsync("fensavo_update_running_transactions_erp25", New Object() {company_id, company_key, machine_id, from_record_type, to_record_type, criteria_trans_time, status}, Me.fensavo_update_running_transactions_erp25OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the erp25 update.
        ''' </summary>
        Private Sub Onfensavo_update_running_transactions_erp25OperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_update_running_transactions_erp25CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the erp25 completion event.
                RaiseEvent fensavo_update_running_transactions_erp25Completed(Me, New fensavo_update_running_transactions_erp25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' erp23 update with the two-parameter shape of the erp24 and plain updates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_transactions_erp23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_running_transactions_erp23(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Identifier then key.
            Dim results() As Object = Me.Invoke("fensavo_update_running_transactions_erp23", New Object() {company_id, company_key})
            ' Boolean conversion of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the erp23 update.
        ''' </summary>
        Public Function Beginfensavo_update_running_transactions_erp23(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_running_transactions_erp23", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the Boolean or rethrows the failure.
        ''' </summary>
        Public Function Endfensavo_update_running_transactions_erp23(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_update_running_transactions_erp23Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based erp23 update.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_transactions_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One-time delegate creation.
            If (Me.fensavo_update_running_transactions_erp23OperationCompleted Is Nothing) Then
                Me.fensavo_update_running_transactions_erp23OperationCompleted = AddressOf Me.Onfensavo_update_running_transactions_erp23OperationCompleted
            End If
            ' Non-blocking dispatch.
            Me.InvokeAsync("fensavo_update_running_transactions_erp23", New Object() {company_id, company_key}, Me.fensavo_update_running_transactions_erp23OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the erp23 update.
        ''' </summary>
        Private Sub Onfensavo_update_running_transactions_erp23OperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.fensavo_update_running_transactions_erp23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the erp23 completion event with the wrapped results.
                RaiseEvent fensavo_update_running_transactions_erp23Completed(Me, New fensavo_update_running_transactions_erp23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
