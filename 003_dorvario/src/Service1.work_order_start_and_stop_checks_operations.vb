' Client members that call operations of a remote SOAP web service over HTTP, with each operation
' returning either a Boolean or a DataSet. Each operation has several entry points that send the
' same request: a blocking call through Invoke, a Begin/End pair around BeginInvoke and EndInvoke,
' and, for most operations, an event-based Async overload pair. That overload pair hands
' InvokeAsync a completion delegate that is created on first use, and that delegate points at a
' private On...OperationCompleted method, which raises the matching Completed event. All calls run
' on the state inherited from SoapHttpClientProtocol, such as Url, Credentials and Timeout, so one
' instance's settings apply to every operation here. Option Strict Off relaxes implicit narrowing,
' but every reply value is still converted explicitly with CType.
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
        ''' Completion callback for the invert-pallet-flag async call. The base class runs it after
        ''' InvokeAsync finishes and posts it through the synchronization context captured when the
        ''' call started, so in a UI application it runs on the thread that started the call.
        ''' </summary>
        Private Sub Onfensavo_invert_pallet_flag_statusOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' finished call, including any Error it carries, is dropped without being reported
            ' anywhere.
            If (Not (Me.fensavo_invert_pallet_flag_statusCompletedEvent) Is Nothing) Then
                ' The base class hands an InvokeCompletedEventArgs to this callback as Object,
                ' because the SendOrPostCallback signature requires an Object parameter. The cast
                ' recovers the real type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received. A failed or
                ' cancelled call raises this same event, so a handler must check Error and
                ' Cancelled before it uses the result.
                RaiseEvent fensavo_invert_pallet_flag_statusCompleted(Me, New fensavo_invert_pallet_flag_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_dzc", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_without_stopreason_dzc(ByVal company_id As String, ByVal company_key As String, ByVal request_type As String, ByVal request_code As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Blocking call. Invoke wraps the values in an element named after the operation,
            ' sends one literal child element per value in the order of this array, and waits for
            ' the reply. The array order must therefore match the method's parameter list:
            ' company_id, company_key, request_type, request_code, start_date, stop_date. Both
            ' dates travel as plain strings, so their format is whatever the caller supplies.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_dzc", New Object() {company_id, company_key, request_type, request_code, start_date, stop_date})
            ' results(0) holds the deserialized return value. A SOAP fault makes Invoke throw a
            ' SoapException before this line runs. A nil return gives Nothing here, not an empty
            ' DataSet, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_without_stopreason_dzc(ByVal company_id As String, ByVal company_key As String, ByVal request_type As String, ByVal request_code As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback runs when
            ' the reply arrives, and asyncState is returned to the caller through the AsyncState
            ' property of the IAsyncResult, so overlapping calls can be told apart.
            Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_dzc", New Object() {company_id, company_key, request_type, request_code, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_without_stopreason_dzc(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult returned by the matching Begin call. It blocks until
            ' that call completes and rethrows any fault or transport error the call raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet conversion here matches the blocking form, so both paths return the same
            ' value for the same reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_without_stopreason_dzcAsync(ByVal company_id As String, ByVal company_key As String, ByVal request_type As String, ByVal request_code As String, ByVal start_date As String, ByVal stop_date As String)
            ' Convenience overload that passes Nothing as userState. The Completed event then
            ' carries Nothing as its UserState, so overlapping calls cannot be told apart by that
            ' value.
            Me.fensavo_get_stop_without_stopreason_dzcAsync(company_id, company_key, request_type, request_code, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_without_stopreason_dzcAsync(ByVal company_id As String, ByVal company_key As String, ByVal request_type As String, ByVal request_code As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call only and kept in the
            ' field. Every later call on this instance reuses that same delegate instead of
            ' building a new one.
            If (Me.fensavo_get_stop_without_stopreason_dzcOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_without_stopreason_dzcOperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_dzcOperationCompleted
            End If
            ' Returns immediately. The reply arrives later through
            ' Onfensavo_get_stop_without_stopreason_dzcOperationCompleted. userState is also the
            ' key that the inherited CancelAsync uses to find and cancel this particular call.
            Me.InvokeAsync("fensavo_get_stop_without_stopreason_dzc", New Object() {company_id, company_key, request_type, request_code, start_date, stop_date}, Me.fensavo_get_stop_without_stopreason_dzcOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the async stop query finishes. It forwards the outcome to subscribers of
        ''' fensavo_get_stop_without_stopreason_dzcCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_stop_without_stopreason_dzcOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned DataSet and any error are discarded here.
            If (Not (Me.fensavo_get_stop_without_stopreason_dzcCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed on, and its first element is the returned
                ' DataSet when the call succeeded.
                RaiseEvent fensavo_get_stop_without_stopreason_dzcCompleted(Me, New fensavo_get_stop_without_stopreason_dzcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_complementary_create_card_history_" & _ 
            "record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_complementary_create_card_history_record(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' The attribute's action string is split over two literals joined with &. The compiler
            ' folds them into one constant, which must equal the action the service expects. Only
            ' company_id and company_key are sent, as two child elements in that order.
            Dim results() As Object = Me.Invoke("fensavo_complementary_create_card_history_record", New Object() {company_id, company_key})
            ' If results(0) were Nothing, CType would give False instead of throwing, so a missing
            ' value would look the same as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_complementary_create_card_history_record(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-element request as the blocking form, but the reply is collected later
            ' through the matching End method.
            Return Me.BeginInvoke("fensavo_complementary_create_card_history_record", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_complementary_create_card_history_record(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the call started by the Begin method ends. Any fault surfaces here
            ' rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as the blocking form, with the same False result for a
            ' Nothing value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_complementary_create_card_history_recordAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the overload below with Nothing as userState. Use the full overload
            ' when results need to be matched to requests.
            Me.fensavo_complementary_create_card_history_recordAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_complementary_create_card_history_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily binds the shared completion delegate. After the first call, this check is
            ' always False for the life of the instance.
            If (Me.fensavo_complementary_create_card_history_recordOperationCompleted Is Nothing) Then
                Me.fensavo_complementary_create_card_history_recordOperationCompleted = AddressOf Me.Onfensavo_complementary_create_card_history_recordOperationCompleted
            End If
            ' The two-element request is queued to the base class, and control returns before any
            ' reply exists.
            Me.InvokeAsync("fensavo_complementary_create_card_history_record", New Object() {company_id, company_key}, Me.fensavo_complementary_create_card_history_recordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the card-history request. It raises the matching Completed event
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_complementary_create_card_history_recordOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_complementary_create_card_history_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the Results array, so the event fires the same
                ' way whether the call succeeded, failed or was cancelled.
                RaiseEvent fensavo_complementary_create_card_history_recordCompleted(Me, New fensavo_complementary_create_card_history_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_sf297", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_sf297(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As Boolean
            ' Four string elements are sent in the order company_id, company_key, machine_id,
            ' card_no. Swapping machine_id and card_no would still compile but would send each
            ' value under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_check_sf297", New Object() {company_id, company_key, machine_id, card_no})
            ' The Boolean reply is the service's answer to the check. A SOAP fault throws from
            ' Invoke instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_sf297(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-string request as the blocking form. The callback and asyncState are
            ' handled by the base class.
            Return Me.BeginInvoke("fensavo_check_sf297", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_sf297(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Ends the call begun by Beginfensavo_check_sf297. Calling it with an IAsyncResult
            ' from a different Begin method does not give this operation's result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_sf297Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Delegates with a Nothing userState.
            Me.fensavo_check_sf297Async(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_sf297Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Creates the completion delegate once, then reuses it for every later check call on
            ' this instance.
            If (Me.fensavo_check_sf297OperationCompleted Is Nothing) Then
                Me.fensavo_check_sf297OperationCompleted = AddressOf Me.Onfensavo_check_sf297OperationCompleted
            End If
            ' Queues the request and returns at once. The result arrives through
            ' Onfensavo_check_sf297OperationCompleted.
            Me.InvokeAsync("fensavo_check_sf297", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_check_sf297OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async check. It does nothing when no handler is attached to
        ''' fensavo_check_sf297Completed.
        ''' </summary>
        Private Sub Onfensavo_check_sf297OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_sf297CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class outcome in the operation-specific event-args type before
                ' raising the event.
                RaiseEvent fensavo_check_sf297Completed(Me, New fensavo_check_sf297CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_after_start_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_after_start_work_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal bolRestart As Boolean) As Boolean
            ' record_no is an Integer and bolRestart a Boolean. Both are boxed into the Object
            ' array and written by the XML serializer as an int and a boolean element; for
            ' example, record_no 42 and bolRestart True go out as the text 42 and true.
            Dim results() As Object = Me.Invoke("fensavo_after_start_work_order", New Object() {company_id, company_key, record_no, bolRestart})
            ' Returns the Boolean from the service reply. Transport or SOAP errors throw rather
            ' than yield False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_after_start_work_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same typed request as the blocking form. The boxed Integer and Boolean are
            ' serialized when the request is actually sent.
            Return Me.BeginInvoke("fensavo_after_start_work_order", New Object() {company_id, company_key, record_no, bolRestart}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_after_start_work_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the call started by the Begin method completes, then takes the Boolean
            ' from the first result slot.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_after_start_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal bolRestart As Boolean)
            ' Delegates with Nothing as userState, so completions of overlapping restart and
            ' non-restart calls cannot be told apart in the event.
            Me.fensavo_after_start_work_orderAsync(company_id, company_key, record_no, bolRestart, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_after_start_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal bolRestart As Boolean, ByVal userState As Object)
            ' Binds the completion delegate on first use only.
            If (Me.fensavo_after_start_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_after_start_work_orderOperationCompleted = AddressOf Me.Onfensavo_after_start_work_orderOperationCompleted
            End If
            ' Argument order matters here too: record_no comes before bolRestart, matching the
            ' method signature that the base class reads.
            Me.InvokeAsync("fensavo_after_start_work_order", New Object() {company_id, company_key, record_no, bolRestart}, Me.fensavo_after_start_work_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async start-work-order follow-up. It raises the matching event
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_after_start_work_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_after_start_work_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancellation and user state are passed on together with the Results
                ' array.
                RaiseEvent fensavo_after_start_work_orderCompleted(Me, New fensavo_after_start_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/check_SF266_skip_prepare_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function check_SF266_skip_prepare_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends company_id, company_key and an Integer record_no. The operation name passed to
            ' Invoke must equal this method's own name, because the base class uses that name to
            ' find the method's SOAP mapping.
            Dim results() As Object = Me.Invoke("check_SF266_skip_prepare_status", New Object() {company_id, company_key, record_no})
            ' Converts the reply to Boolean; a Nothing value would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Begincheck_SF266_skip_prepare_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same three-element request.
            Return Me.BeginInvoke("check_SF266_skip_prepare_status", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endcheck_SF266_skip_prepare_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Ends the call begun by Begincheck_SF266_skip_prepare_status and rethrows any error
            ' it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub check_SF266_skip_prepare_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates with Nothing as userState.
            Me.check_SF266_skip_prepare_statusAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub check_SF266_skip_prepare_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Binds the completion delegate on the first async call only.
            If (Me.check_SF266_skip_prepare_statusOperationCompleted Is Nothing) Then
                Me.check_SF266_skip_prepare_statusOperationCompleted = AddressOf Me.Oncheck_SF266_skip_prepare_statusOperationCompleted
            End If
            ' Queues the request and returns. Completion comes back through
            ' Oncheck_SF266_skip_prepare_statusOperationCompleted.
            Me.InvokeAsync("check_SF266_skip_prepare_status", New Object() {company_id, company_key, record_no}, Me.check_SF266_skip_prepare_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async status check. It raises the matching event only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub Oncheck_SF266_skip_prepare_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.check_SF266_skip_prepare_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The first element of Results is the Boolean reply when the call succeeded.
                RaiseEvent check_SF266_skip_prepare_statusCompleted(Me, New check_SF266_skip_prepare_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/perform_op_card_printout", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function perform_op_card_printout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal cmd As String) As Boolean
            ' record_no is a String here, unlike the Integer record_no of the start-work-order and
            ' status-check calls, so a numeric record must be passed as text: 42 becomes "42". cmd
            ' is sent as given, after record_no.
            Dim results() As Object = Me.Invoke("perform_op_card_printout", New Object() {company_id, company_key, record_no, cmd})
            ' The Boolean reply is returned as received. A SOAP fault throws instead.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginperform_op_card_printout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal cmd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-string request as the blocking form, started without waiting for the
            ' reply.
            Return Me.BeginInvoke("perform_op_card_printout", New Object() {company_id, company_key, record_no, cmd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endperform_op_card_printout(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the call to end and returns its Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub perform_op_card_printoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal cmd As String)
            ' Delegates with Nothing as userState.
            Me.perform_op_card_printoutAsync(company_id, company_key, record_no, cmd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub perform_op_card_printoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal cmd As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.perform_op_card_printoutOperationCompleted Is Nothing) Then
                Me.perform_op_card_printoutOperationCompleted = AddressOf Me.Onperform_op_card_printoutOperationCompleted
            End If
            ' Returns before the service replies. The caller learns the outcome only through
            ' perform_op_card_printoutCompleted.
            Me.InvokeAsync("perform_op_card_printout", New Object() {company_id, company_key, record_no, cmd}, Me.perform_op_card_printoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async printout. Without a handler, its result and any error are
        ''' lost.
        ''' </summary>
        Private Sub Onperform_op_card_printoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.perform_op_card_printoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the printout-specific event-args type and raises the event.
                RaiseEvent perform_op_card_printoutCompleted(Me, New perform_op_card_printoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/after_stop_wo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function after_stop_wo(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As Boolean
            ' Same argument shape as fensavo_check_sf297: machine_id, then card_no, after the
            ' company pair.
            Dim results() As Object = Me.Invoke("after_stop_wo", New Object() {company_id, company_key, machine_id, card_no})
            ' Boolean reply from the service. Errors surface as exceptions from Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginafter_stop_wo(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request.
            Return Me.BeginInvoke("after_stop_wo", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endafter_stop_wo(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must be called with the IAsyncResult from Beginafter_stop_wo to collect its Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub after_stop_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Delegates with Nothing as userState.
            Me.after_stop_woAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub after_stop_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Binds the completion delegate on the first async call only.
            If (Me.after_stop_woOperationCompleted Is Nothing) Then
                Me.after_stop_woOperationCompleted = AddressOf Me.Onafter_stop_woOperationCompleted
            End If
            ' Queues the request. The reply is routed to Onafter_stop_woOperationCompleted.
            Me.InvokeAsync("after_stop_wo", New Object() {company_id, company_key, machine_id, card_no}, Me.after_stop_woOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async stop follow-up. It raises after_stop_woCompleted when a
        ''' handler is attached.
        ''' </summary>
        Private Sub Onafter_stop_woOperationCompleted(ByVal arg As Object)
            If (Not (Me.after_stop_woCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel alongside the Results array.
                RaiseEvent after_stop_woCompleted(Me, New after_stop_woCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF115_or_SF116_recalc_unit_20_1_4" & _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF115_or_SF116_recalc_unit_20_1_4(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal card_no As String, ByVal machine_id As String, ByVal sf_no As Integer) As System.Data.DataSet
            ' The action string in the attribute is joined from two literals plus an empty one;
            ' the compiler folds them into a single constant. Six values are sent, with sf_no as
            ' the only Integer, placed last after machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_SF115_or_SF116_recalc_unit_20_1_4", New Object() {company_id, company_key, strPart_no, card_no, machine_id, sf_no})
            ' Returns the DataSet from the reply, or Nothing if the service sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_SF115_or_SF116_recalc_unit_20_1_4(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal card_no As String, ByVal machine_id As String, ByVal sf_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six-value request, started without blocking.
            Return Me.BeginInvoke("fensavo_get_SF115_or_SF116_recalc_unit_20_1_4", New Object() {company_id, company_key, strPart_no, card_no, machine_id, sf_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_SF115_or_SF116_recalc_unit_20_1_4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the call begun by the Begin method and converts its first result to a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF115_or_SF116_recalc_unit_20_1_4Async(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal card_no As String, ByVal machine_id As String, ByVal sf_no As Integer)
            ' Delegates with Nothing as userState.
            Me.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4Async(company_id, company_key, strPart_no, card_no, machine_id, sf_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF115_or_SF116_recalc_unit_20_1_4Async(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal card_no As String, ByVal machine_id As String, ByVal sf_no As Integer, ByVal userState As Object)
            ' Binds the completion delegate on first use only.
            If (Me.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4OperationCompleted Is Nothing) Then
                Me.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4OperationCompleted = AddressOf Me.Onfensavo_get_SF115_or_SF116_recalc_unit_20_1_4OperationCompleted
            End If
            ' The argument order must mirror the method parameters exactly: strPart_no precedes
            ' card_no and machine_id.
            Me.InvokeAsync("fensavo_get_SF115_or_SF116_recalc_unit_20_1_4", New Object() {company_id, company_key, strPart_no, card_no, machine_id, sf_no}, Me.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async query. It raises the matching event only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_SF115_or_SF116_recalc_unit_20_1_4OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside the Results array passed to the event-args constructor.
                RaiseEvent fensavo_get_SF115_or_SF116_recalc_unit_20_1_4Completed(Me, New fensavo_get_SF115_or_SF116_recalc_unit_20_1_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_event_21_5_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_event_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String) As Boolean
            ' Eight values are sent, the longest request in this file. trans_time is the only Date
            ' parameter here and is written as an XML dateTime value. record_link, an Integer,
            ' sits between event_status and machine_id, so the array must keep that order.
            Dim results() As Object = Me.Invoke("fensavo_create_event_21_5_0", New Object() {company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type})
            ' Returns the Boolean reply from the event-creation call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_event_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight-value request, started without blocking.
            Return Me.BeginInvoke("fensavo_create_event_21_5_0", New Object() {company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_event_21_5_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the call ends and rethrows any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_event_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String)
            ' Delegates with Nothing as userState.
            Me.fensavo_create_event_21_5_0Async(company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_event_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance.
            If (Me.fensavo_create_event_21_5_0OperationCompleted Is Nothing) Then
                Me.fensavo_create_event_21_5_0OperationCompleted = AddressOf Me.Onfensavo_create_event_21_5_0OperationCompleted
            End If
            ' Queues the request and returns at once. The result arrives through
            ' Onfensavo_create_event_21_5_0OperationCompleted.
            Me.InvokeAsync("fensavo_create_event_21_5_0", New Object() {company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type}, Me.fensavo_create_event_21_5_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async event creation. Without a handler, the outcome is
        ''' discarded.
        ''' </summary>
        Private Sub Onfensavo_create_event_21_5_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_event_21_5_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the operation's event-args type and raises the event.
                RaiseEvent fensavo_create_event_21_5_0Completed(Me, New fensavo_create_event_21_5_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_SF292_part", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_SF292_part(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As Boolean
            ' Sends the company pair plus part_no. The Boolean reply answers for that part number.
            Dim results() As Object = Me.Invoke("fensavo_is_SF292_part", New Object() {company_id, company_key, part_no})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_is_SF292_part(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same three-value request.
            Return Me.BeginInvoke("fensavo_is_SF292_part", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_is_SF292_part(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Ends the call begun by Beginfensavo_is_SF292_part and returns its Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_is_SF292_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            ' Delegates with Nothing as userState.
            Me.fensavo_is_SF292_partAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_is_SF292_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' Binds the completion delegate on the first async call only.
            If (Me.fensavo_is_SF292_partOperationCompleted Is Nothing) Then
                Me.fensavo_is_SF292_partOperationCompleted = AddressOf Me.Onfensavo_is_SF292_partOperationCompleted
            End If
            ' Queues the request. Completion comes back through
            ' Onfensavo_is_SF292_partOperationCompleted.
            Me.InvokeAsync("fensavo_is_SF292_part", New Object() {company_id, company_key, part_no}, Me.fensavo_is_SF292_partOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the async part check. It raises the event only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_is_SF292_partOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_is_SF292_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on, so a handler must check them before reading
                ' the Boolean result.
                RaiseEvent fensavo_is_SF292_partCompleted(Me, New fensavo_is_SF292_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_sf278_inherited", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_sf278_inherited(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Sends the company pair plus machine_id and returns the service's Boolean answer for
            ' that machine.
            Dim results() As Object = Me.Invoke("fensavo_check_sf278_inherited", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_sf278_inherited(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-value request, started without blocking. The callback and asyncState are
            ' handled by the base class.
            Return Me.BeginInvoke("fensavo_check_sf278_inherited", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_sf278_inherited(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult from Beginfensavo_check_sf278_inherited. It blocks
            ' until that call ends and converts the first result to Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
