' Client-side calls to a remote web service that record stop notes, checklist entries, work-order
' batch data, batch counters and machine run and stop periods, with company_id and company_key at
' the head of every request. Each operation offers three ways to make the call. A blocking
' function passes its arguments to Invoke and casts the first result. A Begin/End pair does the
' same through BeginInvoke and EndInvoke. Async overloads start InvokeAsync, and a private handler
' later raises the operation's Completed event. The operation-name string given to the base class
' must equal the name of a proxy method in this class, because the base class reads that method's
' SOAP attribute and parameter list to build the request.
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
        Public Overloads Sub fensavo_update_stop_note_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_note As String, ByVal insert_into As Boolean, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call of this operation
            ' and kept in the field. Later calls reuse that one instance, so every completion of
            ' this operation goes through the single private handler below.
            If (Me.fensavo_update_stop_note_3_0_SOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance, so the Completed event is
                ' raised on the same object that started the call.
                Me.fensavo_update_stop_note_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_stop_note_3_0_SOperationCompleted
            End If
            ' The nine values are positional: the base class pairs them, in order, with the
            ' parameters of the proxy method named by the string and writes them as child elements
            ' of the wrapped request. userState comes back untouched in the completion arguments
            ' and is how overlapping calls are told apart.
            Me.InvokeAsync("fensavo_update_stop_note_3_0_S", New Object() {company_id, company_key, machine_id, stop_number, stop_note, insert_into, stop_reason, old_stop_reason, who}, Me.fensavo_update_stop_note_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives every outcome of the asynchronous call (success, fault or cancellation) in one
        ''' argument object. Nothing is thrown here; errors are passed on to event handlers.
        ''' </summary>
        Private Sub Onfensavo_update_stop_note_3_0_SOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps an event's handlers in a hidden field named after the event plus
            ' "Event". That field is Nothing when no handler is attached, so this test skips
            ' building event arguments nobody would receive.
            If (Not (Me.fensavo_update_stop_note_3_0_SCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object; the
                ' cast recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw Object array from the reply and is passed whole, together
                ' with Error and Cancelled, so a handler has to check those two before it relies
                ' on the result.
                RaiseEvent fensavo_update_stop_note_3_0_SCompleted(Me, New fensavo_update_stop_note_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_internal_activity_action_lis"& _ 
            "t_checklist_3_0_S", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_action_list_checklist_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer) As String
            ' Blocks the calling thread until the reply arrives. A SOAP fault comes back as a
            ' SoapException and a transport failure as a WebException, both thrown from Invoke.
            ' finished_date here is a Date, so the XML serializer writes it as an xsd:dateTime
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_action_list_checklist_3_0_S", New Object() {company_id, company_key, record_no, entered_value, who, finished_date, status})
            ' A wrapped reply holds a single return value, so element 0 is the string answer.
            ' CType converts it, and a reply of another type fails here with InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_internal_activity_action_list_checklist_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request and returns at once with an IAsyncResult. callback is
            ' invoked when the call completes, and asyncState can be read back from
            ' IAsyncResult.AsyncState. The reply or the error is only obtained by passing that
            ' IAsyncResult to the matching End function.
            Return Me.BeginInvoke("fensavo_update_internal_activity_action_list_checklist_3_0_S", New Object() {company_id, company_key, record_no, entered_value, who, finished_date, status}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_internal_activity_action_list_checklist_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running and rethrows any failure of the
            ' request, so errors from the Begin call surface here rather than in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the blocking function: first result element cast to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_action_list_checklist_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer)
            ' Passes Nothing as userState. All calls started through this overload therefore share
            ' the same state value, and a handler can't tell their completions apart when they
            ' overlap.
            Me.fensavo_update_internal_activity_action_list_checklist_3_0_SAsync(company_id, company_key, record_no, entered_value, who, finished_date, status, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_action_list_checklist_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer, ByVal userState As Object)
            ' Checking the field instead of assigning it on each call keeps one delegate instance
            ' for every call of this checklist operation.
            If (Me.fensavo_update_internal_activity_action_list_checklist_3_0_SOperationCompleted Is Nothing) Then
                ' The handler named here is the only place this operation's Completed event is
                ' raised.
                Me.fensavo_update_internal_activity_action_list_checklist_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_action_list_checklist_3_0_SOperationCompleted
            End If
            ' These seven values must stay in the same order as in the blocking and Begin calls
            ' above. Adding or reordering a parameter means changing all three arrays together, or
            ' the values land in the wrong request elements.
            Me.InvokeAsync("fensavo_update_internal_activity_action_list_checklist_3_0_S", New Object() {company_id, company_key, record_no, entered_value, who, finished_date, status}, Me.fensavo_update_internal_activity_action_list_checklist_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this callback to the synchronization context captured when the call
        ''' started. In a UI application, Completed handlers therefore run on the UI thread.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_action_list_checklist_3_0_SOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completion is dropped silently, including any error it
            ' carried.
            If (Not (Me.fensavo_update_internal_activity_action_list_checklist_3_0_SCompletedEvent) Is Nothing) Then
                ' Same cast as in the other completion handlers: the state object is always the
                ' base class's InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments are built only after the handler check, so a completion with
                ' no listener allocates nothing beyond what the base class already made.
                RaiseEvent fensavo_update_internal_activity_action_list_checklist_3_0_SCompleted(Me, New fensavo_update_internal_activity_action_list_checklist_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_internal_activity_action_lis"& _ 
            "t_checklist_21_8_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_action_list_checklist_21_8_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As String, ByVal status As Integer) As String
            ' Same argument list as the 3_0_S checklist call, except that finished_date is a
            ' String. The text is sent exactly as given with no date formatting by the serializer,
            ' so the caller must supply the form the service accepts.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_action_list_checklist_21_8_0", New Object() {company_id, company_key, record_no, entered_value, who, finished_date, status})
            ' Returns the service's string reply from element 0 of the results.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_internal_activity_action_list_checklist_21_8_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As String, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant sends finished_date as text too. Its argument array must match the
            ' blocking call, element for element.
            Return Me.BeginInvoke("fensavo_update_internal_activity_action_list_checklist_21_8_0", New Object() {company_id, company_key, record_no, entered_value, who, finished_date, status}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_internal_activity_action_list_checklist_21_8_0(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault of the request started by the Begin call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the single reply value to String, as in the blocking function.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_action_list_checklist_21_8_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As String, ByVal status As Integer)
            ' Forwards to the userState overload with Nothing, so completions from overlapping
            ' calls made this way carry no distinguishing state.
            Me.fensavo_update_internal_activity_action_list_checklist_21_8_0Async(company_id, company_key, record_no, entered_value, who, finished_date, status, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_action_list_checklist_21_8_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal who As String, ByVal finished_date As String, ByVal status As Integer, ByVal userState As Object)
            ' One delegate per operation: this field is separate from the 3_0_S checklist field,
            ' so the two variants never share a completion handler.
            If (Me.fensavo_update_internal_activity_action_list_checklist_21_8_0OperationCompleted Is Nothing) Then
                ' Points completions of the 21_8_0 call at its own handler, which raises the
                ' 21_8_0 Completed event and not the 3_0_S one.
                Me.fensavo_update_internal_activity_action_list_checklist_21_8_0OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_action_list_checklist_21_8_0OperationCompleted
            End If
            ' The operation name selects the proxy method whose attribute fixes the SOAP action; a
            ' misspelt name here fails at call time, not at compile time.
            Me.InvokeAsync("fensavo_update_internal_activity_action_list_checklist_21_8_0", New Object() {company_id, company_key, record_no, entered_value, who, finished_date, status}, Me.fensavo_update_internal_activity_action_list_checklist_21_8_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the text-date checklist variant; it runs on the context captured
        ''' by InvokeAsync.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_action_list_checklist_21_8_0OperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is subscribed to this variant's event.
            If (Not (Me.fensavo_update_internal_activity_action_list_checklist_21_8_0CompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState into this operation's own
                ' event-arguments type before raising the event.
                RaiseEvent fensavo_update_internal_activity_action_list_checklist_21_8_0Completed(Me, New fensavo_update_internal_activity_action_list_checklist_21_8_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_work_order_batch", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_work_order_batch(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String, ByVal batch_qty As Double, ByVal batch_supplier As String) As String
            ' Sends batch number, quantity and supplier together. batch_qty is a Double written as
            ' xsd:double, so fractional quantities such as 12.5 pass through unchanged.
            Dim results() As Object = Me.Invoke("fensavo_update_work_order_batch", New Object() {company_id, company_key, machine_id, card_no, batch_no, batch_qty, batch_supplier})
            ' The reply is the first and only result element, cast to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_work_order_batch(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String, ByVal batch_qty As Double, ByVal batch_supplier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-element array as the blocking call, started without waiting for the
            ' reply.
            Return Me.BeginInvoke("fensavo_update_work_order_batch", New Object() {company_id, company_key, machine_id, card_no, batch_no, batch_qty, batch_supplier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_work_order_batch(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any request failure and otherwise returns the raw results array for the
            ' cast below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First element is the string reply, as in the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_work_order_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String, ByVal batch_qty As Double, ByVal batch_supplier As String)
            ' Supplies Nothing as userState for callers that don't need to match completions to
            ' calls.
            Me.fensavo_update_work_order_batchAsync(company_id, company_key, machine_id, card_no, batch_no, batch_qty, batch_supplier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_work_order_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String, ByVal batch_qty As Double, ByVal batch_supplier As String, ByVal userState As Object)
            ' The batch operation's delegate field is filled once and reused by every later
            ' asynchronous batch call.
            If (Me.fensavo_update_work_order_batchOperationCompleted Is Nothing) Then
                ' Routes completion to the batch handler below.
                Me.fensavo_update_work_order_batchOperationCompleted = AddressOf Me.Onfensavo_update_work_order_batchOperationCompleted
            End If
            ' batch_qty is boxed into the Object array as a Double; the serializer still writes it
            ' with its declared Double type.
            Me.InvokeAsync("fensavo_update_work_order_batch", New Object() {company_id, company_key, machine_id, card_no, batch_no, batch_qty, batch_supplier}, Me.fensavo_update_work_order_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised after every asynchronous batch call ends, whatever the outcome.
        ''' </summary>
        Private Sub Onfensavo_update_work_order_batchOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion, and any error in it, is not reported anywhere.
            If (Not (Me.fensavo_update_work_order_batchCompletedEvent) Is Nothing) Then
                ' The state object arrives as Object and is cast back to the completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply, any error and the cancel flag are packed into the batch operation's
                ' own event arguments.
                RaiseEvent fensavo_update_work_order_batchCompleted(Me, New fensavo_update_work_order_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_work_order_batch_no", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_work_order_batch_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String) As String
            ' Sends only the batch number for the card on the machine, with no quantity or
            ' supplier. Use fensavo_update_work_order_batch when those are also to be sent.
            Dim results() As Object = Me.Invoke("fensavo_update_work_order_batch_no", New Object() {company_id, company_key, machine_id, card_no, batch_no})
            ' Only the batch number is in the request, so the string reply is read from element 0
            ' just as for the full batch call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_work_order_batch_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five-element argument array, in the same order as the blocking batch-number call.
            Return Me.BeginInvoke("fensavo_update_work_order_batch_no", New Object() {company_id, company_key, machine_id, card_no, batch_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_work_order_batch_no(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and rethrows from the request begun by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' String reply, first element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_work_order_batch_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_work_order_batch_noAsync(company_id, company_key, machine_id, card_no, batch_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_work_order_batch_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal batch_no As String, ByVal userState As Object)
            ' The batch-number operation keeps its own delegate field, distinct from the full
            ' batch operation, so each raises only its own Completed event.
            If (Me.fensavo_update_work_order_batch_noOperationCompleted Is Nothing) Then
                ' Binds the batch-number completion handler on first use.
                Me.fensavo_update_work_order_batch_noOperationCompleted = AddressOf Me.Onfensavo_update_work_order_batch_noOperationCompleted
            End If
            ' Starts the batch-number request; the handler fires later on the captured context.
            Me.InvokeAsync("fensavo_update_work_order_batch_no", New Object() {company_id, company_key, machine_id, card_no, batch_no}, Me.fensavo_update_work_order_batch_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the batch-number-only call.
        ''' </summary>
        Private Sub Onfensavo_update_work_order_batch_noOperationCompleted(ByVal arg As Object)
            ' Listener check before any event arguments are created.
            If (Not (Me.fensavo_update_work_order_batch_noCompletedEvent) Is Nothing) Then
                ' Typed view of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the batch-number Completed event with the reply, the error and the cancel
                ' flag.
                RaiseEvent fensavo_update_work_order_batch_noCompleted(Me, New fensavo_update_work_order_batch_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_remaining_batch_qty", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_remaining_batch_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_qty As Double) As String
            ' Four arguments only: the credentials, machine_id and a Double quantity; no card or
            ' batch number is sent with this call.
            Dim results() As Object = Me.Invoke("fensavo_update_remaining_batch_qty", New Object() {company_id, company_key, machine_id, batch_qty})
            ' String reply from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_remaining_batch_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the remaining-quantity update with the same four values in the
            ' same order.
            Return Me.BeginInvoke("fensavo_update_remaining_batch_qty", New Object() {company_id, company_key, machine_id, batch_qty}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_remaining_batch_qty(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure from the request started by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the reply element to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_remaining_batch_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_qty As Double)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_remaining_batch_qtyAsync(company_id, company_key, machine_id, batch_qty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_remaining_batch_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal batch_qty As Double, ByVal userState As Object)
            ' One delegate per operation: created on the first asynchronous remaining-quantity
            ' call and then reused.
            If (Me.fensavo_update_remaining_batch_qtyOperationCompleted Is Nothing) Then
                ' Binds the remaining-quantity handler.
                Me.fensavo_update_remaining_batch_qtyOperationCompleted = AddressOf Me.Onfensavo_update_remaining_batch_qtyOperationCompleted
            End If
            ' The Double quantity travels boxed in the Object array; its order after machine_id
            ' must match the blocking call.
            Me.InvokeAsync("fensavo_update_remaining_batch_qty", New Object() {company_id, company_key, machine_id, batch_qty}, Me.fensavo_update_remaining_batch_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the remaining-quantity update.
        ''' </summary>
        Private Sub Onfensavo_update_remaining_batch_qtyOperationCompleted(ByVal arg As Object)
            ' Skips building arguments when no handler is attached.
            If (Not (Me.fensavo_update_remaining_batch_qtyCompletedEvent) Is Nothing) Then
                ' Recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the remaining-quantity Completed event.
                RaiseEvent fensavo_update_remaining_batch_qtyCompleted(Me, New fensavo_update_remaining_batch_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_batch_counter", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_batch_counter(ByVal company_id As String, ByVal company_key As String, ByVal batch_counter As Integer) As String
            ' Sends an Integer counter with the credentials and nothing else; no machine or card
            ' identifies the request.
            Dim results() As Object = Me.Invoke("fensavo_update_batch_counter", New Object() {company_id, company_key, batch_counter})
            ' The reply is a String here, unlike the two _26A-style counter calls further down,
            ' which return a DataSet.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_batch_counter(ByVal company_id As String, ByVal company_key As String, ByVal batch_counter As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three-element array, started without blocking.
            Return Me.BeginInvoke("fensavo_update_batch_counter", New Object() {company_id, company_key, batch_counter}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_batch_counter(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the result or rethrows the failure of the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' String reply from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_batch_counterAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_counter As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_batch_counterAsync(company_id, company_key, batch_counter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_batch_counterAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_counter As Integer, ByVal userState As Object)
            ' The counter operation has its own delegate field, created on first asynchronous use.
            If (Me.fensavo_update_batch_counterOperationCompleted Is Nothing) Then
                ' Binds the counter completion handler.
                Me.fensavo_update_batch_counterOperationCompleted = AddressOf Me.Onfensavo_update_batch_counterOperationCompleted
            End If
            ' Starts the counter request with the Integer passed as the third element.
            Me.InvokeAsync("fensavo_update_batch_counter", New Object() {company_id, company_key, batch_counter}, Me.fensavo_update_batch_counterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the counter update.
        ''' </summary>
        Private Sub Onfensavo_update_batch_counterOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no allocation.
            If (Not (Me.fensavo_update_batch_counterCompletedEvent) Is Nothing) Then
                ' Typed completion data from the Object state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the counter Completed event.
                RaiseEvent fensavo_update_batch_counterCompleted(Me, New fensavo_update_batch_counterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_batch_counter_26A", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_batch_counter_26A(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the credentials are sent. The reply is a DataSet, which the XML serializer
            ' rebuilds from the schema and data carried in the response.
            Dim results() As Object = Me.Invoke("fensavo_update_batch_counter_26A", New Object() {company_id, company_key})
            ' Element 0 is cast to DataSet, so the caller receives tables and rows rather than a
            ' string status.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_batch_counter_26A(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element request started asynchronously; the DataSet is produced only by the End
            ' call.
            Return Me.BeginInvoke("fensavo_update_batch_counter_26A", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_batch_counter_26A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any fault before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the reply element to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_batch_counter_26AAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_batch_counter_26AAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_batch_counter_26AAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field for _26A is separate from the one for _2_6_A, even though both
            ' take the same arguments.
            If (Me.fensavo_update_batch_counter_26AOperationCompleted Is Nothing) Then
                ' Binds the _26A completion handler.
                Me.fensavo_update_batch_counter_26AOperationCompleted = AddressOf Me.Onfensavo_update_batch_counter_26AOperationCompleted
            End If
            ' The operation name is the only thing that tells this request apart from _2_6_A,
            ' since the argument arrays are identical.
            Me.InvokeAsync("fensavo_update_batch_counter_26A", New Object() {company_id, company_key}, Me.fensavo_update_batch_counter_26AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the _26A call; its Results array holds the DataSet.
        ''' </summary>
        Private Sub Onfensavo_update_batch_counter_26AOperationCompleted(ByVal arg As Object)
            ' Listener check before any work is done.
            If (Not (Me.fensavo_update_batch_counter_26ACompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the _26A Completed event with the DataSet result, or with the error.
                RaiseEvent fensavo_update_batch_counter_26ACompleted(Me, New fensavo_update_batch_counter_26ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_batch_counter_2_6_A", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_batch_counter_2_6_A(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two arguments and the same DataSet reply as _26A, but a different operation
            ' name and therefore a different SOAP action; keep the two strings distinct.
            Dim results() As Object = Me.Invoke("fensavo_update_batch_counter_2_6_A", New Object() {company_id, company_key})
            ' DataSet from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_batch_counter_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of _2_6_A; its callback and asyncState are passed through to the base
            ' class unchanged.
            Return Me.BeginInvoke("fensavo_update_batch_counter_2_6_A", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_batch_counter_2_6_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the _2_6_A request and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the reply to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_batch_counter_2_6_AAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_batch_counter_2_6_AAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_batch_counter_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Separate lazy delegate for _2_6_A.
            If (Me.fensavo_update_batch_counter_2_6_AOperationCompleted Is Nothing) Then
                ' Binds the _2_6_A handler.
                Me.fensavo_update_batch_counter_2_6_AOperationCompleted = AddressOf Me.Onfensavo_update_batch_counter_2_6_AOperationCompleted
            End If
            ' Starts _2_6_A; its completion is reported only through the _2_6_A event.
            Me.InvokeAsync("fensavo_update_batch_counter_2_6_A", New Object() {company_id, company_key}, Me.fensavo_update_batch_counter_2_6_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for _2_6_A.
        ''' </summary>
        Private Sub Onfensavo_update_batch_counter_2_6_AOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached.
            If (Not (Me.fensavo_update_batch_counter_2_6_ACompletedEvent) Is Nothing) Then
                ' Typed view of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the _2_6_A Completed event.
                RaiseEvent fensavo_update_batch_counter_2_6_ACompleted(Me, New fensavo_update_batch_counter_2_6_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_machine_to_run_time", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_to_run_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As String
            ' Sends a start and stop Date for one machine, each written as xsd:dateTime. No
            ' ordering between start_date and stop_date is checked on this side.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_to_run_time", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' String reply from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_to_run_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order, started without blocking.
            Return Me.BeginInvoke("fensavo_update_machine_to_run_time", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_to_run_time(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the run-time request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the reply to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_to_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_machine_to_run_timeAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_to_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The run-time operation's delegate is created once and then reused.
            If (Me.fensavo_update_machine_to_run_timeOperationCompleted Is Nothing) Then
                ' Binds the run-time completion handler.
                Me.fensavo_update_machine_to_run_timeOperationCompleted = AddressOf Me.Onfensavo_update_machine_to_run_timeOperationCompleted
            End If
            ' Starts the run-time request; the dates travel boxed in the Object array.
            Me.InvokeAsync("fensavo_update_machine_to_run_time", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_update_machine_to_run_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the run-time update.
        ''' </summary>
        Private Sub Onfensavo_update_machine_to_run_timeOperationCompleted(ByVal arg As Object)
            ' Listener check first.
            If (Not (Me.fensavo_update_machine_to_run_timeCompletedEvent) Is Nothing) Then
                ' Recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the run-time Completed event.
                RaiseEvent fensavo_update_machine_to_run_timeCompleted(Me, New fensavo_update_machine_to_run_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_machine_to_stop_time", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_to_stop_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As String
            ' Same arguments as the run-time call plus a stop_reason string as the sixth element;
            ' the two operations are separate service actions.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_to_stop_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason})
            ' String reply from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_to_stop_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six-element array matching the blocking stop-time call, started asynchronously.
            Return Me.BeginInvoke("fensavo_update_machine_to_stop_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_to_stop_time(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the stop-time request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the reply to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_to_stop_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            ' Forwards to the overload that takes userState, passing Nothing, so overlapping
            ' stop-time calls started this way can't be told apart on completion.
            Me.fensavo_update_machine_to_stop_timeAsync(company_id, company_key, machine_id, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
    End Class
    
End Namespace
