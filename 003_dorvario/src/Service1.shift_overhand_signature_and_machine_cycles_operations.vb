' Client-side SOAP proxy members that send shift handover comments, signatures and schedule run
' times to a remote web service, and fetch handover headers, machine cycle data, stop reason
' history and work order reports from it. Each operation is offered in up to three ways: a
' blocking call through Invoke, a Begin/End pair over BeginInvoke/EndInvoke, and an event-based
' call through InvokeAsync that reports back through a Completed event. For the event path, each
' operation keeps one lazily created callback field that routes the base class's untyped
' completion into a private handler, and that handler wraps the outcome in a typed event args
' object. Arguments travel as an object array whose order must match the server method's parameter
' order. The first element of the returned array is that method's result. Option Strict Off allows
' implicit narrowing and late binding, but every result conversion below is written as an explicit
' CType anyway.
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
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_schedule_last_and_next_runAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal last_run As String, ByVal next_run As String)
            ' Forwards with userState Nothing, so the UserState in the raised event is Nothing and
            ' handlers cannot tell overlapping calls apart by state; use the six-argument overload
            ' to tag each call.
            Me.fensavo_update_shift_overhand_schedule_last_and_next_runAsync(company_id, company_key, record_no, last_run, next_run, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_schedule_last_and_next_runAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal last_run As String, ByVal next_run As String, ByVal userState As Object)
            ' The completion delegate is created only on first use and then reused for every later
            ' call of this operation on the same proxy instance, so repeated calls do not each
            ' build a new delegate.
            If (Me.fensavo_update_shift_overhand_schedule_last_and_next_runOperationCompleted Is Nothing) Then
                ' Binds the delegate to the private handler below, which turns the base class's
                ' plain object callback into this operation's typed Completed event.
                Me.fensavo_update_shift_overhand_schedule_last_and_next_runOperationCompleted = AddressOf Me.Onfensavo_update_shift_overhand_schedule_last_and_next_runOperationCompleted
            End If
            ' InvokeAsync returns at once, and the request runs in the background. The array order
            ' is company_id, company_key, record_no, last_run, next_run, which must match the
            ' server's parameter order. The two run values are strings and are sent exactly as
            ' given, so the caller owns their format.
            Me.InvokeAsync("fensavo_update_shift_overhand_schedule_last_and_next_run", New Object() {company_id, company_key, record_no, last_run, next_run}, Me.fensavo_update_shift_overhand_schedule_last_and_next_runOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object that InvokeAsync produced and passes it on as a typed
        ''' event; it runs once per finished, failed or cancelled call.
        ''' </summary>
        Private Sub Onfensavo_update_shift_overhand_schedule_last_and_next_runOperationCompleted(ByVal arg As Object)
            ' VB's hidden backing field for the event is Nothing when no handler is attached, and
            ' in that case the outcome, including any error, is dropped without notice.
            If (Not (Me.fensavo_update_shift_overhand_schedule_last_and_next_runCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class passing an InvokeCompletedEventArgs; any other
                ' object here would raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args, so
                ' handlers should check Error and Cancelled before reading the result.
                RaiseEvent fensavo_update_shift_overhand_schedule_last_and_next_runCompleted(Me, New fensavo_update_shift_overhand_schedule_last_and_next_runCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_shift_overhand_comment", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_overhand_comment(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_number As Integer, ByVal comment As String) As Boolean
            ' Blocks the calling thread until the response arrives or the proxy's Timeout elapses.
            ' The name string must equal this method's name, because the base class looks up the
            ' SOAP action and namespaces from the attribute on the method with that name; renaming
            ' one without the other fails at run time. A server fault surfaces as a SoapException
            ' thrown from here.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_overhand_comment", New Object() {company_id, company_key, record_no, report_number, comment})
            ' The results array carries the return value at index 0 because this method has no
            ' ByRef parameters. A server reply of False comes back as False, not as an exception.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_overhand_comment(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_number As Integer, ByVal comment As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The callback runs when the call ends, not
            ' necessarily on the caller's thread, and asyncState comes back as AsyncState on the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_update_shift_overhand_comment", New Object() {company_id, company_key, record_no, report_number, comment}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_overhand_comment(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke waits
            ' if the call is still running and rethrows any fault or transport error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 again holds the Boolean the server returned for the comment update.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_commentAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_number As Integer, ByVal comment As String)
            ' Convenience overload that passes Nothing as userState to the full overload below.
            Me.fensavo_update_shift_overhand_commentAsync(company_id, company_key, record_no, report_number, comment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_commentAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_number As Integer, ByVal comment As String, ByVal userState As Object)
            ' Uses the same once-only delegate setup as the other event-based calls, with a
            ' separate field for this operation so its completions never reach another operation's
            ' event.
            If (Me.fensavo_update_shift_overhand_commentOperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_overhand_commentOperationCompleted = AddressOf Me.Onfensavo_update_shift_overhand_commentOperationCompleted
            End If
            ' Array order is company_id, company_key, record_no, report_number, comment. record_no
            ' and report_number are both Integers, so swapping them compiles but sends the wrong
            ' identifiers.
            Me.InvokeAsync("fensavo_update_shift_overhand_comment", New Object() {company_id, company_key, record_no, report_number, comment}, Me.fensavo_update_shift_overhand_commentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the comment update's background completion; it only raises the typed event.
        ''' </summary>
        Private Sub Onfensavo_update_shift_overhand_commentOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed comment update on this path goes unreported.
            If (Not (Me.fensavo_update_shift_overhand_commentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args take the raw Results array, so the Boolean stays at index 0 of
                ' it.
                RaiseEvent fensavo_update_shift_overhand_commentCompleted(Me, New fensavo_update_shift_overhand_commentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_shift_overhand_signature", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_overhand_signature(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer) As Boolean
            ' Unlike the comment call, the signature call has no record_no. Its order is
            ' company_id, company_key, report_number, signature, nr_of_operators.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_overhand_signature", New Object() {company_id, company_key, report_number, signature, nr_of_operators})
            ' A False from the server is returned as False; only faults and transport failures
            ' throw.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_overhand_signature(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five values as the blocking signature call, in the same order.
            Return Me.BeginInvoke("fensavo_update_shift_overhand_signature", New Object() {company_id, company_key, report_number, signature, nr_of_operators}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_overhand_signature(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Pair this only with the IAsyncResult from the plain signature Begin call. Each
            ' signature variant has its own action name, so results from different variants are
            ' not interchangeable.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the single returned value to Boolean with CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_signatureAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer)
            ' Passes Nothing as userState, so completions from this overload carry no caller tag.
            Me.fensavo_update_shift_overhand_signatureAsync(company_id, company_key, report_number, signature, nr_of_operators, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_signatureAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal userState As Object)
            ' This field is separate from those of the longer signature variants, so each variant
            ' raises only its own Completed event.
            If (Me.fensavo_update_shift_overhand_signatureOperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_overhand_signatureOperationCompleted = AddressOf Me.Onfensavo_update_shift_overhand_signatureOperationCompleted
            End If
            ' The action name sent is the plain signature operation, so the server treats it as a
            ' different method from the longer signature variants below.
            Me.InvokeAsync("fensavo_update_shift_overhand_signature", New Object() {company_id, company_key, report_number, signature, nr_of_operators}, Me.fensavo_update_shift_overhand_signatureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background signature call ends; it raises the event only if a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_update_shift_overhand_signatureOperationCompleted(ByVal arg As Object)
            ' No subscriber means the Boolean outcome of the background signature update is
            ' discarded.
            If (Not (Me.fensavo_update_shift_overhand_signatureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object carries the error, cancel flag and state exactly as InvokeAsync
                ' reported them.
                RaiseEvent fensavo_update_shift_overhand_signatureCompleted(Me, New fensavo_update_shift_overhand_signatureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_shift_overhand_signature_20_0_18"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_overhand_signature_20_0_18(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String) As Boolean
            ' Same leading five values as the plain signature call, with other and security
            ' appended as sixth and seventh. The server tells the variants apart by the method
            ' name string, not by argument count, so this string must keep its full suffix.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_overhand_signature_20_0_18", New Object() {company_id, company_key, report_number, signature, nr_of_operators, other, security})
            ' Reads the Boolean result from index 0 of the results array.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_overhand_signature_20_0_18(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Seven payload values, then callback and asyncState. The Begin overload takes the
            ' same values in the same positions as the blocking call.
            Return Me.BeginInvoke("fensavo_update_shift_overhand_signature_20_0_18", New Object() {company_id, company_key, report_number, signature, nr_of_operators, other, security}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_overhand_signature_20_0_18(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any SoapException the server raised for this variant.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the returned value to Boolean with an explicit CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_signature_20_0_18Async(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String)
            ' Forwards all seven values plus Nothing for userState to the overload below.
            Me.fensavo_update_shift_overhand_signature_20_0_18Async(company_id, company_key, report_number, signature, nr_of_operators, other, security, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_signature_20_0_18Async(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String, ByVal userState As Object)
            ' The delegate field is created on the first call of this variant and reused for later
            ' ones.
            If (Me.fensavo_update_shift_overhand_signature_20_0_18OperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_overhand_signature_20_0_18OperationCompleted = AddressOf Me.Onfensavo_update_shift_overhand_signature_20_0_18OperationCompleted
            End If
            ' The array must list the seven values in the same order as the blocking call, or the
            ' server will bind the strings to the wrong parameters. other and security are both
            ' Strings, so swapping them still compiles.
            Me.InvokeAsync("fensavo_update_shift_overhand_signature_20_0_18", New Object() {company_id, company_key, report_number, signature, nr_of_operators, other, security}, Me.fensavo_update_shift_overhand_signature_20_0_18OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the seven-argument signature variant.
        ''' </summary>
        Private Sub Onfensavo_update_shift_overhand_signature_20_0_18OperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is tested for Nothing before building any args.
            If (Not (Me.fensavo_update_shift_overhand_signature_20_0_18CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds this variant's own args type from the base class outcome.
                RaiseEvent fensavo_update_shift_overhand_signature_20_0_18Completed(Me, New fensavo_update_shift_overhand_signature_20_0_18CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_shift_overhand_signature_21_2_0"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_overhand_signature_21_2_0(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String, ByVal other2 As String) As Boolean
            ' Extends the seven-argument variant by one more string, other2, in last place, giving
            ' eight values. Its attribute's action string is split across two source lines, and
            ' the pieces are joined at compile time; the Invoke name must still be the full
            ' unbroken method name.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_overhand_signature_21_2_0", New Object() {company_id, company_key, report_number, signature, nr_of_operators, other, security, other2})
            ' Returns index 0 converted to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_overhand_signature_21_2_0(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String, ByVal other2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight values in the same order, followed by callback and asyncState.
            Return Me.BeginInvoke("fensavo_update_shift_overhand_signature_21_2_0", New Object() {company_id, company_key, report_number, signature, nr_of_operators, other, security, other2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_overhand_signature_21_2_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for and finishes the eight-argument call, rethrowing any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Boolean result at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_signature_21_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String, ByVal other2 As String)
            ' Passes Nothing as userState.
            Me.fensavo_update_shift_overhand_signature_21_2_0Async(company_id, company_key, report_number, signature, nr_of_operators, other, security, other2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_overhand_signature_21_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal signature As String, ByVal nr_of_operators As Integer, ByVal other As String, ByVal security As String, ByVal other2 As String, ByVal userState As Object)
            ' This variant has its own delegate field, so it never shares completions with the
            ' shorter signature calls.
            If (Me.fensavo_update_shift_overhand_signature_21_2_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_overhand_signature_21_2_0OperationCompleted = AddressOf Me.Onfensavo_update_shift_overhand_signature_21_2_0OperationCompleted
            End If
            ' The eight values go in the order company_id, company_key, report_number, signature,
            ' nr_of_operators, other, security, other2.
            Me.InvokeAsync("fensavo_update_shift_overhand_signature_21_2_0", New Object() {company_id, company_key, report_number, signature, nr_of_operators, other, security, other2}, Me.fensavo_update_shift_overhand_signature_21_2_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_shift_overhand_signature_21_2_0OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.fensavo_update_shift_overhand_signature_21_2_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises this variant's own Completed event with the copied results, error, cancel
                ' flag and state.
                RaiseEvent fensavo_update_shift_overhand_signature_21_2_0Completed(Me, New fensavo_update_shift_overhand_signature_21_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_shift_handover_header", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_handover_header(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company credentials and blocks until the header DataSet comes
            ' back.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_handover_header", New Object() {company_id, company_key})
            ' The return value is cast from object to DataSet. The tables and columns it holds are
            ' defined by the server, not by this proxy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_handover_header(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the header request, with only the credential pair as payload.
            Return Me.BeginInvoke("fensavo_get_shift_handover_header", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_handover_header(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass the IAsyncResult from the header Begin call. EndInvoke raises any fault the
            ' call produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking header call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handover_headerAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the three-argument overload with no user state.
            Me.fensavo_get_shift_handover_headerAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handover_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the header operation's completion delegate once and reuses it afterwards.
            If (Me.fensavo_get_shift_handover_headerOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_handover_headerOperationCompleted = AddressOf Me.Onfensavo_get_shift_handover_headerOperationCompleted
            End If
            ' The payload is just company_id and company_key, in that order.
            Me.InvokeAsync("fensavo_get_shift_handover_header", New Object() {company_id, company_key}, Me.fensavo_get_shift_handover_headerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the background header request.
        ''' </summary>
        Private Sub Onfensavo_get_shift_handover_headerOperationCompleted(ByVal arg As Object)
            ' Proceeds only if something subscribed to the header Completed event.
            If (Not (Me.fensavo_get_shift_handover_headerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays as element 0 of the Results array handed to the typed args.
                RaiseEvent fensavo_get_shift_handover_headerCompleted(Me, New fensavo_get_shift_handover_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_cycles_per_hour", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_cycles_per_hour(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String) As System.Data.DataSet
            ' Asks for per-hour cycle data for one machine between start_time and stop_time. Both
            ' times are strings and are passed through untouched, so their format and time zone
            ' are decided by the caller and server.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_cycles_per_hour", New Object() {company_id, company_key, machine_id, start_time, stop_time})
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_cycles_per_hour(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order, with callback and asyncState after them.
            Return Me.BeginInvoke("fensavo_get_machine_cycles_per_hour", New Object() {company_id, company_key, machine_id, start_time, stop_time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_cycles_per_hour(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the cycles-per-hour request and returns its DataSet, or rethrows its
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Explicit cast of the single result to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_cycles_per_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String)
            ' Passes Nothing as userState, so concurrent cycles-per-hour requests cannot be told
            ' apart in the handler.
            Me.fensavo_get_machine_cycles_per_hourAsync(company_id, company_key, machine_id, start_time, stop_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_cycles_per_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal userState As Object)
            ' Lazily creates the cycles-per-hour completion delegate.
            If (Me.fensavo_get_machine_cycles_per_hourOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_cycles_per_hourOperationCompleted = AddressOf Me.Onfensavo_get_machine_cycles_per_hourOperationCompleted
            End If
            ' Order: company_id, company_key, machine_id, start_time, stop_time. Swapping the two
            ' times still compiles, because all five values are strings.
            Me.InvokeAsync("fensavo_get_machine_cycles_per_hour", New Object() {company_id, company_key, machine_id, start_time, stop_time}, Me.fensavo_get_machine_cycles_per_hourOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the cycles-per-hour call ends in the background.
        ''' </summary>
        Private Sub Onfensavo_get_machine_cycles_per_hourOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned DataSet is discarded.
            If (Not (Me.fensavo_get_machine_cycles_per_hourCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the cycles-per-hour args type and raises the event with
                ' this proxy as sender.
                RaiseEvent fensavo_get_machine_cycles_per_hourCompleted(Me, New fensavo_get_machine_cycles_per_hourCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_extended_stop_reason_history_for_sp"& _ 
            "ecific_stop_number", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_extended_stop_reason_history_for_specific_stop_number(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer) As System.Data.DataSet
            ' Fetches stop reason history for one machine and one stop, where stop_number is an
            ' Integer placed after machine_id. The action string in the attribute is split across
            ' two lines, but the Invoke name must be the full method name.
            Dim results() As Object = Me.Invoke("fensavo_get_extended_stop_reason_history_for_specific_stop_number", New Object() {company_id, company_key, machine_id, stop_number})
            ' Returns element 0 cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_extended_stop_reason_history_for_specific_stop_number(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four payload values, then callback and asyncState.
            Return Me.BeginInvoke("fensavo_get_extended_stop_reason_history_for_specific_stop_number", New Object() {company_id, company_key, machine_id, stop_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_extended_stop_reason_history_for_specific_stop_number(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes the stop reason history call and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the result to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_extended_stop_reason_history_for_specific_stop_numberAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer)
            ' Adds Nothing as userState and forwards the call.
            Me.fensavo_get_extended_stop_reason_history_for_specific_stop_numberAsync(company_id, company_key, machine_id, stop_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_extended_stop_reason_history_for_specific_stop_numberAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal userState As Object)
            ' Creates the stop reason history delegate the first time it is needed.
            If (Me.fensavo_get_extended_stop_reason_history_for_specific_stop_numberOperationCompleted Is Nothing) Then
                Me.fensavo_get_extended_stop_reason_history_for_specific_stop_numberOperationCompleted = AddressOf Me.Onfensavo_get_extended_stop_reason_history_for_specific_stop_numberOperationCompleted
            End If
            ' Order: company_id, company_key, machine_id, stop_number.
            Me.InvokeAsync("fensavo_get_extended_stop_reason_history_for_specific_stop_number", New Object() {company_id, company_key, machine_id, stop_number}, Me.fensavo_get_extended_stop_reason_history_for_specific_stop_numberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Background completion handler for the stop reason history request.
        ''' </summary>
        Private Sub Onfensavo_get_extended_stop_reason_history_for_specific_stop_numberOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes this proxy as sender and the copied outcome as args.
                RaiseEvent fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompleted(Me, New fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_cycle_timestamps", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_cycle_timestamps(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String) As System.Data.DataSet
            ' Like the cycles-per-hour call, but the closing bound is named end_time and the
            ' service returns cycle timestamps. Both bounds are strings passed through unchanged.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_cycle_timestamps", New Object() {company_id, company_key, machine_id, start_time, end_time})
            ' Element 0 is the timestamps DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_cycle_timestamps(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the timestamps request without blocking the caller.
            Return Me.BeginInvoke("fensavo_get_machine_cycle_timestamps", New Object() {company_id, company_key, machine_id, start_time, end_time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_cycle_timestamps(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the timestamps call if needed, then returns its result or rethrows its
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType from object to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_cycle_timestampsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String)
            ' Convenience overload with no user state.
            Me.fensavo_get_machine_cycle_timestampsAsync(company_id, company_key, machine_id, start_time, end_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_cycle_timestampsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal userState As Object)
            ' Builds the timestamps completion delegate once per proxy instance.
            If (Me.fensavo_get_machine_cycle_timestampsOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_cycle_timestampsOperationCompleted = AddressOf Me.Onfensavo_get_machine_cycle_timestampsOperationCompleted
            End If
            ' The five values go as company_id, company_key, machine_id, start_time, end_time.
            Me.InvokeAsync("fensavo_get_machine_cycle_timestamps", New Object() {company_id, company_key, machine_id, start_time, end_time}, Me.fensavo_get_machine_cycle_timestampsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the timestamps request's completion.
        ''' </summary>
        Private Sub Onfensavo_get_machine_cycle_timestampsOperationCompleted(ByVal arg As Object)
            ' Skips the event entirely when nothing is subscribed.
            If (Not (Me.fensavo_get_machine_cycle_timestampsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the timestamps Completed event with a new args object built from the base
                ' class outcome.
                RaiseEvent fensavo_get_machine_cycle_timestampsCompleted(Me, New fensavo_get_machine_cycle_timestampsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_finished_work_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_finished_work_orders(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the credential pair is sent; the server decides which finished work orders to
            ' return.
            Dim results() As Object = Me.Invoke("fensavo_get_finished_work_orders", New Object() {company_id, company_key})
            ' Casts the single result to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_finished_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with just the two credentials as payload.
            Return Me.BeginInvoke("fensavo_get_finished_work_orders", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_finished_work_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the finished work orders call started by the matching Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_finished_work_ordersAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing for userState.
            Me.fensavo_get_finished_work_ordersAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_finished_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily sets up the finished work orders completion delegate.
            If (Me.fensavo_get_finished_work_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_finished_work_ordersOperationCompleted = AddressOf Me.Onfensavo_get_finished_work_ordersOperationCompleted
            End If
            ' Two-element payload: company_id then company_key.
            Me.InvokeAsync("fensavo_get_finished_work_orders", New Object() {company_id, company_key}, Me.fensavo_get_finished_work_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Background completion handler for the finished work orders request.
        ''' </summary>
        Private Sub Onfensavo_get_finished_work_ordersOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before casting the completion object.
            If (Not (Me.fensavo_get_finished_work_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event carrying the DataSet inside Results.
                RaiseEvent fensavo_get_finished_work_ordersCompleted(Me, New fensavo_get_finished_work_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_report_work_order_finish"& _ 
            "ed_work_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_production_report_work_order_finished_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal workorder_from As String, ByVal workorder_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal show_stop_reason As Boolean) As System.Data.DataSet
            ' Sends 18 values. Most filters come as from/to pairs (department, category, zone,
            ' shift as Integers, dates, work order, machine id), but dsMachine_id sits between
            ' stop_date and workorder_from, so the array is not grouped by pair and must follow
            ' the exact server order. The DataSet argument is serialized into the request body
            ' along with the scalar values.
            Dim results() As Object = Me.Invoke("fensavo_get_production_report_work_order_finished_work_orders", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, workorder_from, workorder_to, machine_id_from, machine_id_to, show_stop_reason})
            ' Returns the report DataSet from element 0; its shape is defined by the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
