' Client-side SOAP calls to a remote service. The calls cover reading calendar adjustments and
' shift codes, creating a machine-specific calendar exception, deleting a calendar adjustment,
' setting the status of an occurred event, resetting a tool service counter, managing ERP order
' status changed posts, and asking whether a machine is ERP connected. Every call sends company_id
' and company_key first, then the operation's own arguments in a fixed order that the service
' contract binds by position. Operations are offered as a blocking call, as a Begin/End pair
' joined by the IAsyncResult from Begin, and as an ...Async method that reports through a
' ...Completed event. The Async forms share per-instance delegate fields, filled lazily, that
' route the base class's completion callback into a private On...Completed method.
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
        Public Overloads Sub fensavo_get_calendar_adjustmentsAsync(ByVal company_id As String, ByVal company_key As String)
            ' The short overload passes Nothing as userState, so the completion event carries no
            ' caller token. Callers that run overlapping requests, or want to cancel one through
            ' the base class's CancelAsync, should use the overload that takes a userState.
            Me.fensavo_get_calendar_adjustmentsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_calendar_adjustmentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created only on this instance's first asynchronous request for this
            ' operation and reused afterwards. It always targets the private completion method
            ' below, so no per-call callback is allocated.
            If (Me.fensavo_get_calendar_adjustmentsOperationCompleted Is Nothing) Then
                Me.fensavo_get_calendar_adjustmentsOperationCompleted = AddressOf Me.Onfensavo_get_calendar_adjustmentsOperationCompleted
            End If
            ' InvokeAsync finds the web method by this name string and binds the array to that
            ' method's parameters by position. A renamed string or a reordered array therefore
            ' breaks the request or swaps values. The call returns immediately, and the base class
            ' later invokes the delegate through the synchronization context that was current when
            ' the call was made.
            Me.InvokeAsync("fensavo_get_calendar_adjustments", New Object() {company_id, company_key}, Me.fensavo_get_calendar_adjustmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished request, whether it succeeded, failed or was cancelled. The
        ''' outcome arrives inside arg and is not thrown here, so an exception from the server never
        ''' escapes this method.
        ''' </summary>
        Private Sub Onfensavo_get_calendar_adjustmentsOperationCompleted(ByVal arg As Object)
            ' fensavo_get_calendar_adjustmentsCompletedEvent is the backing field Visual Basic
            ' creates for the fensavo_get_calendar_adjustmentsCompleted event. Testing it skips
            ' building event arguments when nobody is subscribed, so a result with no handler is
            ' simply discarded.
            If (Not (Me.fensavo_get_calendar_adjustmentsCompletedEvent) Is Nothing) Then
                ' The delegate signature takes Object. The base class passes
                ' InvokeCompletedEventArgs, so this cast recovers Results, Error, Cancelled and
                ' UserState without copying or converting them.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over unconverted, together with Error and
                ' Cancelled, so the handler can tell a failed or cancelled call from a completed
                ' one. Handlers on this instance receive every completion of this operation, and
                ' UserState is the only link back to a particular request.
                RaiseEvent fensavo_get_calendar_adjustmentsCompleted(Me, New fensavo_get_calendar_adjustmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sets a status and a result message on the occurred-event record named
        ''' by record_no, and returns the service's Boolean answer. The wrapped literal binding
        ''' sends the five arguments as child elements of a single wrapper element named after the
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_occurred_event_status", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_occurred_event_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal event_status As String, ByVal event_result_message As String) As Boolean
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault surfaces
            ' as a SoapException and a transport failure as a WebException, and neither is caught
            ' here. For example, record_no 42 with status "Done" goes out as {company_id,
            ' company_key, 42, "Done", event_result_message}, in exactly that order.
            Dim results() As Object = Me.Invoke("fensavo_update_occurred_event_status", New Object() {company_id, company_key, record_no, event_status, event_result_message})
            ' Index 0 holds the return value, and any ByRef parameters would follow it; this
            ' operation has none. The XML serializer has already produced a Boolean, so CType only
            ' unboxes it and does no text parsing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_occurred_event_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal event_status As String, ByVal event_result_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. When the response arrives, callback runs
            ' if one was given, and asyncState is available to it through IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_update_occurred_event_status", New Object() {company_id, company_key, record_no, event_status, event_result_message}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_occurred_event_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke must receive the IAsyncResult from the matching Begin call. It waits if
            ' the request is still running and rethrows any fault or transport exception raised
            ' during the call, so errors surface here and not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unboxed the same way as the blocking form, so both paths return the same value for
            ' the same response.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_occurred_event_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal event_status As String, ByVal event_result_message As String)
            ' Delegates with a Nothing userState. Two overlapping status updates started this way
            ' cannot be told apart in the completion event.
            Me.fensavo_update_occurred_event_statusAsync(company_id, company_key, record_no, event_status, event_result_message, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_occurred_event_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal event_status As String, ByVal event_result_message As String, ByVal userState As Object)
            ' Checked on every call but assigned only once per instance, so all outstanding
            ' status-update requests share one delegate and one event.
            If (Me.fensavo_update_occurred_event_statusOperationCompleted Is Nothing) Then
                Me.fensavo_update_occurred_event_statusOperationCompleted = AddressOf Me.Onfensavo_update_occurred_event_statusOperationCompleted
            End If
            ' A new array is built per call, and String and Integer values are captured as they
            ' are at this moment. Changing the caller's variables afterwards does not alter a
            ' request already queued.
            Me.InvokeAsync("fensavo_update_occurred_event_status", New Object() {company_id, company_key, record_no, event_status, event_result_message}, Me.fensavo_update_occurred_event_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the asynchronous status update. It receives the base class's outcome
        ''' and forwards it, unchanged, to subscribers.
        ''' </summary>
        Private Sub Onfensavo_update_occurred_event_statusOperationCompleted(ByVal arg As Object)
            ' The backing field of fensavo_update_occurred_event_statusCompleted is Nothing until
            ' a handler is added. Without a subscriber the Boolean answer is dropped.
            If (Not (Me.fensavo_update_occurred_event_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the boxed Boolean at index 0 when the call succeeded. Error
                ' and Cancelled are passed along so the handler can decide whether to read it.
                RaiseEvent fensavo_update_occurred_event_statusCompleted(Me, New fensavo_update_occurred_event_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that fetches shift codes for the company and returns them as a DataSet.
        ''' The response element is deserialized into a DataSet, including its schema and rows, so
        ''' the caller receives a copy with no live link to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_shift_codes", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent. The service alone decides which shift codes
            ' the returned DataSet contains, and the proxy does no filtering.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_codes", New Object() {company_id, company_key})
            ' If the response carries no DataSet, results(0) is Nothing and CType yields Nothing
            ' rather than an empty DataSet, so callers should test for Nothing before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the shift-code request. The returned IAsyncResult must later
            ' go to Endfensavo_get_shift_codes to obtain the DataSet or the exception.
            Return Me.BeginInvoke("fensavo_get_shift_codes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same DataSet cast as the blocking form. The object returned is the deserialized
            ' instance itself, so changes the caller makes to it stay local.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_codesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates with a Nothing userState to the full overload below.
            Me.fensavo_get_shift_codesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily binds the shift-code completion delegate. A second Service1 instance gets its
            ' own delegate and event, so handlers on one instance never see another instance's
            ' results.
            If (Me.fensavo_get_shift_codesOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_codesOperationCompleted = AddressOf Me.Onfensavo_get_shift_codesOperationCompleted
            End If
            ' The two-element array must stay in company_id, company_key order, because the base
            ' class binds values by position.
            Me.InvokeAsync("fensavo_get_shift_codes", New Object() {company_id, company_key}, Me.fensavo_get_shift_codesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_shift_codesOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached to fensavo_get_shift_codesCompleted, the
            ' event behind this backing field.
            If (Not (Me.fensavo_get_shift_codesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) is the deserialized DataSet when the call succeeded. The typed event
                ' arguments receive the whole array as it was returned.
                RaiseEvent fensavo_get_shift_codesCompleted(Me, New fensavo_get_shift_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that asks the service to reset a tool service counter tied to the internal
        ''' activity record internal_activity_record_no, and returns the Boolean the service
        ''' reports.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_reset_tool_service_counter_on_ia_event", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_reset_tool_service_counter_on_ia_event(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_record_no As Integer) As Boolean
            ' internal_activity_record_no is sent as an Integer value. The proxy performs no range
            ' check, so zero or negative numbers go to the service as they are.
            Dim results() As Object = Me.Invoke("fensavo_reset_tool_service_counter_on_ia_event", New Object() {company_id, company_key, internal_activity_record_no})
            ' Unboxes the service's Boolean answer. An exception from Invoke skips this line
            ' entirely.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_reset_tool_service_counter_on_ia_event(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the counter reset. The three-value array mirrors the blocking
            ' call so the same SOAP message is produced.
            Return Me.BeginInvoke("fensavo_reset_tool_service_counter_on_ia_event", New Object() {company_id, company_key, internal_activity_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_reset_tool_service_counter_on_ia_event(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any failure of the reset request and otherwise returns the Boolean from
            ' index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_tool_service_counter_on_ia_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_record_no As Integer)
            ' Delegates with a Nothing userState, so concurrent resets started through this
            ' overload are indistinguishable on completion.
            Me.fensavo_reset_tool_service_counter_on_ia_eventAsync(company_id, company_key, internal_activity_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_tool_service_counter_on_ia_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal internal_activity_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_reset_tool_service_counter_on_ia_eventOperationCompleted Is Nothing) Then
                Me.fensavo_reset_tool_service_counter_on_ia_eventOperationCompleted = AddressOf Me.Onfensavo_reset_tool_service_counter_on_ia_eventOperationCompleted
            End If
            ' InvokeAsync returns before the reset happens. Success is known only when
            ' fensavo_reset_tool_service_counter_on_ia_eventCompleted fires.
            Me.InvokeAsync("fensavo_reset_tool_service_counter_on_ia_event", New Object() {company_id, company_key, internal_activity_record_no}, Me.fensavo_reset_tool_service_counter_on_ia_eventOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_reset_tool_service_counter_on_ia_eventOperationCompleted(ByVal arg As Object)
            ' No event is raised when fensavo_reset_tool_service_counter_on_ia_eventCompleted has
            ' no subscribers.
            If (Not (Me.fensavo_reset_tool_service_counter_on_ia_eventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class's results, error, cancellation flag and user state to
                ' the typed event arguments.
                RaiseEvent fensavo_reset_tool_service_counter_on_ia_eventCompleted(Me, New fensavo_reset_tool_service_counter_on_ia_eventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that creates a calendar exception for machine_id between start_time and
        ''' end_time for shift_id, and returns the service's String reply. The SOAP action is split
        ''' across two literals joined with &amp;, and the joined text must stay one unbroken value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_SF176_create_machinespecific_cale"& _ 
            "ndar_exception", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF176_create_machinespecific_calendar_exception(ByVal company_id As String, ByVal company_key As String, ByVal start_time As String, ByVal end_time As String, ByVal machine_id As String, ByVal shift_id As Integer) As String
            ' start_time and end_time travel as plain strings, so the proxy does no date parsing
            ' or format checking. For example, a call for machine "M1", shift 2, sends
            ' {company_id, company_key, start_time, end_time, "M1", 2}, and an end before the
            ' start is not caught here.
            Dim results() As Object = Me.Invoke("fensavo_SF176_create_machinespecific_calendar_exception", New Object() {company_id, company_key, start_time, end_time, machine_id, shift_id})
            ' Returns the String from index 0 unchanged. The meaning of its content is decided by
            ' the service, and the proxy does not interpret it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_SF176_create_machinespecific_calendar_exception(ByVal company_id As String, ByVal company_key As String, ByVal start_time As String, ByVal end_time As String, ByVal machine_id As String, ByVal shift_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the calendar exception request, using the same six arguments
            ' in the same order.
            Return Me.BeginInvoke("fensavo_SF176_create_machinespecific_calendar_exception", New Object() {company_id, company_key, start_time, end_time, machine_id, shift_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_SF176_create_machinespecific_calendar_exception(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the service's String reply, or rethrows the exception the request raised.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_SF176_create_machinespecific_calendar_exceptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_time As String, ByVal end_time As String, ByVal machine_id As String, ByVal shift_id As Integer)
            ' Delegates with a Nothing userState to the seven-argument overload.
            Me.fensavo_SF176_create_machinespecific_calendar_exceptionAsync(company_id, company_key, start_time, end_time, machine_id, shift_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_SF176_create_machinespecific_calendar_exceptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_time As String, ByVal end_time As String, ByVal machine_id As String, ByVal shift_id As Integer, ByVal userState As Object)
            ' Lazily binds the calendar exception completion delegate once per instance.
            If (Me.fensavo_SF176_create_machinespecific_calendar_exceptionOperationCompleted Is Nothing) Then
                Me.fensavo_SF176_create_machinespecific_calendar_exceptionOperationCompleted = AddressOf Me.Onfensavo_SF176_create_machinespecific_calendar_exceptionOperationCompleted
            End If
            ' The argument order must match the blocking method's parameter list, because
            ' InvokeAsync serializes by position against it.
            Me.InvokeAsync("fensavo_SF176_create_machinespecific_calendar_exception", New Object() {company_id, company_key, start_time, end_time, machine_id, shift_id}, Me.fensavo_SF176_create_machinespecific_calendar_exceptionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF176_create_machinespecific_calendar_exceptionOperationCompleted(ByVal arg As Object)
            ' Skips event construction when nobody handles
            ' fensavo_SF176_create_machinespecific_calendar_exceptionCompleted.
            If (Not (Me.fensavo_SF176_create_machinespecific_calendar_exceptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF176_create_machinespecific_calendar_exceptionCompleted(Me, New fensavo_SF176_create_machinespecific_calendar_exceptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that deletes the calendar adjustment identified by record_no and returns
        ''' the service's String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_delete_calendar_adjustment", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_calendar_adjustment(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' record_no is the only key sent besides the company values, so deleting a record
            ' depends entirely on the number the caller passes.
            Dim results() As Object = Me.Invoke("fensavo_delete_calendar_adjustment", New Object() {company_id, company_key, record_no})
            ' The String comes back unchanged from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_calendar_adjustment(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the delete. The request is already sent when this returns, so
            ' abandoning the IAsyncResult does not stop the deletion.
            Return Me.BeginInvoke("fensavo_delete_calendar_adjustment", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_calendar_adjustment(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_calendar_adjustmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates with a Nothing userState.
            Me.fensavo_delete_calendar_adjustmentAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_calendar_adjustmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_calendar_adjustmentOperationCompleted Is Nothing) Then
                Me.fensavo_delete_calendar_adjustmentOperationCompleted = AddressOf Me.Onfensavo_delete_calendar_adjustmentOperationCompleted
            End If
            ' The three-value array matches the blocking delete exactly, and the completion result
            ' arrives through fensavo_delete_calendar_adjustmentCompleted.
            Me.InvokeAsync("fensavo_delete_calendar_adjustment", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_calendar_adjustmentOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_calendar_adjustmentOperationCompleted(ByVal arg As Object)
            ' The result of an asynchronous delete is discarded when this event has no handler.
            If (Not (Me.fensavo_delete_calendar_adjustmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_calendar_adjustmentCompleted(Me, New fensavo_delete_calendar_adjustmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that creates an ERP order status changed post for a machine, card,
        ''' operation number, work order and status, and returns the service's Boolean. The SOAP
        ''' action literal is split in two and joined with &amp;.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_erp_order_status_changed_pos"& _ 
            "t", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal op_number As Integer, ByVal work_order_no As String, ByVal status As String) As Boolean
            ' Seven values are bound by position. Swapping card_no and work_order_no, both
            ' Strings, would still serialize but would send each value under the other's element,
            ' so order matters more than type here.
            Dim results() As Object = Me.Invoke("fensavo_create_erp_order_status_changed_post", New Object() {company_id, company_key, machine_id, card_no, op_number, work_order_no, status})
            ' Unboxes the Boolean reply. op_number went out as an Integer, and no value comes back
            ' besides this flag.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal op_number As Integer, ByVal work_order_no As String, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the post creation, using the same seven-value array and order
            ' as the blocking call.
            Return Me.BeginInvoke("fensavo_create_erp_order_status_changed_post", New Object() {company_id, company_key, machine_id, card_no, op_number, work_order_no, status}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_erp_order_status_changed_post(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal op_number As Integer, ByVal work_order_no As String, ByVal status As String)
            ' Delegates with a Nothing userState to the eight-argument overload.
            Me.fensavo_create_erp_order_status_changed_postAsync(company_id, company_key, machine_id, card_no, op_number, work_order_no, status, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal op_number As Integer, ByVal work_order_no As String, ByVal status As String, ByVal userState As Object)
            If (Me.fensavo_create_erp_order_status_changed_postOperationCompleted Is Nothing) Then
                Me.fensavo_create_erp_order_status_changed_postOperationCompleted = AddressOf Me.Onfensavo_create_erp_order_status_changed_postOperationCompleted
            End If
            ' Queues the post creation and returns immediately. The Boolean reply arrives through
            ' fensavo_create_erp_order_status_changed_postCompleted.
            Me.InvokeAsync("fensavo_create_erp_order_status_changed_post", New Object() {company_id, company_key, machine_id, card_no, op_number, work_order_no, status}, Me.fensavo_create_erp_order_status_changed_postOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_erp_order_status_changed_postOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.fensavo_create_erp_order_status_changed_postCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_erp_order_status_changed_postCompleted(Me, New fensavo_create_erp_order_status_changed_postCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that reads the ERP order status changed posts as a DataSet. Its split
        ''' action literal is joined with &amp; and must stay intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_erp_order_status_changed_pos"& _ 
            "t", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company values are sent, so the service alone chooses which posts are returned.
            Dim results() As Object = Me.Invoke("fensavo_get_erp_order_status_changed_post", New Object() {company_id, company_key})
            ' A response with no DataSet yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_erp_order_status_changed_post", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_erp_order_status_changed_post(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form, so both paths hand back the deserialized DataSet
            ' instance.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_erp_order_status_changed_postAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_erp_order_status_changed_postOperationCompleted Is Nothing) Then
                Me.fensavo_get_erp_order_status_changed_postOperationCompleted = AddressOf Me.Onfensavo_get_erp_order_status_changed_postOperationCompleted
            End If
            ' Starts the read without blocking. The DataSet arrives in Results(0) of the
            ' completion event.
            Me.InvokeAsync("fensavo_get_erp_order_status_changed_post", New Object() {company_id, company_key}, Me.fensavo_get_erp_order_status_changed_postOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_erp_order_status_changed_postOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when fensavo_get_erp_order_status_changed_postCompleted has no
            ' subscribers.
            If (Not (Me.fensavo_get_erp_order_status_changed_postCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_erp_order_status_changed_postCompleted(Me, New fensavo_get_erp_order_status_changed_postCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that asks the service to delete old ERP order status changed posts that
        ''' are marked handled, and returns its Boolean answer. The age limit and the selection are
        ''' not parameters, so the service decides which posts count as old.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_delete_old_handled_erp_order_statu"& _ 
            "s_changed_post", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_old_handled_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Only the company values are sent. Calling this twice sends the same request twice,
            ' and what the second call removes depends on the service.
            Dim results() As Object = Me.Invoke("fensavo_delete_old_handled_erp_order_status_changed_post", New Object() {company_id, company_key})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_old_handled_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the cleanup. EndInvoke must still be called to observe a
            ' failure.
            Return Me.BeginInvoke("fensavo_delete_old_handled_erp_order_status_changed_post", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_old_handled_erp_order_status_changed_post(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_old_handled_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_delete_old_handled_erp_order_status_changed_postAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_old_handled_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_delete_old_handled_erp_order_status_changed_postOperationCompleted Is Nothing) Then
                Me.fensavo_delete_old_handled_erp_order_status_changed_postOperationCompleted = AddressOf Me.Onfensavo_delete_old_handled_erp_order_status_changed_postOperationCompleted
            End If
            ' Queues the cleanup. Completion is reported through
            ' fensavo_delete_old_handled_erp_order_status_changed_postCompleted.
            Me.InvokeAsync("fensavo_delete_old_handled_erp_order_status_changed_post", New Object() {company_id, company_key}, Me.fensavo_delete_old_handled_erp_order_status_changed_postOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_old_handled_erp_order_status_changed_postOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_old_handled_erp_order_status_changed_postCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_old_handled_erp_order_status_changed_postCompleted(Me, New fensavo_delete_old_handled_erp_order_status_changed_postCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sets the handled flag on the ERP order status changed post record_no,
        ''' and returns the service's Boolean. Passing False clears the flag, so the same method
        ''' both marks and unmarks a post.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_handled_erp_order_status_ch"& _ 
            "anged_post", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_handled_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal handled As Boolean) As Boolean
            ' For example, record_no 7 with handled True sends {company_id, company_key, 7, True},
            ' and the Boolean is serialized as an XML boolean value.
            Dim results() As Object = Me.Invoke("fensavo_update_handled_erp_order_status_changed_post", New Object() {company_id, company_key, record_no, handled})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_handled_erp_order_status_changed_post(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal handled As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_handled_erp_order_status_changed_post", New Object() {company_id, company_key, record_no, handled}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_handled_erp_order_status_changed_post(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Returns the service's Boolean, or rethrows the failure captured during the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_handled_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal handled As Boolean)
            Me.fensavo_update_handled_erp_order_status_changed_postAsync(company_id, company_key, record_no, handled, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_handled_erp_order_status_changed_postAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal handled As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_handled_erp_order_status_changed_postOperationCompleted Is Nothing) Then
                Me.fensavo_update_handled_erp_order_status_changed_postOperationCompleted = AddressOf Me.Onfensavo_update_handled_erp_order_status_changed_postOperationCompleted
            End If
            ' The array order must be record_no and then handled, matching the blocking method's
            ' parameters.
            Me.InvokeAsync("fensavo_update_handled_erp_order_status_changed_post", New Object() {company_id, company_key, record_no, handled}, Me.fensavo_update_handled_erp_order_status_changed_postOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_handled_erp_order_status_changed_postOperationCompleted(ByVal arg As Object)
            ' The handled-flag update result is dropped when no handler is attached.
            If (Not (Me.fensavo_update_handled_erp_order_status_changed_postCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_handled_erp_order_status_changed_postCompleted(Me, New fensavo_update_handled_erp_order_status_changed_postCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that asks whether machine_id is ERP connected, and returns the service's
        ''' Boolean. A False answer and a failed request differ: a failure throws and never returns
        ''' False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_is_machine_erp_connected", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_machine_erp_connected(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' machine_id is passed as given, and the proxy does no empty or Nothing check before
            ' sending.
            Dim results() As Object = Me.Invoke("fensavo_is_machine_erp_connected", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_is_machine_erp_connected(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the connection query, using the same three values in the same
            ' order.
            Return Me.BeginInvoke("fensavo_is_machine_erp_connected", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_is_machine_erp_connected(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unboxes the Boolean the same way as the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_is_machine_erp_connectedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Delegates with a Nothing userState to the four-argument overload.
            Me.fensavo_is_machine_erp_connectedAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_is_machine_erp_connectedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Binds the completion delegate to
            ' Onfensavo_is_machine_erp_connectedOperationCompleted on the first asynchronous query
            ' and reuses it afterwards.
            If (Me.fensavo_is_machine_erp_connectedOperationCompleted Is Nothing) Then
                Me.fensavo_is_machine_erp_connectedOperationCompleted = AddressOf Me.Onfensavo_is_machine_erp_connectedOperationCompleted
            End If
            ' Queues the query and returns at once. The answer is delivered later through the
            ' completion delegate.
            Me.InvokeAsync("fensavo_is_machine_erp_connected", New Object() {company_id, company_key, machine_id}, Me.fensavo_is_machine_erp_connectedOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
